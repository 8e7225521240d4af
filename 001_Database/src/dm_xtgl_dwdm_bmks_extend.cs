/*
 * Carries one eight-value record as a data contract: yhid, dwid and ksid, the three strings zxdh,
 * kswz and ksjs, and then zt and last_modified. Each value is a plain [DataMember] property over a
 * defaulted private field with no checks.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dwdm_bmks_extend
    {
        #region 变量域
        private string _yhid = String.Empty; 
        private string _dwid = String.Empty; 
        /// <summary>
        /// ksid is a plain string and is not tied here to any dm_xtgl_dwdm_bmks instance. Matching
        /// the two is left to callers.
        /// </summary>
        private string _ksid = String.Empty; 
        private string _zxdh = String.Empty; 
        private string _kswz = String.Empty; 
        private string _ksjs = String.Empty; 
        private byte _zt = DefaultValue.DefaultValueForByte; 
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        #endregion

        #region 构造函数
        public dm_xtgl_dwdm_bmks_extend()
        {
        } 
        #endregion
        
        #region 公共属性
        [DataMember]
        public string yhid { set { _yhid = value; } get { return _yhid; } }
        [DataMember]
        public string dwid { set { _dwid = value; } get { return _dwid; } }
        [DataMember]
        public string ksid { set { _ksid = value; } get { return _ksid; } }
        [DataMember]
        public string zxdh { set { _zxdh = value; } get { return _zxdh; } }
        /// <summary>
        /// kswz and ksjs have no length limit in this class. Any cap comes from wherever the values
        /// are stored or sent.
        /// </summary>
        [DataMember]
        public string kswz { set { _kswz = value; } get { return _kswz; } }
        [DataMember]
        public string ksjs { set { _ksjs = value; } get { return _ksjs; } }
        [DataMember]
        public byte zt { set { _zt = value; } get { return _zt; } }
        [DataMember]
        public DateTime last_modified { set { _last_modified = value; } get { return _last_modified; } }
        #endregion
    }
}
