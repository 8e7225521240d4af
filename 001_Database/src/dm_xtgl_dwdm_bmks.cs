/*
 * Carries one seventeen-value record as a data contract. It ends with the same zt,
 * operator-id/date pairs, bbh and last_modified as dm_xtgl_dwdm, and adds dm, dm_f, mc, bz and the
 * flags ty and yy. Like the other classes, it only stores values: no property reads or changes
 * another.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dwdm_bmks
    {
        #region 变量域
        private string _yhid = String.Empty; 
        private string _dm = String.Empty; 
        /// <summary>
        /// dm_f is free text just like dm. Nothing in this class ties the two values together.
        /// </summary>
        private string _dm_f = String.Empty; 
        private string _mc = String.Empty; 
        private string _bz = String.Empty; 
        private bool _ty = false; 
        /// <summary>
        /// yy and ty are separate flags, and both are false on a new instance. Every combination,
        /// including both true, is accepted.
        /// </summary>
        private bool _yy = false; 
        private string _dwid = String.Empty; 
        private byte _zt = DefaultValue.DefaultValueForByte; 
        private string _cjczyid = String.Empty; 
        /// <summary>
        /// cjrq, gxrq and scrq are not nullable DateTime values. Code that tests whether one was
        /// set must compare it with DefaultValue.DefaultValueForNullDate.
        /// </summary>
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate; 
        private string _gxczyid = String.Empty; 
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate; 
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate; 
        private string _scczyid = String.Empty; 
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate; 
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        #endregion

        #region 构造函数
        /// <summary>
        /// Only callers that use new get the field defaults; a deserialized instance skips both
        /// this constructor and the initializers.
        /// </summary>
        public dm_xtgl_dwdm_bmks()
        {
        } 
        #endregion
        
        #region 公共属性
        [DataMember]
        public string yhid { set { _yhid = value; } get { return _yhid; } }
        [DataMember]
        public string dm { set { _dm = value; } get { return _dm; } }
        [DataMember]
        public string dm_f { set { _dm_f = value; } get { return _dm_f; } }
        [DataMember]
        public string mc { set { _mc = value; } get { return _mc; } }
        [DataMember]
        public string bz { set { _bz = value; } get { return _bz; } }
        [DataMember]
        public bool ty { set { _ty = value; } get { return _ty; } }
        [DataMember]
        public bool yy { set { _yy = value; } get { return _yy; } }
        [DataMember]
        public string dwid { set { _dwid = value; } get { return _dwid; } }
        [DataMember]
        public byte zt { set { _zt = value; } get { return _zt; } }
        [DataMember]
        public string cjczyid { set { _cjczyid = value; } get { return _cjczyid; } }
        [DataMember]
        public DateTime cjrq { set { _cjrq = value; } get { return _cjrq; } }
        [DataMember]
        public string gxczyid { set { _gxczyid = value; } get { return _gxczyid; } }
        [DataMember]
        public DateTime gxrq { set { _gxrq = value; } get { return _gxrq; } }
        [DataMember]
        public DateTime scrq { set { _scrq = value; } get { return _scrq; } }
        [DataMember]
        public string scczyid { set { _scczyid = value; } get { return _scczyid; } }
        [DataMember]
        public DateTime bbh { set { _bbh = value; } get { return _bbh; } }
        [DataMember]
        public DateTime last_modified { set { _last_modified = value; } get { return _last_modified; } }
        #endregion
    }
}
