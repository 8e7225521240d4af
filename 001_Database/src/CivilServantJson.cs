/*
 * Holds one string serialized under the wire name "key"; it starts empty and is returned exactly
 * as last set.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class CivilServantJson
    {
        private string _key = String.Empty;



        #region Public 属性


        /// <summary>
        /// 主键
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

        #endregion
    }
}
