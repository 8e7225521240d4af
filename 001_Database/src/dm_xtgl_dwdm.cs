/*
 * Carries one 43-value record as a data contract, the widest of these classes. Every private field
 * has a default and is reached only through a plain [DataMember] get/set property. Several values
 * sit side by side without any link between them: gl_jb with gl_jbmc, xzjb with xzjbmc, dqid with
 * dqid_xq and xzdqid with xzdqid_xq. The same holds for the pairs cjczyid/cjrq, gxczyid/gxrq and
 * scczyid/scrq. Keeping such pairs in step is left to the code that builds the instance.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dwdm
    {
        #region 变量域
        private string _yhid = String.Empty; 
        private string _dwid = String.Empty; 
        private string _dqid = String.Empty; 
        private bool _gl = false; 
        /// <summary>
        /// Assigning gl_jb never changes gl_jbmc, and the reverse is also true. A reader can rely
        /// on the two matching only if the writer set both.
        /// </summary>
        private byte _gl_jb = DefaultValue.DefaultValueForByte; 
        private string _gl_jbmc = String.Empty; 
        private string _dqid_xq = String.Empty; 
        private string _dm = String.Empty; 
        private string _mc = String.Empty; 
        private string _pybm = String.Empty; 
        private string _dwlb = String.Empty; 
        /// <summary>
        /// xzjb, like gl_jb and zt, is a byte. A cast from a wider integer wraps silently in
        /// unchecked code, so 300 is stored as 44 (300 − 256).
        /// </summary>
        private byte _xzjb = DefaultValue.DefaultValueForByte; 
        private string _xzjbmc = String.Empty; 
        private string _yylb = String.Empty; 
        private string _yyjb = String.Empty; 
        private string _syz = String.Empty; 
        private string _zzjgdm = String.Empty; 
        private string _yzbm = String.Empty; 
        private string _lxdh = String.Empty; 
        private string _lxr = String.Empty; 
        private string _frdb = String.Empty; 
        private string _frdb_lxdh = String.Empty; 
        private string _dz = String.Empty; 
        private string _dzyx = String.Empty; 
        private string _wz = String.Empty; 
        private string _lxqq = String.Empty; 
        private string _xzdqid = String.Empty; 
        private string _xzdqid_xq = String.Empty; 
        private bool _gwgljg = false; 
        private bool _fmjg = false; 
        /// <summary>
        /// yfml is the only int in this class. A record that never had it assigned still serializes
        /// DefaultValue.DefaultValueForInt, not an absent element.
        /// </summary>
        private int _yfml = DefaultValue.DefaultValueForInt; 
        private string _bz = String.Empty; 
        private bool _sd = false; 
        private bool _ty = false; 
        private byte _zt = DefaultValue.DefaultValueForByte; 
        private string _cjczyid = String.Empty; 
        /// <summary>
        /// Each date starts at DefaultValue.DefaultValueForNullDate and is set independently of its
        /// id string. An unset date is written out like any real one, because none of these fields
        /// is a nullable DateTime.
        /// </summary>
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate; 
        private string _gxczyid = String.Empty; 
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate; 
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate; 
        private string _scczyid = String.Empty; 
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate; 
        /// <summary>
        /// DataContractSerializer writes a DateTime's Kind along with its value: a Utc value ends
        /// in Z, a Local value carries an offset, and an Unspecified value has neither. Dates of
        /// mixed kinds therefore round-trip differently.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 
        #endregion

        #region 构造函数
        /// <summary>
        /// Nothing runs here. The defaults come from the field initializers, which apply only when
        /// code calls new, not when a serializer rebuilds the object.
        /// </summary>
        public dm_xtgl_dwdm()
        {
        } 
        #endregion
        
        #region 公共属性
        /// <summary>
        /// All 43 properties are plain pass-throughs, so null strings, out-of-range codes and any
        /// date are accepted as given.
        /// </summary>
        [DataMember]
        public string yhid { set { _yhid = value; } get { return _yhid; } }
        [DataMember]
        public string dwid { set { _dwid = value; } get { return _dwid; } }
        [DataMember]
        public string dqid { set { _dqid = value; } get { return _dqid; } }
        [DataMember]
        public bool gl { set { _gl = value; } get { return _gl; } }
        [DataMember]
        public byte gl_jb { set { _gl_jb = value; } get { return _gl_jb; } }
        [DataMember]
        public string gl_jbmc { set { _gl_jbmc = value; } get { return _gl_jbmc; } }
        [DataMember]
        public string dqid_xq { set { _dqid_xq = value; } get { return _dqid_xq; } }
        [DataMember]
        public string dm { set { _dm = value; } get { return _dm; } }
        [DataMember]
        public string mc { set { _mc = value; } get { return _mc; } }
        [DataMember]
        public string pybm { set { _pybm = value; } get { return _pybm; } }
        [DataMember]
        public string dwlb { set { _dwlb = value; } get { return _dwlb; } }
        [DataMember]
        public byte xzjb { set { _xzjb = value; } get { return _xzjb; } }
        [DataMember]
        public string xzjbmc { set { _xzjbmc = value; } get { return _xzjbmc; } }
        [DataMember]
        public string yylb { set { _yylb = value; } get { return _yylb; } }
        [DataMember]
        public string yyjb { set { _yyjb = value; } get { return _yyjb; } }
        [DataMember]
        public string syz { set { _syz = value; } get { return _syz; } }
        [DataMember]
        public string zzjgdm { set { _zzjgdm = value; } get { return _zzjgdm; } }
        [DataMember]
        public string yzbm { set { _yzbm = value; } get { return _yzbm; } }
        [DataMember]
        public string lxdh { set { _lxdh = value; } get { return _lxdh; } }
        [DataMember]
        public string lxr { set { _lxr = value; } get { return _lxr; } }
        [DataMember]
        public string frdb { set { _frdb = value; } get { return _frdb; } }
        [DataMember]
        public string frdb_lxdh { set { _frdb_lxdh = value; } get { return _frdb_lxdh; } }
        [DataMember]
        public string dz { set { _dz = value; } get { return _dz; } }
        [DataMember]
        public string dzyx { set { _dzyx = value; } get { return _dzyx; } }
        [DataMember]
        public string wz { set { _wz = value; } get { return _wz; } }
        [DataMember]
        public string lxqq { set { _lxqq = value; } get { return _lxqq; } }
        [DataMember]
        public string xzdqid { set { _xzdqid = value; } get { return _xzdqid; } }
        [DataMember]
        public string xzdqid_xq { set { _xzdqid_xq = value; } get { return _xzdqid_xq; } }
        /// <summary>
        /// gwgljg, fmjg, sd and ty are plain bools that start false. After deserialization, a bool
        /// absent from the input is also false, because default(bool) is false.
        /// </summary>
        [DataMember]
        public bool gwgljg { set { _gwgljg = value; } get { return _gwgljg; } }
        [DataMember]
        public bool fmjg { set { _fmjg = value; } get { return _fmjg; } }
        [DataMember]
        public int yfml { set { _yfml = value; } get { return _yfml; } }
        [DataMember]
        public string bz { set { _bz = value; } get { return _bz; } }
        [DataMember]
        public bool sd { set { _sd = value; } get { return _sd; } }
        [DataMember]
        public bool ty { set { _ty = value; } get { return _ty; } }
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
