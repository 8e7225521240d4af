/*
 * Carries one nineteen-value record as a data contract. Each private field starts at a default and
 * is exposed through a plain [DataMember] get/set property. Any relation among dm, dm_f and
 * isLeaf, or among the three icd_ values, is kept only by the code that fills the instance. This
 * class neither checks them nor derives one from another.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dpzd
    {
        #region 变量域
        private string _yhid = String.Empty; 
        /// <summary>
        /// dm and dm_f both start as String.Empty, so a new instance holds empty text, not null,
        /// for either of them.
        /// </summary>
        private string _dm = String.Empty; 
        private string _dm_f = String.Empty; 
        /// <summary>
        /// isLeaf is stored, not computed. It keeps whatever value was last assigned, no matter
        /// what dm, dm_f or any other record holds.
        /// </summary>
        private bool _isLeaf = false; 
        private int _xh = DefaultValue.DefaultValueForInt; 
        private string _mc = String.Empty; 
        /// <summary>
        /// icd_dm, icd_lb and icd_mc are independent strings. Setting one never updates the others.
        /// </summary>
        private string _icd_dm = String.Empty; 
        private string _icd_lb = String.Empty; 
        private string _icd_mc = String.Empty; 
        private string _jyx = String.Empty; 
        private string _tblx = String.Empty; 
        private string _bx = String.Empty; 
        private string _lclx = String.Empty; 
        private string _jcsm = String.Empty; 
        private string _zdyj = String.Empty; 
        private bool _ty = false; 
        private string _bz = String.Empty; 
        private byte _zt = DefaultValue.DefaultValueForByte; 
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        #endregion

        #region 构造函数
        public dm_xtgl_dpzd()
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
        /// <summary>
        /// Contract names come straight from the property names, so isLeaf keeps its mixed case on
        /// the wire while the other members are lower case. Readers must match these names exactly,
        /// since data contract member names are case-sensitive.
        /// </summary>
        [DataMember]
        public bool isLeaf { set { _isLeaf = value; } get { return _isLeaf; } }
        [DataMember]
        public int xh { set { _xh = value; } get { return _xh; } }
        [DataMember]
        public string mc { set { _mc = value; } get { return _mc; } }
        [DataMember]
        public string icd_dm { set { _icd_dm = value; } get { return _icd_dm; } }
        [DataMember]
        public string icd_lb { set { _icd_lb = value; } get { return _icd_lb; } }
        [DataMember]
        public string icd_mc { set { _icd_mc = value; } get { return _icd_mc; } }
        [DataMember]
        public string jyx { set { _jyx = value; } get { return _jyx; } }
        [DataMember]
        public string tblx { set { _tblx = value; } get { return _tblx; } }
        [DataMember]
        public string bx { set { _bx = value; } get { return _bx; } }
        [DataMember]
        public string lclx { set { _lclx = value; } get { return _lclx; } }
        [DataMember]
        public string jcsm { set { _jcsm = value; } get { return _jcsm; } }
        [DataMember]
        public string zdyj { set { _zdyj = value; } get { return _zdyj; } }
        [DataMember]
        public bool ty { set { _ty = value; } get { return _ty; } }
        [DataMember]
        public string bz { set { _bz = value; } get { return _bz; } }
        [DataMember]
        public byte zt { set { _zt = value; } get { return _zt; } }
        [DataMember]
        public DateTime last_modified { set { _last_modified = value; } get { return _last_modified; } }
        #endregion
    }
}
