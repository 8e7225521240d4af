/*
 * Holds five strings serialized as key, dgmc, dgqk, bg and bzsm, each passed through unchanged.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dgJson
    {
        /// <summary>
        /// Empty-string starting values apply to objects built with new. Data-contract
        /// deserialization skips them, so missing members arrive as null.
        /// </summary>
        private string _key = String.Empty;
        private string _dgmc = String.Empty;
        private string _dgqk = String.Empty;
        private string _bg = String.Empty;
        private string _bzsm = String.Empty;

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




        [DataMember(Name = "dgmc")]
        public string ReviewName
        {
            get
            {
                return _dgmc;
            }
            set
            {
                _dgmc = value;
            }
        }




        /// <summary>
        /// ReviewStatus is free text; no fixed set of states is enforced here.
        /// </summary>
        [DataMember(Name = "dgqk")]
        public string ReviewStatus
        {
            get
            {
                return _dgqk;
            }
            set
            {
                _dgqk = value;
            }
        }




        /// <summary>
        /// 报告
        /// </summary>
        [DataMember(Name = "bg")]
        public string Report
        {
            // Report holds whatever string the producer wrote; no length or content limits apply
            // here.
            get
            {
                return _bg;
            }
            set
            {
                _bg = value;
            }
        }




        /// <summary>
        /// 备注说明
        /// </summary>
        [DataMember(Name = "bzsm")]
        public string Remark
        {
            get
            {
                return _bzsm;
            }
            set
            {
                _bzsm = value;
            }
        }



        #endregion
    }
}
