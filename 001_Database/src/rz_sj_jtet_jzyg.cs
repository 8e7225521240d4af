/*
 * Holds one log entry about a staff member's record as a serializable data object. It combines log
 * metadata (log id, operator, date, status, remark) with a copy of the person's details: identity,
 * contact, addresses, job, training, employer, record state and audit stamps. Each property reads
 * and writes its own private field with no checks and no links between fields. All of the state
 * lives in those fields, so callers build an instance with the parameterless constructor and then
 * fill it through the setters.
 */
namespace Database
{
    using System.Runtime.Serialization;

    /// <summary>
    /// DataContract makes serialization opt-in, so only the [DataMember] properties below go on the
    /// wire, under their exact property names. Without an explicit Order they are written in
    /// alphabetical order, so renaming a property changes both its wire name and its position for
    /// any peer that shares this contract.
    /// </summary>
    [DataContract()]
    public class rz_sj_jtet_jzyg
    {
        #region 成员变量
        /// <summary>
        /// These backing fields are not serialized themselves. Their initializers give a new
        /// instance non-null strings and known defaults. DataContractSerializer creates objects
        /// without running initializers or constructors, so a member missing from incoming data
        /// comes back as null or zero rather than these defaults.
        /// </summary>
        string _rzid = string.Empty;
        string _czyid = string.Empty;
        string _czyxm = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so "no date" is stored as the shared null-date sentinel, and
        /// readers must compare against that value instead of checking for null.
        /// </summary>
        System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _status = string.Empty;
        string _rzbz = string.Empty;
        string _yhid = string.Empty;
        string _ryid = string.Empty;
        string _yeyid = string.Empty;
        string _bm = string.Empty;
        string _xm = string.Empty;
        string _xb = string.Empty;
        System.DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _gj = string.Empty;
        string _mz = string.Empty;
        string _sfz_hm = string.Empty;
        string _lxdh = string.Empty;
        string _email = string.Empty;
        string _qq = string.Empty;
        string _whcd = string.Empty;
        string _hkdz_dqid = string.Empty;
        string _hkdz_dqfhmc = string.Empty;
        string _jtzz_dqid = string.Empty;
        string _jtzz_dqfhmc = string.Empty;
        string _jtzz_mx = string.Empty;
        string _lb = string.Empty;
        string _xz = string.Empty;
        string _zw = string.Empty;
        string _zc = string.Empty;
        string _zc_jb = string.Empty;
        /// <summary>
        /// Both flags start false and are stored apart from the dates and training figures they
        /// describe.
        /// </summary>
        bool _sgz = false;
        System.DateTime _csgzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.DateTime _bygzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        bool _sgpx = false;
        /// <summary>
        /// The int fields take the shared default value rather than a literal, so "not filled in"
        /// has the same meaning here as in other classes that use that default.
        /// </summary>
        int _sgpxnf = eroStandComm.DefaultValue.DefaultValueForInt;
        int _sgpxsj = eroStandComm.DefaultValue.DefaultValueForInt;
        string _sgpxsj_dw = string.Empty;
        string _dwid = string.Empty;
        /// <summary>
        /// The state byte starts from the shared byte default.
        /// </summary>
        byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The creation and modification dates use the same null-date sentinel until a caller sets
        /// them.
        /// </summary>
        System.DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        string _scczyid = string.Empty;
        string _scczyxm = string.Empty;
        #endregion

        #region 构造函数
        /// <summary>
        /// The constructor does nothing, so all starting state comes from the field initializers
        /// above.
        /// </summary>
        public rz_sj_jtet_jzyg()
        {
        }
        #endregion

