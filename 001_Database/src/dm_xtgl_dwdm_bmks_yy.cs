/*
 * Carries one fifteen-value record as a data contract, keyed by ksid, with an am group and a pm
 * group. Each group holds a bool (am, pm), two strings (_kssj, _zzsj) and an int (_rs). Values are
 * stored exactly as given: the class does not parse the strings or check them against the flags.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dwdm_bmks_yy
    {
        #region 变量域
        private string _yhid = String.Empty; 
        private string _ksid = String.Empty; 
        private string _jzsd = String.Empty; 
        private bool _am = false; 
        /// <summary>
        /// am_kssj and am_zzsj are strings, not TimeSpan or DateTime, so their format is whatever
        /// callers supply. The class does no ordering or comparison between them.
        /// </summary>
        private string _am_kssj = String.Empty; 
        private string _am_zzsj = String.Empty; 
        /// <summary>
        /// am_rs starts at DefaultValue.DefaultValueForInt and accepts any int, including
        /// negatives. It keeps its value even while am is false.
        /// </summary>
        private int _am_rs = DefaultValue.DefaultValueForInt; 
        /// <summary>
        /// The pm fields mirror the am fields one for one, but they are separate storage. A change
        /// to one group never affects the other.
        /// </summary>
        private bool _pm = false; 
        private string _pm_kssj = String.Empty; 
        private string _pm_zzsj = String.Empty; 
        private int _pm_rs = DefaultValue.DefaultValueForInt; 
        private string _yysm = String.Empty; 
        private string _dwid = String.Empty; 
        private byte _zt = DefaultValue.DefaultValueForByte; 
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        #endregion

        #region 构造函数
        public dm_xtgl_dwdm_bmks_yy()
        {
        } 
        #endregion
        
        #region 公共属性
        [DataMember]
        public string yhid { set { _yhid = value; } get { return _yhid; } }
        [DataMember]
        public string ksid { set { _ksid = value; } get { return _ksid; } }
        [DataMember]
        public string jzsd { set { _jzsd = value; } get { return _jzsd; } }
        [DataMember]
        public bool am { set { _am = value; } get { return _am; } }
        [DataMember]
        public string am_kssj { set { _am_kssj = value; } get { return _am_kssj; } }
        [DataMember]
        public string am_zzsj { set { _am_zzsj = value; } get { return _am_zzsj; } }
        [DataMember]
        public int am_rs { set { _am_rs = value; } get { return _am_rs; } }
        [DataMember]
        public bool pm { set { _pm = value; } get { return _pm; } }
        [DataMember]
        public string pm_kssj { set { _pm_kssj = value; } get { return _pm_kssj; } }
        [DataMember]
        public string pm_zzsj { set { _pm_zzsj = value; } get { return _pm_zzsj; } }
        [DataMember]
        public int pm_rs { set { _pm_rs = value; } get { return _pm_rs; } }
        [DataMember]
        public string yysm { set { _yysm = value; } get { return _yysm; } }
        [DataMember]
        public string dwid { set { _dwid = value; } get { return _dwid; } }
        [DataMember]
        public byte zt { set { _zt = value; } get { return _zt; } }
        [DataMember]
        public DateTime last_modified { set { _last_modified = value; } get { return _last_modified; } }
        #endregion
    }
}
