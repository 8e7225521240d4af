/*
 * Holds one logged snapshot of a child's record as a serializable value object, with no logic
 * beyond storing what callers assign. Every property is a plain getter/setter over one private
 * field, so the object only carries data between code that fills it and a DataContract serializer
 * that writes or reads it. The first seven members (log id, operator id and name, log date,
 * status, log remark, user id) form a log header that HealthChangeLog repeats. The other members
 * form the logged payload. No call order is required, and no property reads or changes another
 * field.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only members marked [DataMember] are serialized, and each is named after its property, not
    /// its backing field. Renaming a property therefore changes the serialized form. With no Order
    /// given, DataContractSerializer writes the members in alphabetical order, whatever their order
    /// in the source.
    /// </summary>
    [DataContract]
    public class ChildBasicInfoLog
	{
		/// <summary>
		/// String fields start as string.Empty, so a freshly constructed object never returns null
		/// from them. DataContractSerializer does not run field initializers when it deserializes,
		/// though. A member absent from the incoming data is left null, not empty.
		/// </summary>
		private string _rzid = string.Empty;
		private string _czyid = string.Empty;
		private string _czyxm = string.Empty;
		/// <summary>
		/// Dates start at the shared DefaultValueForNullDate value because DateTime cannot be null.
		/// Code that tests whether a date was set should compare against that same constant. After
		/// deserialization, a missing date member holds default(DateTime) rather than this
		/// initializer.
		/// </summary>
		private DateTime _rq = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _rzbz = string.Empty;
		private string _yhid = string.Empty;
		private string _etid = string.Empty;
		private string _jsddfl = string.Empty;
		private string _csd_lb = string.Empty;
		private string _csd_dqid = string.Empty;
		private string _csd_dqfhmc = string.Empty;
		private string _csd_mx = string.Empty;
		private string _csjkzk = string.Empty;
		/// <summary>
		/// Decimal and the later numeric fields take their start values from the shared
		/// DefaultValue constants, so all log classes agree on the same unset marker.
		/// </summary>
		private decimal _xse_tw = DefaultValue.DefaultValueForDecimal;
		private decimal _xse_xw = DefaultValue.DefaultValueForDecimal;
		private string _xse_knsj = string.Empty;
		/// <summary>
		/// These three fields are kept apart from the similarly named _xseqj, _xseqj_ff and
		/// _xseqj_qt declared further down. Each set has its own storage, and writing one set never
		/// touches the other.
		/// </summary>
		private bool _xseqj1 = false;
		private string _xseqj_ff1 = string.Empty;
		private string _xseqj_qt1 = string.Empty;
		private string _csqx = string.Empty;
		private string _qxe_zlxyc1 = string.Empty;
		private string _qxe_zdyj1 = string.Empty;
		private string _qxe_qzsj1 = string.Empty;
		private string _xsebfz_mx = string.Empty;
		private string _mq_whcd = string.Empty;
		private string _mq_gj = string.Empty;
		private string _mq_mz = string.Empty;
		private string _mq_jb = string.Empty;
		private string _mq_zy = string.Empty;
		private string _mq_dw = string.Empty;
		private string _mq_hkdz_dqid = string.Empty;
		private string _mq_hkdz_dqfhmc = string.Empty;
		private string _fq_whcd = string.Empty;
		private string _fq_gj = string.Empty;
		private string _fq_mz = string.Empty;
		private string _fq_jb = string.Empty;
		private string _fq_zy = string.Empty;
		private string _fq_dw = string.Empty;
		private string _fq_hkdz_dqid = string.Empty;
		private string _fq_hkdz_dqfhmc = string.Empty;
		/// <summary>
		/// This second group parallels the "1"-suffixed fields above but is stored independently. A
		/// caller copying a record must assign both groups to carry both across.
		/// </summary>
		private bool _xseqj = false;
		private string _xseqj_ff = string.Empty;
		private string _xseqj_qt = string.Empty;
		private string _qxe_zlxyc = string.Empty;
		private string _qxe_zdyj = string.Empty;
		private string _qxe_qzsj = string.Empty;
		private string _zg_swyy = string.Empty;
		private string _zg_swsj = string.Empty;
		private string _zg_swdd = string.Empty;
		private string _zg_swddfl = string.Empty;
		/// <summary>
		/// _zg_swrq holds a DateTime while _zg_swsj holds text. The two are not linked, so setting
		/// one leaves the other at its default.
		/// </summary>
		private DateTime _zg_swrq = DefaultValue.DefaultValueForNullDate;
		private bool _xsesw_7t = false;
		private string _xsesw_yyfl = string.Empty;
		private string _xsesw_swddfl = string.Empty;
		private string _xsesw_swdd = string.Empty;
		private string _xsesw_zdyj = string.Empty;
		private bool _xsesw = false;
		private string _xsesw_yy = string.Empty;
		private DateTime _xsesw_swsj = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// These two byte fields are stored separately, each from 0 to 255. No code here joins or
		/// range-checks them.
		/// </summary>
		private byte _xsesw_sj_s = DefaultValue.DefaultValueForByte;
		private byte _xsesw_sj_f = DefaultValue.DefaultValueForByte;
		private string _xsesw_swqjzddfl = string.Empty;
		private DateTime _ygjz_jzsj = DefaultValue.DefaultValueForNullDate;
		private decimal _ygjz_jzjl = DefaultValue.DefaultValueForDecimal;
		private string _ygjz_wjzyy = string.Empty;
		private DateTime _kjm_jzsj = DefaultValue.DefaultValueForNullDate;
		private string _kjm_wjzyy = string.Empty;
		private decimal _kjm_jzjl = DefaultValue.DefaultValueForDecimal;
		private byte _zxy_kssj_s = DefaultValue.DefaultValueForByte;
		private byte _zxy_kssj_f = DefaultValue.DefaultValueForByte;
		private byte _zxy_jssj_s = DefaultValue.DefaultValueForByte;
		private byte _zxy_jssj_f = DefaultValue.DefaultValueForByte;
		private byte _xzbr_s = DefaultValue.DefaultValueForByte;
		private byte _xzbr_f = DefaultValue.DefaultValueForByte;
		private string _xzbr_rz = string.Empty;
		private string _yq_rsfy = string.Empty;
		private string _yq_yy = string.Empty;
		private string _yq_lcs = string.Empty;
		private string _yq_jzycs = string.Empty;
		private string _yq_jqjh = string.Empty;
		private string _yq_xtxjb = string.Empty;
		/// <summary>
		/// Integer fields start at DefaultValueForInt, not necessarily zero. A reader should
		/// compare against that constant before treating the value as meaningful.
		/// </summary>
		private int _yq_ts = DefaultValue.DefaultValueForInt;
		private int _yq_nl = DefaultValue.DefaultValueForInt;
		private string _yq_hb = string.Empty;
		private string _yq_gwys = string.Empty;
		private string _tlsc = string.Empty;
		private bool _jbsc_wjx = false;
		private bool _jbsc_yx = false;
		private bool _jbsc_jd = false;
		private bool _jbsc_bbtnz = false;
		private bool _jbsc_qtdxb = false;
		private string _jbsc_qtdxb_mc = string.Empty;
		private bool _hiv_xx = false;
		private bool _md_xx = false;
		private bool _hbv_xx = false;
		private DateTime _sycmr_xzsj = DefaultValue.DefaultValueForNullDate;
		private string _sycmr = string.Empty;
		private string _zg_sw_djdwmc = string.Empty;
		private string _zg_sw_djczyxm = string.Empty;
		private string _bz = string.Empty;
		///<summary>		
		///id
		///</summary>
		[DataMember]
		public string LogId
		{
			// The setter stores the value as given, with no trimming, null check or format check.
			// The same holds for every property in this class.
			get { return _rzid;}
			set { _rzid = value;}
		}
		///<summary>		
		///操作员id
		///</summary>
		[DataMember]
		public string OperatorId
		{
			get { return _czyid;}
			set { _czyid = value;}
		}
		///<summary>		
		///操作员姓名
		///</summary>
		[DataMember]
		public string OperatorName
		{
			get { return _czyxm;}
			set { _czyxm = value;}
		}
		///<summary>		
		///日期
		///</summary>
		[DataMember]
		public DateTime LogDate
		{
			get { return _rq;}
			set { _rq = value;}
		}
		///<summary>		
		///状态
		///</summary>
		[DataMember]
		public string status
		{
			// The lower-case property name is used as-is as the serialized member name. Changing
			// its case renames the member in the data contract.
			get { return _status;}
			set { _status = value;}
		}
		///<summary>		
		///日志备注
		///</summary>
		[DataMember]
		public string LogRemark
		{
			get { return _rzbz;}
			set { _rzbz = value;}
		}
		[DataMember]
		public string UserId
		{
			get { return _yhid;}
			set { _yhid = value;}
		}
		///<summary>		
		///ETID
		///</summary>
		[DataMember]
		public string ChildId
		{
			// The getter returns _etid, the same string reference the setter stored, with no copy
			// or lookup.
			get { return _etid;}
			set { _etid = value;}
		}
		[DataMember]
		public string ArrivalCategory
		{
			get { return _jsddfl;}
			set { _jsddfl = value;}
		}
		///<summary>		
		///出生地类别
		///</summary>
		[DataMember]
		public string BirthplaceType
		{
			get { return _csd_lb;}
			set { _csd_lb = value;}
		}
		///<summary>		
		///出生地代码
		///</summary>
		[DataMember]
		public string BirthRegionId
		{
			get { return _csd_dqid;}
			set { _csd_dqid = value;}
		}
		///<summary>		
		///出生地代码名称
		///</summary>
		[DataMember]
		public string BirthRegionName
		{
			get { return _csd_dqfhmc;}
			set { _csd_dqfhmc = value;}
		}
		///<summary>		
		///出生地名称
		///</summary>
		[DataMember]
		public string BirthplaceDetail
		{
			get { return _csd_mx;}
			set { _csd_mx = value;}
		}
		///<summary>		
		///出生健康状况
		///</summary>
		[DataMember]
		public string HealthCondition
		{
			get { return _csjkzk;}
			set { _csjkzk = value;}
		}
		/// <summary>
		/// BirthWeight and BirthLength use decimal, so assigned values such as 3.25 are kept
		/// exactly rather than rounded as a double would be.
		/// </summary>
		[DataMember]
		public decimal BirthWeight
		{
			get { return _xse_tw;}
			set { _xse_tw = value;}
		}
		[DataMember]
		public decimal BirthLength
		{
			get { return _xse_xw;}
			set { _xse_xw = value;}
		}
		[DataMember]
		public string CareStartTime
		{
			get { return _xse_knsj;}
			set { _xse_knsj = value;}
		}
		/// <summary>
		/// This flag is independent of NewbornCondition. Setting one to true leaves the other at
		/// whatever it held, false by default.
		/// </summary>
		[DataMember]
		public bool NewbornConditionPrimary
		{
			get { return _xseqj1;}
			set { _xseqj1 = value;}
		}
		[DataMember]
		public string NewbornConditionPrimaryMethod
		{
			get { return _xseqj_ff1;}
			set { _xseqj_ff1 = value;}
		}
		[DataMember]
		public string NewbornConditionPrimaryOther
		{
			get { return _xseqj_qt1;}
			set { _xseqj_qt1 = value;}
		}
		[DataMember]
		public string DisposalType
		{
			get { return _csqx;}
			set { _csqx = value;}
		}
		[DataMember]
		public string TreatmentNotePrimary
		{
			get { return _qxe_zlxyc1;}
			set { _qxe_zlxyc1 = value;}
		}
		[DataMember]
		public string DiagnosisOpinionPrimary
		{
			get { return _qxe_zdyj1;}
			set { _qxe_zdyj1 = value;}
		}
		[DataMember]
		public string SignatureTimePrimary
		{
			get { return _qxe_qzsj1;}
			set { _qxe_qzsj1 = value;}
		}
		[DataMember]
		public string NewbornComplicationDetail
		{
			get { return _xsebfz_mx;}
			set { _xsebfz_mx = value;}
		}
		///<summary>		
		///母亲文化程度
		///</summary>
		[DataMember]
		public string MotherEducation
		{
			get { return _mq_whcd;}
			set { _mq_whcd = value;}
		}
		///<summary>		
		///母亲国籍
		///</summary>
		[DataMember]
		public string MotherNationality
		{
			get { return _mq_gj;}
			set { _mq_gj = value;}
		}
		///<summary>		
		///母亲民族
		///</summary>
		[DataMember]
		public string MotherEthnicity
		{
			get { return _mq_mz;}
			set { _mq_mz = value;}
		}
		///<summary>		
		///母亲职业级别
		///</summary>
		[DataMember]
		public string MotherOccupationClass
		{
			get { return _mq_jb;}
			set { _mq_jb = value;}
		}
		///<summary>		
		///母亲职业
		///</summary>
		[DataMember]
		public string MotherOccupation
		{
			get { return _mq_zy;}
			set { _mq_zy = value;}
		}
		///<summary>		
		///母亲单位
		///</summary>
		[DataMember]
		public string MotherWorkUnit
		{
			get { return _mq_dw;}
			set { _mq_dw = value;}
		}
		[DataMember]
		public string MotherHukouRegionId
		{
			get { return _mq_hkdz_dqid;}
			set { _mq_hkdz_dqid = value;}
		}
		///<summary>		
		///母亲户口地区名称
		///</summary>
		[DataMember]
		public string MotherHukouRegionName
		{
			get { return _mq_hkdz_dqfhmc;}
			set { _mq_hkdz_dqfhmc = value;}
		}
		///<summary>		
		///父亲文化程度
		///</summary>
		[DataMember]
		public string FatherEducation
		{
			get { return _fq_whcd;}
			set { _fq_whcd = value;}
		}
		///<summary>		
		///父亲国籍
		///</summary>
		[DataMember]
		public string FatherNationality
		{
			get { return _fq_gj;}
			set { _fq_gj = value;}
		}
		///<summary>		
		///父亲民族
		///</summary>
		[DataMember]
		public string FatherEthnicity
		{
			get { return _fq_mz;}
			set { _fq_mz = value;}
		}
		///<summary>		
		///父亲职业级别
		///</summary>
		[DataMember]
		public string FatherOccupationClass
		{
			get { return _fq_jb;}
			set { _fq_jb = value;}
		}
		///<summary>		
		///父亲职业
		///</summary>
		[DataMember]
		public string FatherOccupation
		{
			get { return _fq_zy;}
			set { _fq_zy = value;}
		}
		///<summary>		
		///父亲单位
		///</summary>
		[DataMember]
		public string FatherWorkUnit
		{
			get { return _fq_dw;}
			set { _fq_dw = value;}
		}
		[DataMember]
		public string FatherHukouRegionId
		{
			get { return _fq_hkdz_dqid;}
			set { _fq_hkdz_dqid = value;}
		}
		///<summary>		
		///父亲户口地区名称
		///</summary>
		[DataMember]
		public string FatherHukouRegionName
		{
			get { return _fq_hkdz_dqfhmc;}
			set { _fq_hkdz_dqfhmc = value;}
		}
		/// <summary>
		/// NewbornCondition, NewbornConditionMethod and NewbornConditionOther read and write the
		/// non-suffixed fields, not their "Primary" counterparts.
		/// </summary>
		[DataMember]
		public bool NewbornCondition
		{
			get { return _xseqj;}
			set { _xseqj = value;}
		}
		[DataMember]
		public string NewbornConditionMethod
		{
			get { return _xseqj_ff;}
			set { _xseqj_ff = value;}
		}
		[DataMember]
		public string NewbornConditionOther
		{
			get { return _xseqj_qt;}
			set { _xseqj_qt = value;}
		}
		[DataMember]
		public string TreatmentNote
		{
			get { return _qxe_zlxyc;}
			set { _qxe_zlxyc = value;}
		}
		[DataMember]
		public string DiagnosisOpinion
		{
			get { return _qxe_zdyj;}
			set { _qxe_zdyj = value;}
		}
		[DataMember]
		public string SignatureTime
		{
			get { return _qxe_qzsj;}
			set { _qxe_qzsj = value;}
		}
		/// <summary>
		/// The death fields here store separate values. DeathDate is not derived from
		/// DeathTimeText, nor the reverse.
		/// </summary>
		[DataMember]
		public string DeathReason
		{
			get { return _zg_swyy;}
			set { _zg_swyy = value;}
		}
		[DataMember]
		public string DeathTimeText
		{
			get { return _zg_swsj;}
			set { _zg_swsj = value;}
		}
		[DataMember]
		public string DeathPlace
		{
			get { return _zg_swdd;}
			set { _zg_swdd = value;}
		}
		[DataMember]
		public string DeathPlaceType
		{
			get { return _zg_swddfl;}
			set { _zg_swddfl = value;}
		}
		[DataMember]
		public DateTime DeathDate
		{
			get { return _zg_swrq;}
			set { _zg_swrq = value;}
		}
		/// <summary>
		/// Several properties keep the field-style names (xsesw_7t, xsesw_swddfl, xsesw_swdd,
		/// xsesw, xsesw_yy, xsesw_swsj, xsesw_sj_s, xsesw_sj_f). These names are also the
		/// serialized member names.
		/// </summary>
		[DataMember]
		public bool xsesw_7t
		{
			get { return _xsesw_7t;}
			set { _xsesw_7t = value;}
		}
		[DataMember]
		public string NewbornDeathReasonType
		{
			get { return _xsesw_yyfl;}
			set { _xsesw_yyfl = value;}
		}
		[DataMember]
		public string xsesw_swddfl
		{
			get { return _xsesw_swddfl;}
			set { _xsesw_swddfl = value;}
		}
		[DataMember]
		public string xsesw_swdd
		{
			get { return _xsesw_swdd;}
			set { _xsesw_swdd = value;}
		}
		[DataMember]
		public string NewbornDeathDiagnosis
		{
			get { return _xsesw_zdyj;}
			set { _xsesw_zdyj = value;}
		}
		[DataMember]
		public bool xsesw
		{
			get { return _xsesw;}
			set { _xsesw = value;}
		}
		[DataMember]
		public string xsesw_yy
		{
			get { return _xsesw_yy;}
			set { _xsesw_yy = value;}
		}
		[DataMember]
		public DateTime xsesw_swsj
		{
			get { return _xsesw_swsj;}
			set { _xsesw_swsj = value;}
		}
		/// <summary>
		/// xsesw_sj_s and xsesw_sj_f are bytes. An assignment outside 0 to 255 fails at compile
		/// time for constants, or needs an explicit cast that wraps, for example (byte)300 gives
		/// 44.
		/// </summary>
		[DataMember]
		public byte xsesw_sj_s
		{
			get { return _xsesw_sj_s;}
			set { _xsesw_sj_s = value;}
		}
		[DataMember]
		public byte xsesw_sj_f
		{
			get { return _xsesw_sj_f;}
			set { _xsesw_sj_f = value;}
		}
		[DataMember]
		public string NewbornDeathPostAdmissionPlaceType
		{
			get { return _xsesw_swqjzddfl;}
			set { _xsesw_swqjzddfl = value;}
		}
		[DataMember]
		public DateTime FollowUpRecordTime
		{
			get { return _ygjz_jzsj;}
			set { _ygjz_jzsj = value;}
		}
		/// <summary>
		/// FollowUpRecordDetail and ScreeningRecordDetail are decimals, unlike the text fields that
		/// sit beside them. A caller must supply a number, not free text.
		/// </summary>
		[DataMember]
		public decimal FollowUpRecordDetail
		{
			get { return _ygjz_jzjl;}
			set { _ygjz_jzjl = value;}
		}
		[DataMember]
		public string FollowUpNotDoneReason
		{
			get { return _ygjz_wjzyy;}
			set { _ygjz_wjzyy = value;}
		}
		[DataMember]
		public DateTime ScreeningRecordTime
		{
			get { return _kjm_jzsj;}
			set { _kjm_jzsj = value;}
		}
		[DataMember]
		public string ScreeningNotDoneReason
		{
			get { return _kjm_wjzyy;}
			set { _kjm_wjzyy = value;}
		}
		[DataMember]
		public decimal ScreeningRecordDetail
		{
			get { return _kjm_jzjl;}
			set { _kjm_jzjl = value;}
		}
		/// <summary>
		/// TcmStartHours/TcmStartMinutes and TcmEndHours/TcmEndMinutes are four separate bytes.
		/// Nothing here checks that the end follows the start or computes a duration from them.
		/// </summary>
		[DataMember]
		public byte TcmStartHours
		{
			get { return _zxy_kssj_s;}
			set { _zxy_kssj_s = value;}
		}
		[DataMember]
		public byte TcmStartMinutes
		{
			get { return _zxy_kssj_f;}
			set { _zxy_kssj_f = value;}
		}
		[DataMember]
		public byte TcmEndHours
		{
			get { return _zxy_jssj_s;}
			set { _zxy_jssj_s = value;}
		}
		[DataMember]
		public byte TcmEndMinutes
		{
			get { return _zxy_jssj_f;}
			set { _zxy_jssj_f = value;}
		}
		/// <summary>
		/// ResidencyStatusS and ResidencyStatusF are a further pair of bytes, stored as given with
		/// no relation enforced to ResidencyRecord.
		/// </summary>
		[DataMember]
		public byte ResidencyStatusS
		{
			get { return _xzbr_s;}
			set { _xzbr_s = value;}
		}
		[DataMember]
		public byte ResidencyStatusF
		{
			get { return _xzbr_f;}
			set { _xzbr_f = value;}
		}
		[DataMember]
		public string ResidencyRecord
		{
			get { return _xzbr_rz;}
			set { _xzbr_rz = value;}
		}
		[DataMember]
		public string yq_rsfy
		{
			get { return _yq_rsfy;}
			set { _yq_rsfy = value;}
		}
		[DataMember]
		public string DelayReason
		{
			get { return _yq_yy;}
			set { _yq_yy = value;}
		}
		/// <summary>
		/// DelayProcessCount and DelayRevisitCount are strings, so any text is accepted and nothing
		/// here parses them as numbers.
		/// </summary>
		[DataMember]
		public string DelayProcessCount
		{
			get { return _yq_lcs;}
			set { _yq_lcs = value;}
		}
		[DataMember]
		public string DelayRevisitCount
		{
			get { return _yq_jzycs;}
			set { _yq_jzycs = value;}
		}
		[DataMember]
		public string DelayScheduledPlan
		{
			get { return _yq_jqjh;}
			set { _yq_jqjh = value;}
		}
		[DataMember]
		public string DelayDiseaseClass
		{
			get { return _yq_xtxjb;}
			set { _yq_xtxjb = value;}
		}
		/// <summary>
		/// DelayDays and DelayAge are the only int properties. Both keep whatever value is
		/// assigned, negatives included.
		/// </summary>
		[DataMember]
		public int DelayDays
		{
			get { return _yq_ts;}
			set { _yq_ts = value;}
		}
		[DataMember]
		public int DelayAge
		{
			get { return _yq_nl;}
			set { _yq_nl = value;}
		}
		[DataMember]
		public string DelayHousehold
		{
			get { return _yq_hb;}
			set { _yq_hb = value;}
		}
		[DataMember]
		public string DelayCaseNote
		{
			get { return _yq_gwys;}
			set { _yq_gwys = value;}
		}
		[DataMember]
		public string TransferSource
		{
			get { return _tlsc;}
			set { _tlsc = value;}
		}
		/// <summary>
		/// The Basic* flags are separate bools with no mutual exclusion. BasicCompleted and
		/// BasicNotCompleted can both be true if a caller sets them so.
		/// </summary>
		[DataMember]
		public bool BasicNotCompleted
		{
			get { return _jbsc_wjx;}
			set { _jbsc_wjx = value;}
		}
		[DataMember]
		public bool BasicCompleted
		{
			get { return _jbsc_yx;}
			set { _jbsc_yx = value;}
		}
		[DataMember]
		public bool BasicPartial
		{
			get { return _jbsc_jd;}
			set { _jbsc_jd = value;}
		}
		[DataMember]
		public bool BasicOtherFlag
		{
			get { return _jbsc_bbtnz;}
			set { _jbsc_bbtnz = value;}
		}
		[DataMember]
		public bool BasicOtherTarget
		{
			get { return _jbsc_qtdxb;}
			set { _jbsc_qtdxb = value;}
		}
		/// <summary>
		/// BasicOtherTargetName is stored whether or not BasicOtherTarget is true. No property here
		/// clears one when the other changes.
		/// </summary>
		[DataMember]
		public string BasicOtherTargetName
		{
			get { return _jbsc_qtdxb_mc;}
			set { _jbsc_qtdxb_mc = value;}
		}
		/// <summary>
		/// HivFlag, SyphilisFlag and HepatitisBFlag each default to false, so an unset flag reads
		/// the same as an explicit false.
		/// </summary>
		[DataMember]
		public bool HivFlag
		{
			get { return _hiv_xx;}
			set { _hiv_xx = value;}
		}
		[DataMember]
		public bool SyphilisFlag
		{
			get { return _md_xx;}
			set { _md_xx = value;}
		}
		[DataMember]
		public bool HepatitisBFlag
		{
			get { return _hbv_xx;}
			set { _hbv_xx = value;}
		}
		/// <summary>
		/// ExaminationTime starts at the null-date constant, while ExaminationResult starts empty.
		/// They are set independently.
		/// </summary>
		[DataMember]
		public DateTime ExaminationTime
		{
			get { return _sycmr_xzsj;}
			set { _sycmr_xzsj = value;}
		}
		[DataMember]
		public string ExaminationResult
		{
			get { return _sycmr;}
			set { _sycmr = value;}
		}
		[DataMember]
		public string DeathRegisterUnitName
		{
			get { return _zg_sw_djdwmc;}
			set { _zg_sw_djdwmc = value;}
		}
		[DataMember]
		public string DeathRegisterOperatorName
		{
			get { return _zg_sw_djczyxm;}
			set { _zg_sw_djczyxm = value;}
		}
		///<summary>		
		///备注
		///</summary>
		[DataMember]
		public string Remark
		{
			// Remark is the last serialized member in source order only. The serialized order is
			// decided by name, as noted on the class.
			get { return _bz;}
			set { _bz = value;}
		}
	}
}
