/*
 * Carries one logged snapshot of a unit record as a serializable data contract. It holds a log id;
 * unit, region and administrative region ids with their detail strings; codes and names; category
 * and level values; contact details; creation, update and deletion audit fields; platform ids; and
 * a set of bool flags. Each property is a direct get/set over one private field with no checks,
 * conversion or change notification. DataContractSerializer reads and writes the properties, not
 * the fields, and orders members that have no Order value alphabetically rather than in
 * declaration order. Field initializers do not run on deserialization, so absent members arrive as
 * null strings, false, zero or DateTime.MinValue rather than the defaults written here.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 单位代码日志表
    /// </summary>
    [DataContract]
    public class OperationLogUnit
    {
        /// <summary>
        /// LogId is the key of this record, not UnitId, so many log records can carry the same
        /// UnitId.
        /// </summary>
        private string _rzid = string.Empty;
        
        //日志ID[PK]
        [DataMember]
        public string LogId
        {
            get {return _rzid;}
            // The setter keeps whatever it receives, including null, so the empty-string default
            // holds only until the first assignment.
            set {_rzid = value;}
        }

        private string _dwid = string.Empty;
        
        //单位ID[NULL]
        [DataMember]
        public string UnitId
        {
            get {return _dwid;}
            set {_dwid = value;}
        }

        private string _dqid = string.Empty;
        
        //所属地区ID[NULL]
        [DataMember]
        public string RegionId
        {
            get {return _dqid;}
            set {_dqid = value;}
        }

        /// <summary>
        /// IsManaged, ManagedLevel and ManagedLevelName are stored separately; setting the level
        /// does not update its name, so callers write them together.
        /// </summary>
        private bool _gl = false;
        
        [DataMember]
        public bool IsManaged
        {
            get {return _gl;}
            set {_gl = value;}
        }

        private Byte _gl_jb = DefaultValue.DefaultValueForByte;
        
        [DataMember]
        public Byte ManagedLevel
        {
            get {return _gl_jb;}
            set {_gl_jb = value;}
        }

        private string _gl_jbmc = string.Empty;
        
        [DataMember]
        public string ManagedLevelName
        {
            get {return _gl_jbmc;}
            set {_gl_jbmc = value;}
        }

        /// <summary>
        /// RegionDetail is a free string beside RegionId; nothing ties the two, so changing one
        /// leaves the other as it was.
        /// </summary>
        private string _dqid_xq = string.Empty;
        
        [DataMember]
        public string RegionDetail
        {
            get {return _dqid_xq;}
            set {_dqid_xq = value;}
        }

        private string _dm = string.Empty;
        
        //代码[NULL]
        [DataMember]
        public string Code
        {
            get {return _dm;}
            set {_dm = value;}
        }

        private string _mc = string.Empty;
        
        //名称[NULL]
        [DataMember]
        public string DisplayName
        {
            get {return _mc;}
            set {_mc = value;}
        }

        private string _pybm = string.Empty;
        
        //拼音简码[NULL]
        [DataMember]
        public string PinyinCode
        {
            get {return _pybm;}
            set {_pybm = value;}
        }

        private string _dwlb = string.Empty;
        
        //单位类别[NULL]
        [DataMember]
        public string UnitCategory
        {
            get {return _dwlb;}
            set {_dwlb = value;}
        }

        /// <summary>
        /// AdminLevel is a Byte and can only hold 0 to 255; AdminLevelName is a separate string and
        /// is not derived from it.
        /// </summary>
        private Byte _xzjb = DefaultValue.DefaultValueForByte;
        
        //行政级别[NULL]
        [DataMember]
        public Byte AdminLevel
        {
            get {return _xzjb;}
            set {_xzjb = value;}
        }

        private string _xzjbmc = string.Empty;
        
        //行政级别名称[NULL]
        [DataMember]
        public string AdminLevelName
        {
            get {return _xzjbmc;}
            set {_xzjbmc = value;}
        }

        private string _yylb = string.Empty;
        
        //营业类别[NULL]
        [DataMember]
        public string BusinessCategory
        {
            get {return _yylb;}
            set {_yylb = value;}
        }

        private string _yyjb = string.Empty;
        
        //营业级别[NULL]
        [DataMember]
        public string BusinessLevel
        {
            get {return _yyjb;}
            set {_yyjb = value;}
        }

        private string _syz = string.Empty;
        
        [DataMember]
        public string OwnerType
        {
            get {return _syz;}
            set {_syz = value;}
        }

        /// <summary>
        /// IsPrimary and IsDiscontinued, like every bool here, start false, so a new object reads
        /// as not primary and not discontinued until set.
        /// </summary>
        private bool _sd = false;
        
        [DataMember]
        public bool IsPrimary
        {
            get {return _sd;}
            set {_sd = value;}
        }

        private bool _ty = false;
        
        [DataMember]
        public bool IsDiscontinued
        {
            get {return _ty;}
            set {_ty = value;}
        }

        /// <summary>
        /// Status starts at DefaultValue.DefaultValueForByte; this class gives no list of valid
        /// values.
        /// </summary>
        private Byte _zt = DefaultValue.DefaultValueForByte;
        
        //状态[NULL]
        [DataMember]
        public Byte Status
        {
            get {return _zt;}
            set {_zt = value;}
        }

        private string _yzbm = string.Empty;

        //邮政编码[NULL]
        [DataMember]
        public string PostalCode
        {
            get {return _yzbm;}
            set {_yzbm = value;}
        }

        private string _lxdh = string.Empty;
        
        //联系电话[NULL]
        [DataMember]
        public string Phone
        {
            get {return _lxdh;}
            set {_lxdh = value;}
        }

        private string _lxr = string.Empty;
        
        //联系人[NULL]
        [DataMember]
        public string Contact
        {
            get {return _lxr;}
            set {_lxr = value;}
        }

        private string _frdb = string.Empty;
        
        //法人代表[NULL]
        [DataMember]
        public string LegalRepresentative
        {
            get {return _frdb;}
            set {_frdb = value;}
        }

        private string _frdb_lxdh = string.Empty;
        
        //法人代表联系电话[NULL]
        [DataMember]
        public string LegalRepresentativePhone
        {
            get {return _frdb_lxdh;}
            set {_frdb_lxdh = value;}
        }

        private string _dz = string.Empty;
        
        //单位地址[NULL]
        [DataMember]
        public string Address
        {
            get {return _dz;}
            set {_dz = value;}
        }

        private string _dzyx = string.Empty;
        
        //电子邮箱[NULL]
        [DataMember]
        public string Email
        {
            get {return _dzyx;}
            set {_dzyx = value;}
        }

        private string _wz = string.Empty;
        
        //网址[NULL]
        [DataMember]
        public string Website
        {
            get {return _wz;}
            set {_wz = value;}
        }

        private string _lxqq = string.Empty;
        
        //联系QQ[NULL]
        [DataMember]
        public string QqContact
        {
            get {return _lxqq;}
            set {_lxqq = value;}
        }

        private string _bz = string.Empty;
        
        //备注[NULL]
        [DataMember]
        public string Remark
        {
            get {return _bz;}
            set {_bz = value;}
        }

        /// <summary>
        /// Creation, update and deletion each keep an operator id and a DateTime; a DateTime cannot
        /// be null, so an unset date is held as DefaultValue.DefaultValueForNullDate instead.
        /// </summary>
        private string _cjczyid = string.Empty;
        
        //创建操作员ID[NULL]
        [DataMember]
        public string CreatedById
        {
            get {return _cjczyid;}
            set {_cjczyid = value;}
        }

        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        
        //创建日期[NULL]
        [DataMember]
        public DateTime CreatedDate
        {
            get {return _cjrq;}
            set {_cjrq = value;}
        }

        private string _gxczyid = string.Empty;
        
        //更新操作员ID[NULL]
        [DataMember]
        public string UpdatedById
        {
            get {return _gxczyid;}
            set {_gxczyid = value;}
        }

        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        
        //更新日期[NULL]
        [DataMember]
        public DateTime UpdatedDate
        {
            get {return _gxrq;}
            set {_gxrq = value;}
        }

        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        
        //删除日期[NULL]
        [DataMember]
        public DateTime DeletedDate
        {
            get {return _scrq;}
            set {_scrq = value;}
        }

        private string _scczyid = string.Empty;
        
        //删除操作员ID[NULL]
        [DataMember]
        public string DeletedById
        {
            get {return _scczyid;}
            set {_scczyid = value;}
        }

        /// <summary>
        /// VersionDate is a DateTime, not a number, and starts at the same date constant as the
        /// other dates.
        /// </summary>
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        
        //版本号[NULL]
        [DataMember]
        public DateTime VersionDate
        {
            get {return _bbh;}
            set {_bbh = value;}
        }

        /// <summary>
        /// PlatformId and PlatformType are two independent strings with no check that they match.
        /// </summary>
        private string _qypt_id = string.Empty;
        
        //企业平台ID[NULL]
        [DataMember]
        public string PlatformId
        {
            get {return _qypt_id;}
            set {_qypt_id = value;}
        }

        private string _qypt_lx = string.Empty;
        
        //企业平台类型[NULL]
        [DataMember]
        public string PlatformType
        {
            get {return _qypt_lx;}
            set {_qypt_lx = value;}
        }

        /// <summary>
        /// Both LogId and last_modified carry the key marker, so code that identifies one of these
        /// records by key may need both values.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        
        //最后修改时间[PK]
        [DataMember]
        public DateTime last_modified
        {
            get {return _last_modified;}
            set {_last_modified = value;}
        }

        /// <summary>
        /// AdminRegionId and AdminRegionDetail are kept apart from RegionId and RegionDetail;
        /// setting one pair does not change the other.
        /// </summary>
        private string _xzdqid = string.Empty;
        
        [DataMember]
        public string AdminRegionId
        {
            get {return _xzdqid;}
            set {_xzdqid = value;}
        }

        private string _xzdqid_xq = string.Empty;
        
        [DataMember]
        public string AdminRegionDetail
        {
            get {return _xzdqid_xq;}
            set {_xzdqid_xq = value;}
        }

        /// <summary>
        /// IsDeleted and IsRemoved are independent of each other and of DeletedDate and
        /// DeletedById; setting one leaves the rest unchanged.
        /// </summary>
        private bool _ysc = false;
        
        [DataMember]
        public bool IsDeleted
        {
            get {return _ysc;}
            set {_ysc = value;}
        }

        private bool _scsc = false;
        
        [DataMember]
        public bool IsRemoved
        {
            get {return _scsc;}
            set {_scsc = value;}
        }

        private bool _gwgljg = false;
        
        [DataMember]
        public bool IsGovernmentAgency
        {
            get {return _gwgljg;}
            set {_gwgljg = value;}
        }

        private bool _fmjg = false;
        
        [DataMember]
        public bool IsParentAgency
        {
            get {return _fmjg;}
            set {_fmjg = value;}
        }

        /// <summary>
        /// SortOrder starts at DefaultValue.DefaultValueForInt, but a deserialized record that
        /// omits it gets 0 instead.
        /// </summary>
        private int _yfml = DefaultValue.DefaultValueForInt;
        
        [DataMember]
        public int SortOrder
        {
            get {return _yfml;}
            set {_yfml = value;}
        }

        private string _jcd = string.Empty;
        
        [DataMember]
        public string BasePlace
        {
            get {return _jcd;}
            set {_jcd = value;}
        }

        private string _yh = string.Empty;
        
        [DataMember]
        public string Bank
        {
            get {return _yh;}
            set {_yh = value;}
        }

        /// <summary>
        /// IsUnitUser, IsCustomer and IsPrimaryCustomer are separate flags; no code here makes one
        /// depend on another.
        /// </summary>
        private bool _dwyh = false;
        
        [DataMember]
        public bool IsUnitUser
        {
            get {return _dwyh;}
            set {_dwyh = value;}
        }

        private bool _khd = false;
        
        [DataMember]
        public bool IsCustomer
        {
            get {return _khd;}
            set {_khd = value;}
        }

        private bool _zlkhd = false;
        
        [DataMember]
        public bool IsPrimaryCustomer
        {
            get {return _zlkhd;}
            set {_zlkhd = value;}
        }

        private string _tjw = string.Empty;
        
        [DataMember]
        public string StatisticsBody
        {
            get {return _tjw;}
            set {_tjw = value;}
        }

    }

}
