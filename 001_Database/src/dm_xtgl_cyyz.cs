/*
 * Holds one record of twelve values as a data contract with no logic. Each private field backs a
 * plain get/set property marked [DataMember], and DataContractSerializer reads and writes those
 * properties rather than the fields. Callers set values on a new instance and pass it on to be
 * serialized or stored.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_cyyz
    {
        #region 变量域
        /// <summary>
        /// Strings start as String.Empty, so a freshly constructed instance returns empty text
        /// rather than null. A setter still accepts null, and nothing here turns it back into an
        /// empty string.
        /// </summary>
        private string _yhid = String.Empty; 
        private string _mbid = String.Empty; 
        private string _mbmc = String.Empty; 
        private string _ywsx = String.Empty; 
        /// <summary>
        /// The int, byte and DateTime fields start from the shared DefaultValue constants, not from
        /// the C# defaults. Code that tests whether one of these values was never set must compare
        /// it against those constants.
        /// </summary>
        private int _xh = DefaultValue.DefaultValueForInt; 
        private string _bzsm = String.Empty; 
        private bool _ty = false; 
        private string _cjys = String.Empty; 
        private string _cjksmc = String.Empty; 
        private string _dwid = String.Empty; 
        private byte _zt = DefaultValue.DefaultValueForByte; 
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        #endregion

        #region 构造函数
        public dm_xtgl_cyyz()
        {
        } 
        #endregion
        
        #region 公共属性
        /// <summary>
        /// No Name or Order is given, so each member is written under its exact property name and
        /// in alphabetical order. Renaming a property changes the serialized form.
        /// </summary>
        [DataMember]
        public string yhid { set { _yhid = value; } get { return _yhid; } }
        [DataMember]
        public string mbid { set { _mbid = value; } get { return _mbid; } }
        [DataMember]
        public string mbmc { set { _mbmc = value; } get { return _mbmc; } }
        [DataMember]
        public string ywsx { set { _ywsx = value; } get { return _ywsx; } }
        [DataMember]
        public int xh { set { _xh = value; } get { return _xh; } }
        [DataMember]
        public string bzsm { set { _bzsm = value; } get { return _bzsm; } }
        [DataMember]
        public bool ty { set { _ty = value; } get { return _ty; } }
        [DataMember]
        public string cjys { set { _cjys = value; } get { return _cjys; } }
        [DataMember]
        public string cjksmc { set { _cjksmc = value; } get { return _cjksmc; } }
        [DataMember]
        public string dwid { set { _dwid = value; } get { return _dwid; } }
        [DataMember]
        public byte zt { set { _zt = value; } get { return _zt; } }
        [DataMember]
        public DateTime last_modified { set { _last_modified = value; } get { return _last_modified; } }
        #endregion
    }
}
