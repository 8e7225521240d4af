/*
 * Holds one resident health record as a flat set of serializable values. Each public property is a
 * plain get/set pair over its own private backing field, with no validation, conversion or side
 * effects. Because of [DataContract] and [DataMember], DataContractSerializer reads and writes
 * every public property under its property name. A new instance starts with empty strings, false
 * flags, and dates and numbers at shared constants from eroStandComm.DefaultValue. No member reads
 * or updates another, so keeping related values consistent is left to the code that fills the
 * record.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
  #region ResidentHealthRecord - 点击查看说明
  /// <summary>
  /// 记录
  /// </summary>
  [DataContract]
  public class ResidentHealthRecord
  {
    /// <summary>
    /// String backing fields start at string.Empty, so a newly constructed record returns empty
    /// text rather than null. The setter stores whatever it is given, including null.
    /// DataContractSerializer builds objects without running field initializers, so a string member
    /// absent from the serialized data comes back as null, not as string.Empty.
    /// </summary>
    private string _rzid = string.Empty;
    /// <summary>
    /// 日志ID
    /// </summary>
    [DataMember]
    public string RecordId
    {
       get { return _rzid;}
       set  {  _rzid = value; }
    }
    
    /// <summary>
    /// OperatorId and OperatorName are stored separately. Setting one neither looks up nor changes
    /// the other.
    /// </summary>
    private string _czyid = string.Empty;
    /// <summary>
    /// 操作员ID
    /// </summary>
    [DataMember]
    public string OperatorId
    {
       get { return _czyid;}
       set  {  _czyid = value; }
    }
    
    private string _czyxm = string.Empty;
    /// <summary>
    /// 操作人
    /// </summary>
    [DataMember]
    public string OperatorName
    {
       get { return _czyxm;}
       set  {  _czyxm = value; }
    }
    
    /// <summary>
    /// Dates start at DefaultValue.DefaultValueForNullDate rather than default(DateTime). Code that
    /// tests whether a date was ever set must compare against that same constant on a constructed
    /// record. A deserialized record that lacked the member holds default(DateTime) instead,
    /// because initializers are skipped.
    /// </summary>
    private System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// 时间
    /// </summary>
    [DataMember]
    public System.DateTime RecordDate
    {
       get { return _rq;}
       set  {  _rq = value; }
    }
    
    /// <summary>
    /// This property is named in lower case, and [DataMember] sets no explicit Name. Its serialized
    /// member name is therefore exactly "status", matched case-sensitively by readers of the
    /// serialized form.
    /// </summary>
    private string _status = string.Empty;
    /// <summary>
    /// 状态
    /// </summary>
    [DataMember]
    public string status
    {
       get { return _status;}
       set  {  _status = value; }
    }
    
    private string _rzbz = string.Empty;
    /// <summary>
    /// 标志
    /// </summary>
    [DataMember]
    public string RecordRemark
    {
       get { return _rzbz;}
       set  {  _rzbz = value; }
    }
    
    private string _yhid = string.Empty;
    /// <summary>
    /// 用户编号
    /// </summary>
    [DataMember]
    public string UserId
    {
       get { return _yhid;}
       set  {  _yhid = value; }
    }
    
    private string _ycfid = string.Empty;
    /// <summary>
    /// [DataMember] sets neither Name nor Order, so each property is written under its own name in
    /// alphabetical order rather than declaration order. Renaming a property changes its serialized
    /// name, and data written under the old name is then no longer read into it.
    /// </summary>
    [DataMember]
    public string CaseId
    {
       get { return _ycfid;}
       set  {  _ycfid = value; }
    }
    
    private string _srqk = string.Empty;
    /// <summary>
    /// 双胎及多胎情况
    /// </summary>
    [DataMember]
    public string SituationNote
    {
       get { return _srqk;}
       set  {  _srqk = value; }
    }
    
    private string _ckjc_nt_dyb = string.Empty;
    [DataMember]
    public string ExamUnit
    {
       get { return _ckjc_nt_dyb;}
       set  {  _ckjc_nt_dyb = value; }
    }
    
    /// <summary>
    /// This value is held independently of ExamUnit, and nothing here keeps the two in step.
    /// </summary>
    private string _ckjc_nt_dybid = string.Empty;
    [DataMember]
    public string ckjc_nt_dybid
    {
       get { return _ckjc_nt_dybid;}
       set  {  _ckjc_nt_dybid = value; }
    }
    
    private System.DateTime _ckjc_nt_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
    [DataMember]
    public System.DateTime ExamTime
    {
       get { return _ckjc_nt_sj;}
       set  {  _ckjc_nt_sj = value; }
    }
    
    /// <summary>
    /// ExamItemCode is text and ExamItemNumber below is an int. Setting one never updates the
    /// other.
    /// </summary>
    private string _ckjc_nt_yz = string.Empty;
    [DataMember]
    public string ExamItemCode
    {
       get { return _ckjc_nt_yz;}
       set  {  _ckjc_nt_yz = value; }
    }
    
    /// <summary>
    /// Integer fields start at DefaultValue.DefaultValueForInt on construction but at 0 after
    /// deserialization when the member is missing.
    /// </summary>
    private int _ckjc_nt_yz2 = eroStandComm.DefaultValue.DefaultValueForInt;
    [DataMember]
    public int ExamItemNumber
    {
       get { return _ckjc_nt_yz2;}
       set  {  _ckjc_nt_yz2 = value; }
    }
    
    private string _ckjc_nt_nt = string.Empty;
    [DataMember]
    public string ExamItemResultA
    {
       get { return _ckjc_nt_nt;}
       set  {  _ckjc_nt_nt = value; }
    }
    
    private string _ckjc_nt_sdj = string.Empty;
    [DataMember]
    public string ExamItemResultB
    {
       get { return _ckjc_nt_sdj;}
       set  {  _ckjc_nt_sdj = value; }
    }
    
    private string _ckjc_nt_crl = string.Empty;
    [DataMember]
    public string ExamItemResultC
    {
       get { return _ckjc_nt_crl;}
       set  {  _ckjc_nt_crl = value; }
    }
    
    /// <summary>
    /// The setter accepts any int, including negative values, because it performs no range check.
    /// </summary>
    private int _ckjc_ts = eroStandComm.DefaultValue.DefaultValueForInt;
    [DataMember]
    public int ExamDayCount
    {
       get { return _ckjc_ts;}
       set  {  _ckjc_ts = value; }
    }
    
    /// <summary>
    /// The six clearing amounts (A through F) are independent decimals, and no total is computed
    /// from them here. Decimal keeps base-10 values exact, so 0.1m + 0.2m sums to exactly 0.3m
    /// where double arithmetic would not.
    /// </summary>
    private decimal _gpcl_qjjj = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal ClearingAmountA
    {
       get { return _gpcl_qjjj;}
       set  {  _gpcl_qjjj = value; }
    }
    
    private decimal _gpcl_qiajijj = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal ClearingAmountB
    {
       get { return _gpcl_qiajijj;}
       set  {  _gpcl_qiajijj = value; }
    }
    
    private decimal _gpcl_dcwj = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal ClearingAmountC
    {
       get { return _gpcl_dcwj;}
       set  {  _gpcl_dcwj = value; }
    }
    
    private decimal _gpcl_ckhj = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal ClearingAmountD
    {
       get { return _gpcl_ckhj;}
       set  {  _gpcl_ckhj = value; }
    }
    
    private decimal _gpcl_dcnj = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal ClearingAmountE
    {
       get { return _gpcl_dcnj;}
       set  {  _gpcl_dcnj = value; }
    }
    
    private decimal _gpcl_hszj = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal ClearingAmountF
    {
       get { return _gpcl_hszj;}
       set  {  _gpcl_hszj = value; }
    }
    
    /// <summary>
    /// ClearingPeriod and ClearingCycle are stored as free text. Nothing parses them or checks them
    /// against ClearingTime.
    /// </summary>
    private string _gpcl_gpqx = string.Empty;
    [DataMember]
    public string ClearingPeriod
    {
       get { return _gpcl_gpqx;}
       set  {  _gpcl_gpqx = value; }
    }
    
    private string _gpcl_gpjx = string.Empty;
    [DataMember]
    public string ClearingCycle
    {
       get { return _gpcl_gpjx;}
       set  {  _gpcl_gpjx = value; }
    }
    
    /// <summary>
    /// ClearingTime is a separate DateTime with the same null-date default as the other dates.
    /// </summary>
    private System.DateTime _gpcl_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
    [DataMember]
    public System.DateTime ClearingTime
    {
       get { return _gpcl_sj;}
       set  {  _gpcl_sj = value; }
    }
    
    private string _gpcl_ysid = string.Empty;
    [DataMember]
    public string gpcl_ysid
    {
       get { return _gpcl_ysid;}
       set  {  _gpcl_ysid = value; }
    }
    
    private string _gpcl_ys = string.Empty;
    [DataMember]
    public string ClearingClerk
    {
       get { return _gpcl_ys;}
       set  {  _gpcl_ys = value; }
    }
    
    /// <summary>
    /// ReceivableAmount is stored as given. It is not derived from the clearing amounts above.
    /// </summary>
    private decimal _ysww = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal ReceivableAmount
    {
       get { return _ysww;}
       set  {  _ysww = value; }
    }
    
    private string _lxr = string.Empty;
    /// <summary>
    /// 联系人
    /// </summary>
    [DataMember]
    public string ContactName
    {
       get { return _lxr;}
       set  {  _lxr = value; }
    }
    
    private string _lxr_gx = string.Empty;
    /// <summary>
    /// 联系人_关系
    /// </summary>
    [DataMember]
    public string ContactRelation
    {
       get { return _lxr_gx;}
       set  {  _lxr_gx = value; }
    }
    
    private string _lxr_lxdh = string.Empty;
    /// <summary>
    /// 联系人_联系电话
    /// </summary>
    [DataMember]
    public string ContactPhone
    {
       get { return _lxr_lxdh;}
       set  {  _lxr_lxdh = value; }
    }
    
    private string _ar_xm = string.Empty;
    /// <summary>
    /// 爱人_姓名
    /// </summary>
    [DataMember]
    public string PersonName
    {
       get { return _ar_xm;}
       set  {  _ar_xm = value; }
    }
    
    private string _ar_lxdh = string.Empty;
    /// <summary>
    /// 爱人_联系电话
    /// </summary>
    [DataMember]
    public string PersonPhone
    {
       get { return _ar_lxdh;}
       set  {  _ar_lxdh = value; }
    }
    
    /// <summary>
    /// BirthDate and Age are stored separately. Age is never computed from BirthDate, so changing
    /// one leaves the other as it was.
    /// </summary>
    private System.DateTime _ar_csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// 爱人_出生日期
    /// </summary>
    [DataMember]
    public System.DateTime BirthDate
    {
       get { return _ar_csrq;}
       set  {  _ar_csrq = value; }
    }
    
    private string _ar_sfzlx = string.Empty;
    /// <summary>
    /// 爱人_身份证类型
    /// </summary>
    [DataMember]
    public string IdCardType
    {
       get { return _ar_sfzlx;}
       set  {  _ar_sfzlx = value; }
    }
    
    private string _ar_sfzh = string.Empty;
    /// <summary>
    /// 爱人_身份证号
    /// </summary>
    [DataMember]
    public string IdCardNumber
    {
       get { return _ar_sfzh;}
       set  {  _ar_sfzh = value; }
    }
    
    /// <summary>
    /// Age is a short, with range -32768 to 32767. Casting a larger int wraps in an unchecked
    /// context, for example (short)40000 becomes -25536. A checked context throws OverflowException
    /// instead.
    /// </summary>
    private short _ar_nl = eroStandComm.DefaultValue.DefaultValueForInt16;
    /// <summary>
    /// 爱人_年龄
    /// </summary>
    [DataMember]
    public short Age
    {
       get { return _ar_nl;}
       set  {  _ar_nl = value; }
    }
    
    private string _ar_whcd = string.Empty;
    /// <summary>
    /// 爱人_文化程度
    /// </summary>
    [DataMember]
    public string EducationLevel
    {
       get { return _ar_whcd;}
       set  {  _ar_whcd = value; }
    }
    
    private string _ar_gj = string.Empty;
    /// <summary>
    /// 爱人_国籍
    /// </summary>
    [DataMember]
    public string Nationality
    {
       get { return _ar_gj;}
       set  {  _ar_gj = value; }
    }
    
    private string _ar_zy = string.Empty;
    /// <summary>
    /// 爱人_职业
    /// </summary>
    [DataMember]
    public string Occupation
    {
       get { return _ar_zy;}
       set  {  _ar_zy = value; }
    }
    
    private string _ar_gz = string.Empty;
    /// <summary>
    /// 爱人_工种
    /// </summary>
    [DataMember]
    public string JobTitle
    {
       get { return _ar_gz;}
       set  {  _ar_gz = value; }
    }
    
    private string _ar_gzdw = string.Empty;
    /// <summary>
    /// 爱人_工作单位
    /// </summary>
    [DataMember]
    public string WorkUnit
    {
       get { return _ar_gzdw;}
       set  {  _ar_gzdw = value; }
    }
    
    private string _ar_mz = string.Empty;
    /// <summary>
    /// 爱人_民族
    /// </summary>
    [DataMember]
    public string Ethnicity
    {
       get { return _ar_mz;}
       set  {  _ar_mz = value; }
    }
    
    /// <summary>
    /// Boolean flags start at false. Their default(bool) is also false, so a record built by the
    /// constructor and one deserialized without this member hold the same value.
    /// </summary>
    private bool _ar_cqbzj = false;
    [DataMember]
    public bool HasLongTermCoverage
    {
       get { return _ar_cqbzj;}
       set  {  _ar_cqbzj = value; }
    }
    
    /// <summary>
    /// RegistrationAreaId, RegistrationSubAreaId, RegistrationAreaName and RegistrationAddress are
    /// four independent strings. None is derived from or checked against another.
    /// </summary>
    private string _ar_hk_dqid = string.Empty;
    /// <summary>
    /// 爱人_户口地区ID
    /// </summary>
    [DataMember]
    public string RegistrationAreaId
    {
       get { return _ar_hk_dqid;}
       set  {  _ar_hk_dqid = value; }
    }
    
    private string _ar_hk_arrdqid = string.Empty;
    /// <summary>
    /// 爱人_户口地区全称ID串
    /// </summary>
    [DataMember]
    public string RegistrationSubAreaId
    {
       get { return _ar_hk_arrdqid;}
       set  {  _ar_hk_arrdqid = value; }
    }
    
    private string _ar_hk_dqfhmc = string.Empty;
    /// <summary>
    /// 爱人_户口地区_返回名称
    /// </summary>
    [DataMember]
    public string RegistrationAreaName
    {
       get { return _ar_hk_dqfhmc;}
       set  {  _ar_hk_dqfhmc = value; }
    }
    
    private string _ar_hk_mx = string.Empty;
    /// <summary>
    /// 爱人_户口具体地址
    /// </summary>
    [DataMember]
    public string RegistrationAddress
    {
       get { return _ar_hk_mx;}
       set  {  _ar_hk_mx = value; }
    }
    
    private string _ar_xy = string.Empty;
    /// <summary>
    /// 爱人_吸烟
    /// </summary>
    [DataMember]
    public string Habits
    {
       get { return _ar_xy;}
       set  {  _ar_xy = value; }
    }
    
    private string _ar_yj = string.Empty;
    /// <summary>
    /// 爱人_饮酒
    /// </summary>
    [DataMember]
    public string OpinionNote
    {
       get { return _ar_yj;}
       set  {  _ar_yj = value; }
    }
    
    private string _ar_stqk = string.Empty;
    /// <summary>
    /// 爱人_身体情况
    /// </summary>
    [DataMember]
    public string BodyCondition
    {
       get { return _ar_stqk;}
       set  {  _ar_stqk = value; }
    }
    
    /// <summary>
    /// This property is a plain string with no check on its content.
    /// </summary>
    private string _ar_aboxx = string.Empty;
    /// <summary>
    /// 爱人_ABO型血
    /// </summary>
    [DataMember]
    public string ar_aboxx
    {
       get { return _ar_aboxx;}
       set  {  _ar_aboxx = value; }
    }
    
    private string _ar_rhxx = string.Empty;
    /// <summary>
    /// 爱人_RH血型
    /// </summary>
    [DataMember]
    public string RhInfo
    {
       get { return _ar_rhxx;}
       set  {  _ar_rhxx = value; }
    }
    
    private string _ycs_rshbz = string.Empty;
    [DataMember]
    public string ReviewRemark
    {
       get { return _ycs_rshbz;}
       set  {  _ycs_rshbz = value; }
    }
    
    private string _ycs_rsbfz = string.Empty;
    [DataMember]
    public string ReviewScore
    {
       get { return _ycs_rsbfz;}
       set  {  _ycs_rsbfz = value; }
    }
    
    /// <summary>
    /// This byte holds 0 to 255. Casting an out-of-range int in an unchecked context wraps, for
    /// example (byte)300 becomes 44.
    /// </summary>
    private byte _ycs_xsesw = eroStandComm.DefaultValue.DefaultValueForByte;
    [DataMember]
    public byte ycs_xsesw
    {
       get { return _ycs_xsesw;}
       set  {  _ycs_xsesw = value; }
    }
    
    private string _ycs_qt = string.Empty;
    [DataMember]
    public string ReviewOther
    {
       get { return _ycs_qt;}
       set  {  _ycs_qt = value; }
    }
    
    /// <summary>
    /// CostStartTime is a string, not a DateTime, so comparing values orders them as text. For
    /// example, "9:00" sorts after "10:00" because '9' is greater than '1'.
    /// </summary>
    private string _ysfy_kssj = string.Empty;
    [DataMember]
    public string CostStartTime
    {
       get { return _ysfy_kssj;}
       set  {  _ysfy_kssj = value; }
    }
    
    private string _ysfy_gl = string.Empty;
    [DataMember]
    public string CostRelation
    {
       get { return _ysfy_gl;}
       set  {  _ysfy_gl = value; }
    }
    
    /// <summary>
    /// The delay and follow-up fields from here on are free text with no format enforced.
    /// </summary>
    private string _bs_jdqyc = string.Empty;
    [DataMember]
    public string ProgressPeriod
    {
       get { return _bs_jdqyc;}
       set  {  _bs_jdqyc = value; }
    }
    
    private string _bs_yqbj = string.Empty;
    [DataMember]
    public string DelayFlag
    {
       get { return _bs_yqbj;}
       set  {  _bs_yqbj = value; }
    }
    
    private string _bs_yqfy = string.Empty;
    [DataMember]
    public string DelayReason
    {
       get { return _bs_yqfy;}
       set  {  _bs_yqfy = value; }
    }
    
    private string _bs_rsbfz = string.Empty;
    [DataMember]
    public string FollowUpScore
    {
       get { return _bs_rsbfz;}
       set  {  _bs_rsbfz = value; }
    }
    
    private string _bs_rshbz = string.Empty;
    [DataMember]
    public string FollowUpRemark
    {
       get { return _bs_rshbz;}
       set  {  _bs_rshbz = value; }
    }
    
    /// <summary>
    /// BodyHeight, BodyWeight and BodyMassIndex are stored independently. Nothing here recomputes
    /// BodyMassIndex when height or weight changes.
    /// </summary>
    private decimal _tgjc_sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal BodyHeight
    {
       get { return _tgjc_sc;}
       set  {  _tgjc_sc = value; }
    }
    
    private decimal _tgjc_yqtz = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal BodyWeight
    {
       get { return _tgjc_yqtz;}
       set  {  _tgjc_yqtz = value; }
    }
    
    private decimal _tgjc_bmi = eroStandComm.DefaultValue.DefaultValueForDecimal;
    /// <summary>
    /// 体格检测_BMI
    /// </summary>
    [DataMember]
    public decimal BodyMassIndex
    {
       get { return _tgjc_bmi;}
       set  {  _tgjc_bmi = value; }
    }
    
    /// <summary>
    /// TargetWeight is not compared with or derived from BodyWeight.
    /// </summary>
    private decimal _tgjc_mbtz = eroStandComm.DefaultValue.DefaultValueForDecimal;
    [DataMember]
    public decimal TargetWeight
    {
       get { return _tgjc_mbtz;}
       set  {  _tgjc_mbtz = value; }
    }
    
    /// <summary>
    /// The four flags from here through HasHealthAdvice are independent booleans, each false until
    /// set.
    /// </summary>
    private bool _mzjksc = false;
    /// <summary>
    /// 母子健康手册
    /// </summary>
    [DataMember]
    public bool HasPriorScreening
    {
       get { return _mzjksc;}
       set  {  _mzjksc = value; }
    }
    
    private bool _hivgzs = false;
    /// <summary>
    /// HIV告知书一份
    /// </summary>
    [DataMember]
    public bool HasHivTest
    {
       get { return _hivgzs;}
       set  {  _hivgzs = value; }
    }
    
    private bool _cqscgzs = false;
    [DataMember]
    public bool HasChronicDiseaseRecord
    {
       get { return _cqscgzs;}
       set  {  _cqscgzs = value; }
    }
    
    private bool _ckmzjkjy = false;
    /// <summary>
    /// 怀孕妈妈健康教育
    /// </summary>
    [DataMember]
    public bool HasHealthAdvice
    {
       get { return _ckmzjkjy;}
       set  {  _ckmzjkjy = value; }
    }
    
    private string _sw_yz = string.Empty;
    [DataMember]
    public string DeathCode
    {
       get { return _sw_yz;}
       set  {  _sw_yz = value; }
    }
    
    /// <summary>
    /// DeathCodeNumber is a byte kept separately from the DeathCode text above, so it holds at most
    /// 255.
    /// </summary>
    private byte _sw_yz2 = eroStandComm.DefaultValue.DefaultValueForByte;
    [DataMember]
    public byte DeathCodeNumber
    {
       get { return _sw_yz2;}
       set  {  _sw_yz2 = value; }
    }
    
    private string _zzrc_yz = string.Empty;
    [DataMember]
    public string ReferralCode
    {
       get { return _zzrc_yz;}
       set  {  _zzrc_yz = value; }
    }
    
    /// <summary>
    /// ReferralCodeNumber mirrors the DeathCode pairing: a byte beside the ReferralCode string, and
    /// the two are never synchronized.
    /// </summary>
    private byte _zzrc_yz2 = eroStandComm.DefaultValue.DefaultValueForByte;
    [DataMember]
    public byte ReferralCodeNumber
    {
       get { return _zzrc_yz2;}
       set  {  _zzrc_yz2 = value; }
    }
    
    private string _zzrc_dd = string.Empty;
    [DataMember]
    public string ReferralDestination
    {
       get { return _zzrc_dd;}
       set  {  _zzrc_dd = value; }
    }
    
    private string _zzrc_ddfl = string.Empty;
    [DataMember]
    public string ReferralDestinationType
    {
       get { return _zzrc_ddfl;}
       set  {  _zzrc_ddfl = value; }
    }
    
    private string _zzrc_yy = string.Empty;
    [DataMember]
    public string ReferralReason
    {
       get { return _zzrc_yy;}
       set  {  _zzrc_yy = value; }
    }
    
    private string _zzrc_fs = string.Empty;
    [DataMember]
    public string ReferralMethod
    {
       get { return _zzrc_fs;}
       set  {  _zzrc_fs = value; }
    }
    
    /// <summary>
    /// The referral registration unit ID, unit name, operator ID and operator name are four
    /// separate strings. Setting an ID does not fill in the matching name.
    /// </summary>
    private string _zzrc_djdwid = string.Empty;
    [DataMember]
    public string zzrc_djdwid
    {
       get { return _zzrc_djdwid;}
       set  {  _zzrc_djdwid = value; }
    }
    
    private string _zzrc_djdwmc = string.Empty;
    [DataMember]
    public string RegisterUnitName
    {
       get { return _zzrc_djdwmc;}
       set  {  _zzrc_djdwmc = value; }
    }
    
    private string _zzrc_djczyid = string.Empty;
    [DataMember]
    public string RegisterOperatorId
    {
       get { return _zzrc_djczyid;}
       set  {  _zzrc_djczyid = value; }
    }
    
    private string _zcrc_djczyxm = string.Empty;
    [DataMember]
    public string RegisterOperatorName
    {
       get { return _zcrc_djczyxm;}
       set  {  _zcrc_djczyxm = value; }
    }
    
    /// <summary>
    /// The archive fields follow the same pattern as the referral fields: reason, note, unit ID and
    /// name, and operator ID and name, all stored as given.
    /// </summary>
    private string _ja_yy = string.Empty;
    [DataMember]
    public string ArchiveReason
    {
       get { return _ja_yy;}
       set  {  _ja_yy = value; }
    }
    
    private string _ja_sm = string.Empty;
    [DataMember]
    public string ArchiveNote
    {
       get { return _ja_sm;}
       set  {  _ja_sm = value; }
    }
    
    private string _ja_djdwid = string.Empty;
    [DataMember]
    public string ja_djdwid
    {
       get { return _ja_djdwid;}
       set  {  _ja_djdwid = value; }
    }
    
    private string _ja_djdwmc = string.Empty;
    [DataMember]
    public string ArchiveUnitName
    {
       get { return _ja_djdwmc;}
       set  {  _ja_djdwmc = value; }
    }
    
    private string _ja_djczyid = string.Empty;
    [DataMember]
    public string ArchiveOperatorId
    {
       get { return _ja_djczyid;}
       set  {  _ja_djczyid = value; }
    }
    
    private string _ja_djczyxm = string.Empty;
    [DataMember]
    public string ArchiveOperatorName
    {
       get { return _ja_djczyxm;}
       set  {  _ja_djczyxm = value; }
    }
    
    /// <summary>
    /// State accepts any byte from 0 to 255. No enumeration or check limits which values are
    /// stored.
    /// </summary>
    private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
    [DataMember]
    public byte State
    {
       get { return _zt;}
       set  {  _zt = value; }
    }
    
    private string _dwid = string.Empty;
    [DataMember]
    public string UnitId
    {
       get { return _dwid;}
       set  {  _dwid = value; }
    }
    
    /// <summary>
    /// VersionDate changes only when it is assigned directly. No other setter updates it.
    /// </summary>
    private System.DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
    [DataMember]
    public System.DateTime VersionDate
    {
       get { return _bbh;}
       set  {  _bbh = value; }
    }
    
    /// <summary>
    /// last_modified is not refreshed when other properties change, so whoever saves the record
    /// must set it. Its lower-case name is also its serialized member name.
    /// </summary>
    private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// 数据时间
    /// </summary>
    [DataMember]
    public System.DateTime last_modified
    {
       get { return _last_modified;}
       set  {  _last_modified = value; }
    }
    
  }
  #endregion

}
