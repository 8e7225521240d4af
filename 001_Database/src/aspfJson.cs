/*
 * Pairs a string key with a list of HealthCheckScores, both handled by a data-contract serializer.
 * The list is exposed directly, so callers add to it or replace it in place.
 */
using System;
using System.Collections.Generic;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class aspfJson
    {
        private string _key = String.Empty;
        /// <summary>
        /// The list starts empty on construction, but data-contract deserialization skips this
        /// initializer, so dataSource is null if the payload omits it. The getter hands out the
        /// live list, so edits through it change this object.
        /// </summary>
        private List<HealthCheckScores> _dataSource = new List<HealthCheckScores>();

        #region Public 属性


        /// <summary>
        /// key
        /// </summary>
        [DataMember(Name = "key")]
        public string Key
        {
            get
            {
                return _key;
            }
            set
            {
                _key = value;
            }
        }




        /// <summary>
        /// 数据源
        /// </summary>
        [DataMember]
        public List<HealthCheckScores> dataSource
        {
            get
            {
                return _dataSource;
            }
            set
            {
                _dataSource = value;
            }
        }


        #endregion
    }
}
