/*
 * Holds one person's registration and examination record as a data contract whose properties each
 * wrap one private field with no validation. The fields cover identity and contact details,
 * registered and residence addresses, history text, assessment data, audit columns for create,
 * update and delete, the Warning properties and the _fm_ fields. Strings start empty, dates and
 * numbers start from eroStandComm.DefaultValue, and booleans start false. Nothing here keeps
 * related values consistent: Age is not derived from BirthDate, and AssessmentYear and
 * AssessmentMonth are not derived from AssessmentDate, so callers must set them together.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContractSerializer orders these members alphabetically because none sets Order. It does
    /// not run field initializers when reading, so an absent string member deserializes as null
    /// while an absent bool still reads false.
    /// </summary>
    [DataContract]
    public class PatientBasicRecord
    {
        private string _yhid = string.Empty; //用户ID
        /// <summary>
        /// UserId, PersonId and jkda_grid are three separate strings; none is filled from another.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        private string _grid = string.Empty; //个人ID
        [DataMember]
        public string PersonId
        {
            get { return _grid; }
            set { _grid = value; }
        }
        private string _jkda_grid = string.Empty;//健康档案个人ID
        /// <summary>
        /// This member's serialized name is the lowercase jkda_grid, so renaming the property
        /// breaks payloads that use that name.
        /// </summary>
        [DataMember]
        public string jkda_grid
        {
            get { return _jkda_grid; }
            set { _jkda_grid = value; }
        }
        private string _jcbh = string.Empty;//检查编号
        [DataMember]
        public string RecordNumber
        {
            get { return _jcbh; }
            set { _jcbh = value; }
        }
        private string _ttid = string.Empty;//登记时团体ID
        /// <summary>
        /// A plain string with no object reference; any link to a GroupRecord exists only where
        /// callers match the strings themselves.
        /// </summary>
        [DataMember]
        public string GroupId
        {
            get { return _ttid; }
            set { _ttid = value; }
        }
        private string _xm = string.Empty;//姓名
        [DataMember]
        public string Name
        {
            get { return _xm; }
            set { _xm = value; }
        }
        private string _zjlx = string.Empty;//证件类型
        /// <summary>
        /// IdType and IdNumber are stored independently, and IdNumber gets no format or length
        /// check for the chosen type.
        /// </summary>
        [DataMember]
        public string IdType
        {
            get { return _zjlx; }
            set { _zjlx = value; }
        }
        private string _zjhm = string.Empty;//证件号码
        [DataMember]
        public string IdNumber
        {
            get { return _zjhm; }
            set { _zjhm = value; }
        }
        private DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;//出生日期
        [DataMember]
        public DateTime BirthDate
        {
            get { return _csrq; }
            set { _csrq = value; }
        }
        private Byte _nl = eroStandComm.DefaultValue.DefaultValueForByte;//年龄
        /// <summary>
        /// A byte caps Age at 255. It is not computed from BirthDate, so a later change to
        /// BirthDate leaves Age as it was.
        /// </summary>
        [DataMember]
        public Byte Age
        {
            get { return _nl; }
            set { _nl = value; }
        }
        private string _lxdh = string.Empty;//联系电话
        [DataMember]
        public string ContactPhone
        {
            get { return _lxdh; }
            set { _lxdh = value; }
        }
        private string _whcd = string.Empty;//文化程度
        [DataMember]
        public string EducationLevel
        {
            get { return _whcd; }
            set { _whcd = value; }
        }
        private string _gj = string.Empty;//国籍
        [DataMember]
        public string Nationality
        {
            get { return _gj; }
            set { _gj = value; }
        }
        private string _mz = string.Empty;//民族
        [DataMember]
        public string Ethnicity
        {
            get { return _mz; }
            set { _mz = value; }
        }
        /// <summary>
        /// Each address is kept as four strings: path ID, region ID, returned region name and
        /// free-text detail. Callers set all four separately, and nothing checks that they agree.
        /// </summary>
        private string _hkdz_arrdqid = string.Empty;//户口地址路径ID
        [DataMember]
        public string RegisteredAreaCode
        {
            get { return _hkdz_arrdqid; }
            set { _hkdz_arrdqid = value; }
        }
        private string _hkdz_dqid = string.Empty;//户口地址地区ID
        [DataMember]
        public string RegisteredRegionId
        {
            get { return _hkdz_dqid; }
            set { _hkdz_dqid = value; }
        }
        private string _hkdz_dqfhmc = string.Empty;//户口地址地区返回名称
        [DataMember]
        public string RegisteredRegionName
        {
            get { return _hkdz_dqfhmc; }
            set { _hkdz_dqfhmc = value; }
        }
        private string _hkdz_mx = string.Empty;//户口地址明细
        [DataMember]
        public string RegisteredAddressDetail
        {
            get { return _hkdz_mx; }
            set { _hkdz_mx = value; }
        }
        /// <summary>
        /// The residence address has the same four-part shape as the registered address and is not
        /// copied from it.
        /// </summary>
        private string _jtzz_arrdqid = string.Empty;//家庭住址路径ID
        [DataMember]
        public string ResidenceAreaCode
        {
            get { return _jtzz_arrdqid; }
            set { _jtzz_arrdqid = value; }
        }
        private string _jtzz_dqid = string.Empty;//家庭住址地区ID
        [DataMember]
        public string ResidenceRegionId
        {
            get { return _jtzz_dqid; }
            set { _jtzz_dqid = value; }
        }
        private string _jtzz_dqfhmc = string.Empty;//家庭住址地区返回名称
        [DataMember]
        public string ResidenceRegionName
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value; }
        }
        private string _jtzz_mx = string.Empty;//家庭住址明细
        [DataMember]
        public string ResidenceAddressDetail
        {
            get { return _jtzz_mx; }
            set { _jtzz_mx = value; }
        }
        private string _hjfl = string.Empty;//户籍分类
        [DataMember]
        public string RegisteredCategory
        {
            get { return _hjfl; }
            set { _hjfl = value; }
        }
        private string _cxfl = string.Empty;
        /// <summary>
        /// Backed by _cxfl; like the neighbouring category strings, it is free text with no
        /// allowed-value check.
        /// </summary>
        [DataMember]
        public string ServiceCategory
        {
            get { return _cxfl; }
            set { _cxfl = value; }
        }
        private string _jzfl = string.Empty;//居住分类
        [DataMember]
        public string ResidentCategory
        {
            get { return _jzfl; }
            set { _jzfl = value; }
        }
        private string _zy = string.Empty;//职业
        [DataMember]
        public string Occupation
        {
            get { return _zy; }
            set { _zy = value; }
        }
        private string _hyzk = string.Empty;//婚姻状况
        [DataMember]
        public string MaritalStatus
        {
            get { return _hyzk; }
            set { _hyzk = value; }
        }
        private string _jws = string.Empty; // 既往史
        /// <summary>
        /// History fields are free text; an empty string and a null set by a caller are both
        /// possible.
        /// </summary>
        [DataMember]
        public string PastHistory
        {
            get { return _jws; }
            set { _jws = value; }
        }
        private string _gms = string.Empty; //过敏史
        [DataMember]
        public string AllergyHistory
        {
            get { return _gms; }
            set { _gms = value; }
        }
        private string _jzs = string.Empty;//家族史
        [DataMember]
        public string FamilyHistory
        {
            get { return _jzs; }
            set { _jzs = value; }
        }
        private string _gzdwmc = string.Empty;//工作单位名称
        [DataMember]
        public string EmployerName
        {
            get { return _gzdwmc; }
            set { _gzdwmc = value; }
        }
        private int _jdnf = eroStandComm.DefaultValue.DefaultValueForInt;//鉴定年份
        /// <summary>
        /// AssessmentYear and AssessmentMonth are plain ints, so a month of 13 or 0 is stored as
        /// given.
        /// </summary>
        [DataMember]
        public int AssessmentYear
        {
            get { return _jdnf; }
            set { _jdnf = value; }
        }
        private int _jdyf = eroStandComm.DefaultValue.DefaultValueForInt;//鉴定月份
        [DataMember]
        public int AssessmentMonth
        {
            get { return _jdyf; }
            set { _jdyf = value; }
        }
        private DateTime _jdrq = eroStandComm.DefaultValue.DefaultValueForNullDate; //鉴定日期
        [DataMember]
        public DateTime AssessmentDate
        {
            get { return _jdrq; }
            set { _jdrq = value; }
        }
        private string _jdysid = string.Empty;//鉴定医师ID
        /// <summary>
        /// Each ID is stored beside a separate name string (jdysid with AssessorName, jddwid with
        /// AssessingUnitName). Changing one member of a pair leaves the other unchanged.
        /// </summary>
        [DataMember]
        public string jdysid
        {
            get { return _jdysid; }
            set { _jdysid = value; }
        }
        private string _jdys = string.Empty;//鉴定医师
        [DataMember]
        public string AssessorName
        {
            get { return _jdys; }
            set { _jdys = value; }
        }
        private string _jddwid = string.Empty;//鉴定单位ID
        [DataMember]
        public string jddwid
        {
            get { return _jddwid; }
            set { _jddwid = value; }
        }
        private string _jddwmc = string.Empty;//鉴定单位名称
        [DataMember]
        public string AssessingUnitName
        {
            get { return _jddwmc; }
            set { _jddwmc = value; }
        }
        private string _cjczyid = string.Empty;//创建操作员ID
        /// <summary>
        /// The create, update and delete audit groups each pair an operator ID and name with a
        /// date. Nothing here sets any of them automatically.
        /// </summary>
        [DataMember]
        public string CreatedById
        {
            get { return _cjczyid; }
            set { _cjczyid = value; }
        }
        private string _cjczyxm = string.Empty;//创建操作员姓名
        [DataMember]
        public string CreatedByName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;//创建日期
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value; }
        }
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;//状态
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        private string _dwid = string.Empty;//单位ID
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        private DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;//版本号
        /// <summary>
        /// A DateTime that starts at DefaultValueForNullDate, like the other dates, so an unset
        /// version is indistinguishable from any date equal to that value.
        /// </summary>
        [DataMember]
        public DateTime VersionDate
        {
            get { return _bbh; }
            set { _bbh = value; }
        }
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;//最后更新日期
        /// <summary>
        /// Serialized under the lowercase name last_modified; it is independent of UpdatedDate.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        private string _gxczyid = string.Empty;//更新操作员ID
        [DataMember]
        public string UpdatedById
        {
            get { return _gxczyid; }
            set { _gxczyid = value; }
        }
        private string _gxczyxm = string.Empty;//更新操作员姓名
        [DataMember]
        public string UpdatedByName
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
        }
        private DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;//更新日期
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _gxrq; }
            set { _gxrq = value; }
        }
        private string _scczyid = string.Empty;//删除操作员ID
        [DataMember]
        public string DeletedById
        {
            get { return _scczyid; }
            set { _scczyid = value; }
        }
        private string _scczyxm = string.Empty;//删除操作员姓名
        [DataMember]
        public string DeletedByName
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;//删除日期
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _scrq; }
            set { _scrq = value; }
        }
        private byte _jccs = eroStandComm.DefaultValue.DefaultValueForByte;//检查次数
        /// <summary>
        /// A byte counter: ExaminationCount++ at 255 wraps to 0 in an unchecked context instead of
        /// failing.
        /// </summary>
        [DataMember]
        public byte ExaminationCount
        {
            get { return _jccs; }
            set { _jccs = value; }
        }
        private bool _lajc = false;
        /// <summary>
        /// Both flags start false, which matches the default a missing member gets on
        /// deserialization.
        /// </summary>
        [DataMember]
        public bool HasCaseRecord
        {
            get { return _lajc; }
            set { _lajc = value; }
        }
        private bool _fnbjc = false;
        [DataMember]
        public bool HasFnbExamination
        {
            get { return _fnbjc; }
            set { _fnbjc = value; }
        }
        private byte _yj_cc = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// WarningCount and the four timing bytes below are stored separately; nothing computes one
        /// from another or orders the near values before the far ones.
        /// </summary>
        [DataMember]
        public byte WarningCount
        {
            get { return _yj_cc; }
            set { _yj_cc = value; }
        }
        private byte _yj_jq_t1 = eroStandComm.DefaultValue.DefaultValueForByte;//近期T1 时间
        /// <summary>
        /// Each byte holds 0 through 255, so a longer interval cannot be stored without changing
        /// the type and the contract.
        /// </summary>
        [DataMember]
        public byte WarningNearFirst
        {
            get { return _yj_jq_t1; }
            set { _yj_jq_t1 = value; }
        }
        private byte _yj_jq_t2 = eroStandComm.DefaultValue.DefaultValueForByte;//近期T2 时间(月)
        [DataMember]
        public byte WarningNearSecond
        {
            get { return _yj_jq_t2; }
            set { _yj_jq_t2 = value; }
        }
        private byte _yj_zq_t1 = eroStandComm.DefaultValue.DefaultValueForByte;//远期T1 时间
        [DataMember]
        public byte WarningFarFirst
        {
            get { return _yj_zq_t1; }
            set { _yj_zq_t1 = value; }
        }
        private byte _yj_zq_t2 = eroStandComm.DefaultValue.DefaultValueForByte;//远期T2 时间(月)
        [DataMember]
        public byte WarningFarSecond
        {
            get { return _yj_zq_t2; }
            set { _yj_zq_t2 = value; }
        }
        private string _yj_jl = string.Empty;
        /// <summary>
        /// Result and condition are free text with no link to the timing values above.
        /// </summary>
        [DataMember]
        public string WarningResult
        {
            get { return _yj_jl; }
            set { _yj_jl = value; }
        }
        private string _yj_tj = string.Empty;
        [DataMember]
        public string WarningCondition
        {
            get { return _yj_tj; }
            set { _yj_tj = value; }
        }
        private bool _yj_jj = false;
        /// <summary>
        /// The flag and WarningDecidedYears are independent: setting the flag to false does not
        /// clear the years.
        /// </summary>
        [DataMember]
        public bool WarningDecided
        {
            get { return _yj_jj; }
            set { _yj_jj = value; }
        }
        private byte _yj_jjnl = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte WarningDecidedYears
        {
            get { return _yj_jjnl; }
            set { _yj_jjnl = value; }
        }
        private byte _fm_ccnl = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Each childbirth and pregnancy count is a separate byte. Nothing checks that they add up,
        /// so PregnancyCount 2 with ChildbearingCount 3 is stored as given.
        /// </summary>
        [DataMember]
        public byte ChildbirthAge
        {
            get { return _fm_ccnl; }
            set { _fm_ccnl = value; }
        }
        private byte _fm_yc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PregnancyCount
        {
            get { return _fm_yc; }
            set { _fm_yc = value; }
        }
        private byte _fm_cc = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ChildbearingCount
        {
            get { return _fm_cc; }
            set { _fm_cc = value; }
        }
        private byte _fm_rglc = eroStandComm.DefaultValue.DefaultValueForByte;//人工流产
        [DataMember]
        public byte ArtificialAbortionCount
        {
            get { return _fm_rglc; }
            set { _fm_rglc = value; }
        }
        private byte _fm_zrlc = eroStandComm.DefaultValue.DefaultValueForByte;//自然流产
        [DataMember]
        public byte NaturalAbortionCount
        {
            get { return _fm_zrlc; }
            set { _fm_zrlc = value; }
        }
        private DateTime _fm_mcyj = eroStandComm.DefaultValue.DefaultValueForNullDate;//末次月经
        /// <summary>
        /// Starts at DefaultValueForNullDate, so an unset date reads the same as any other unset
        /// date in this record.
        /// </summary>
        [DataMember]
        public DateTime LastMenstrualDate
        {
            get { return _fm_mcyj; }
            set { _fm_mcyj = value; }
        }
        private string _fm_byfs = string.Empty;//避孕方式
        /// <summary>
        /// Method, other-method text, start date and situation are set independently; filling
        /// ContraceptionOther does not change ContraceptionMethod.
        /// </summary>
        [DataMember]
        public string ContraceptionMethod
        {
            get { return _fm_byfs; }
            set { _fm_byfs = value; }
        }
        private string _fm_byfs_qt = string.Empty;//避孕方式-其他
        [DataMember]
        public string ContraceptionOther
        {
            get { return _fm_byfs_qt; }
            set { _fm_byfs_qt = value; }
        }
        private DateTime _fm_byfs_kssj = eroStandComm.DefaultValue.DefaultValueForNullDate;//避孕方式-开始时间
        [DataMember]
        public DateTime ContraceptionStartDate
        {
            get { return _fm_byfs_kssj; }
            set { _fm_byfs_kssj = value; }
        }
        private string _fm_byfs_blqk = string.Empty;//避孕方式-避孕情况
        [DataMember]
        public string ContraceptionSituation
        {
            get { return _fm_byfs_blqk; }
            set { _fm_byfs_blqk = value; }
        }
        private byte _fm_zns_n = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// No total is stored. Callers add the two counts, and byte plus byte yields an int, so 200
        /// + 100 gives 300 with no wrap.
        /// </summary>
        [DataMember]
        public byte ChildrenSonCount
        {
            get { return _fm_zns_n; }
            set { _fm_zns_n = value; }
        }
        private byte _fm_zns_v = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ChildrenDaughterCount
        {
            get { return _fm_zns_v; }
            set { _fm_zns_v = value; }
        }
        private string _jkzk = string.Empty; //健康状况
        /// <summary>
        /// Free text set by callers; it is not derived from the history or warning fields.
        /// </summary>
        [DataMember]
        public string HealthStatus
        {
            get { return _jkzk; }
            set { _jkzk = value; }
        }
    }
}