        #region 属性
        /// <summary>
        /// 日志ID
        /// </summary>
        [DataMember]
        public string LogId
        {
            // Like every setter here, this stores the value as given, so assigning null keeps
            // null, and that null is then serialized in place of the empty-string default.
            set { _rzid = value; }
            get { return _rzid; }
        }
        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }
        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }
        /// <summary>
        /// 日期
        /// </summary>
        [DataMember]
        public System.DateTime LogDate
        {
            // LogDate is not filled in automatically and does not depend on CreatedDate or
            // ModifiedDate; the caller sets each one.
            set { _rq = value; }
            get { return _rq; }
        }
        /// <summary>
        /// 状态.表达日志记录所处的状态
        /// </summary>
        [DataMember]
        public string status
        {
            // The lowercase name is the serialized member name, so changing its casing changes the
            // contract.
            set { _status = value; }
            get { return _status; }
        }
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string LogRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }
        /// <summary>
        /// 用户id
        /// </summary>
        [DataMember]
        public string UserId
        {
            // UserId and StaffId are separate strings, and nothing here checks that they point to
            // the same person.
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 人员ID
        /// </summary>
        [DataMember]
        public string StaffId
        {
            set { _ryid = value; }
            get { return _ryid; }
        }
        [DataMember]
        public string OccupationId
        {
            set { _yeyid = value; }
            get { return _yeyid; }
        }
        /// <summary>
        /// 部门
        /// </summary>
        [DataMember]
        public string DepartmentCode
        {
            set { _bm = value; }
            get { return _bm; }
        }
        /// <summary>
        /// 姓名
        /// </summary>
        [DataMember]
        public string FullName
        {
            set { _xm = value; }
            get { return _xm; }
        }
        /// <summary>
        /// 性别
        /// </summary>
        [DataMember]
        public string Gender
        {
            set { _xb = value; }
            get { return _xb; }
        }
        /// <summary>
        /// 出生日期
        /// </summary>
        [DataMember]
        public System.DateTime BirthDate
        {
            // An unknown birth date stays at the null-date sentinel rather than null.
            set { _csrq = value; }
            get { return _csrq; }
        }
        /// <summary>
        /// 国籍
        /// </summary>
        [DataMember]
        public string Nationality
        {
            set { _gj = value; }
            get { return _gj; }
        }
        /// <summary>
        /// 民族
        /// </summary>
        [DataMember]
        public string Ethnicity
        {
            set { _mz = value; }
            get { return _mz; }
        }
        /// <summary>
        /// 身份证号码
        /// </summary>
        [DataMember]
        public string IdCardNumber
        {
            // The ID card number is kept as a plain string with no length or format check.
            set { _sfz_hm = value; }
            get { return _sfz_hm; }
        }
        /// <summary>
        /// 联系电话
        /// </summary>
        [DataMember]
        public string PhoneNumber
        {
            set { _lxdh = value; }
            get { return _lxdh; }
        }
        /// <summary>
        /// 电子邮件地址
        /// </summary>
        [DataMember]
        public string email
        {
            // This is also a lowercase wire name, and the address is stored as given with no
            // format check.
            set { _email = value; }
            get { return _email; }
        }
        /// <summary>
        /// qq号
        /// </summary>
        [DataMember]
        public string QqNumber
        {
            set { _qq = value; }
            get { return _qq; }
        }
        /// <summary>
        /// 文化程度
        /// </summary>
        [DataMember]
        public string EducationLevel
        {
            set { _whcd = value; }
            get { return _whcd; }
        }
        /// <summary>
        /// 户口所在地省市县
        /// </summary>
        [DataMember]
        public string HouseholdAreaId
        {
            // Each area id is paired with a separately stored name, and nothing keeps the two in
            // step when one of them changes.
            set { _hkdz_dqid = value; }
            get { return _hkdz_dqid; }
        }
        /// <summary>
        /// 户口所在地填写城市
        /// </summary>
        [DataMember]
        public string HouseholdAreaName
        {
            set { _hkdz_dqfhmc = value; }
            get { return _hkdz_dqfhmc; }
        }
        /// <summary>
        /// 目前所在地省市县
        /// </summary>
        [DataMember]
        public string HomeAreaId
        {
            set { _jtzz_dqid = value; }
            get { return _jtzz_dqid; }
        }
        /// <summary>
        /// 目前所在地填写城市
        /// </summary>
        [DataMember]
        public string HomeAreaName
        {
            set { _jtzz_dqfhmc = value; }
            get { return _jtzz_dqfhmc; }
        }
        /// <summary>
        /// 目前所在详细地填写
        /// </summary>
        [DataMember]
        public string HomeAddressDetail
        {
            // The detailed address is free text beside the home area id and name and is not
            // checked against them.
            set { _jtzz_mx = value; }
            get { return _jtzz_mx; }
        }
        /// <summary>
        /// 类别
        /// </summary>
        [DataMember]
        public string Category
        {
            set { _lb = value; }
            get { return _lb; }
        }
        /// <summary>
        /// 学制
        /// </summary>
        [DataMember]
        public string EmploymentType
        {
            set { _xz = value; }
            get { return _xz; }
        }
        /// <summary>
        /// 职务
        /// </summary>
        [DataMember]
        public string JobPosition
        {
            set { _zw = value; }
            get { return _zw; }
        }
        /// <summary>
        /// 职称
        /// </summary>
        [DataMember]
        public string JobTitle
        {
            set { _zc = value; }
            get { return _zc; }
        }
        /// <summary>
        /// 职称级别
        /// </summary>
        [DataMember]
        public string JobTitleLevel
        {
            set { _zc_jb = value; }
            get { return _zc_jb; }
        }
        /// <summary>
        /// 是否参加工作
        /// </summary>
        [DataMember]
        public bool HasJoinedWork
        {
            // Setting this flag to false does not clear WorkStartDate or GraduationDate; the dates
            // keep whatever was last assigned to them.
            set { _sgz = value; }
            get { return _sgz; }
        }
        /// <summary>
        /// 参加工作时间
        /// </summary>
        [DataMember]
        public System.DateTime WorkStartDate
        {
            set { _csgzsj = value; }
            get { return _csgzsj; }
        }
        /// <summary>
        /// 毕业后参加工作时间
        /// </summary>
        [DataMember]
        public System.DateTime GraduationDate
        {
            set { _bygzsj = value; }
            get { return _bygzsj; }
        }
        /// <summary>
        /// 是否双跟培养
        /// </summary>
        [DataMember]
        public bool HasTraining
        {
            // HasTraining is not tied to the training year, duration or unit, so those keep their
            // values whatever this flag holds.
            set { _sgpx = value; }
            get { return _sgpx; }
        }
        /// <summary>
        /// 送跟培养年份
        /// </summary>
        [DataMember]
        public int TrainingYear
        {
            set { _sgpxnf = value; }
            get { return _sgpxnf; }
        }
        /// <summary>
        /// 送跟培养时间
        /// </summary>
        [DataMember]
        public int TrainingDuration
        {
            // The duration is a bare number whose meaning depends on TrainingDurationUnit. A value
            // of 6 could mean different lengths depending on the unit, and this class never
            // converts or compares the two.
            set { _sgpxsj = value; }
            get { return _sgpxsj; }
        }
        /// <summary>
        /// 送跟培养时间单位
        /// </summary>
        [DataMember]
        public string TrainingDurationUnit
        {
            set { _sgpxsj_dw = value; }
            get { return _sgpxsj_dw; }
        }
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string EmployerId
        {
            // EmployerId is a plain id string with no link to any other member.
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 暂停状态，0：可用；1：暂停；2：删除
        /// </summary>
        [DataMember]
        public byte RecordState
        {
            // Any byte is accepted here, including values outside the three states in the summary,
            // because the setter does no range check.
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember]
        public System.DateTime CreatedDate
        {
            // CreatedDate is set by the caller and is not filled in when the object is built.
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        /// <summary>
        /// 修改日期
        /// </summary>
        [DataMember]
        public System.DateTime ModifiedDate
        {
            // The modification date and the two modifying-operator fields are set separately, so
            // an update must assign all three to keep the audit trail consistent.
            set { _scrq = value; }
            get { return _scrq; }
        }
        /// <summary>
        /// 修改操作员ID
        /// </summary>
        [DataMember]
        public string ModifiedByOperatorId
        {
            set { _scczyid = value; }
            get { return _scczyid; }
        }
        /// <summary>
        /// 修改操作员姓名
        /// </summary>
        [DataMember]
        public string ModifiedByOperatorName
        {
            // The operator's name is stored separately from ModifiedByOperatorId and is not looked
            // up from it.
            set { _scczyxm = value; }
            get { return _scczyxm; }
        }
        #endregion
    }

}
