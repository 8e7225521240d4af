/*
 * Holds one report log entry as a flat, mutable record for DataContract serialization. It carries
 * identifiers and names for the operator, region, unit and period; many integer counts and decimal
 * rates in several prefixed groups; and status, grade and submission details. Each value lives in
 * a private field with an initial default and is reached only through a matching get/set property,
 * which is the only part serialized. No member computes, validates or links values to one another.
 * Whoever fills the record must keep counts, rates, totals and paired code/name fields consistent.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	/// <summary>
	/// DataContract is opt-in: only members marked DataMember are serialized, so the private fields
	/// below never appear in the payload directly. The contract name and namespace come from the
	/// class name and the CLR namespace Database, so renaming either changes the wire contract for
	/// every peer.
	/// </summary>
	[DataContract]
	public class ReportLogRecord
	{
	#region 字段
	/// <summary>
	/// These initializers run only when an instance is built with new. DataContractSerializer
	/// creates objects without running constructors or field initializers, so a member missing from
	/// incoming data comes back as null, 0, false or DateTime.MinValue rather than the defaults
	/// written here.
	/// </summary>
	private string _rzid = string.Empty;
	private string _czyid = string.Empty;
	private string _czyxm = string.Empty;
	/// <summary>
	/// DateTime is a value type and cannot be null, so an unset date holds
	/// DefaultValue.DefaultValueForNullDate after construction. Code that tests for "no date" must
	/// compare against that same value, and should also expect DateTime.MinValue on records
	/// deserialized without the member.
	/// </summary>
	private DateTime _rq = DefaultValue.DefaultValueForNullDate;
	private string _status = string.Empty;
	private string _rzbz = string.Empty;
	private string _yhid = string.Empty;
	private string _sjid = string.Empty;
	private string _bblx = string.Empty;
	private string _ywlb = string.Empty;
	private string _hklb = string.Empty;
	private string _nf = string.Empty;
	private string _yf = string.Empty;
	private string _xzdqid = string.Empty;
	private string _dqid = string.Empty;
	private string _dqmc = string.Empty;
	private string _dqfhjc = string.Empty;
	private string _dqfhmc = string.Empty;
	private string _yeyid = string.Empty;
	private string _yey_gsd_dqid = string.Empty;
	private string _yey_gsd_dqfhmc = string.Empty;
	private string _yey_mc = string.Empty;
	private string _ss = string.Empty;
	/// <summary>
	/// Counts start at DefaultValue.DefaultValueForInt. A record that was never filled in therefore
	/// cannot be told apart from one whose real count equals that value.
	/// </summary>
	private int _yjrs = DefaultValue.DefaultValueForInt;
	private int _sjrs = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// Rates are stored, not derived: changing ExpectedHeadcount or ActualHeadcount never touches
	/// this field. With 200 expected and 150 actual, the caller must compute 150 / 200 itself, in
	/// whatever scale it uses, and assign the result.
	/// </summary>
	private decimal _sjl = DefaultValue.DefaultValueForDecimal;
	/// <summary>
	/// The _tz_, _sc_ and _sgtz_ groups share one shape: a base count, a base rate, four _pj_
	/// slots, three _pj without underscore slots, and a _pj_zj total declared further down. Nothing
	/// checks that the slots add up to the total.
	/// </summary>
	private int _tz_jzs = DefaultValue.DefaultValueForInt;
	private decimal _tz_jzs_l = DefaultValue.DefaultValueForDecimal;
	private int _tz_pj_3sd = DefaultValue.DefaultValueForInt;
	private int _tz_pj_2sd = DefaultValue.DefaultValueForInt;
	private int _tz_pj_1sd = DefaultValue.DefaultValueForInt;
	private int _tz_pj_jz = DefaultValue.DefaultValueForInt;
	private int _tz_pj1sd = DefaultValue.DefaultValueForInt;
	private int _tz_pj2sd = DefaultValue.DefaultValueForInt;
	private int _tz_pj3sd = DefaultValue.DefaultValueForInt;
	private int _sc_jzs = DefaultValue.DefaultValueForInt;
	private decimal _sc_jzs_l = DefaultValue.DefaultValueForDecimal;
	private int _sc_pj_3sd = DefaultValue.DefaultValueForInt;
	private int _sc_pj_2sd = DefaultValue.DefaultValueForInt;
	private int _sc_pj_1sd = DefaultValue.DefaultValueForInt;
	private int _sc_pj_jz = DefaultValue.DefaultValueForInt;
	private int _sc_pj1sd = DefaultValue.DefaultValueForInt;
	private int _sc_pj2sd = DefaultValue.DefaultValueForInt;
	private int _sc_pj3sd = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// The _sgtz_ group mirrors _tz_ and _sc_ slot for slot, so a change to one group's layout
	/// usually has to be made in all three, along with their properties.
	/// </summary>
	private int _sgtz_jzs = DefaultValue.DefaultValueForInt;
	private int _sgtz_jzs_l = DefaultValue.DefaultValueForInt;
	private int _sgtz_pj_3sd = DefaultValue.DefaultValueForInt;
	private int _sgtz_pj_2sd = DefaultValue.DefaultValueForInt;
	private int _sgtz_pj_1sd = DefaultValue.DefaultValueForInt;
	private int _sgtz_pj_jz = DefaultValue.DefaultValueForInt;
	private int _sgtz_pj1sd = DefaultValue.DefaultValueForInt;
	private int _sgtz_pj2sd = DefaultValue.DefaultValueForInt;
	private int _sgtz_pj3sd = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// Everything from here down to _hb_yybl_hjls is an independent integer. Sub-counts are not
	/// summed into their parents: setting the _px_ qd and zd values leaves _hb_px_zhd unchanged.
	/// </summary>
	private int _jket = DefaultValue.DefaultValueForInt;
	private int _hbet = DefaultValue.DefaultValueForInt;
	private int _hbls = DefaultValue.DefaultValueForInt;
	private int _hb_glbhdq = DefaultValue.DefaultValueForInt;
	private int _hb_glbhfq = DefaultValue.DefaultValueForInt;
	private int _hb_px_qd = DefaultValue.DefaultValueForInt;
	private int _hb_px_zd = DefaultValue.DefaultValueForInt;
	private int _hb_px_zhd = DefaultValue.DefaultValueForInt;
	private int _hb_hxd_fy = DefaultValue.DefaultValueForInt;
	private int _hb_hxd_zy = DefaultValue.DefaultValueForInt;
	private int _hb_hxd_sg = DefaultValue.DefaultValueForInt;
	private int _hb_xhd_fx = DefaultValue.DefaultValueForInt;
	private int _hb_xhd_qt = DefaultValue.DefaultValueForInt;
	private int _hb_pfb = DefaultValue.DefaultValueForInt;
	private int _hb_wssqf = DefaultValue.DefaultValueForInt;
	private int _hb_yb_sy = DefaultValue.DefaultValueForInt;
	private int _hb_yb_qt = DefaultValue.DefaultValueForInt;
	private int _hb_fp_qd = DefaultValue.DefaultValueForInt;
	private int _hb_fp_zd = DefaultValue.DefaultValueForInt;
	private int _hb_fp_zhd = DefaultValue.DefaultValueForInt;
	private int _hb_xxg = DefaultValue.DefaultValueForInt;
	private int _hb_bc = DefaultValue.DefaultValueForInt;
	private int _hb_jx = DefaultValue.DefaultValueForInt;
	private int _hb_xs = DefaultValue.DefaultValueForInt;
	private int _hb_rs = DefaultValue.DefaultValueForInt;
	private int _hb_ybkyyx = DefaultValue.DefaultValueForInt;
	private int _hb_qt = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// _hb_yybl and its five suffixed variants are integers, while the similarly named _yybll near
	/// the end is a decimal rate. Neither is ever computed from the other.
	/// </summary>
	private int _hb_yybl = DefaultValue.DefaultValueForInt;
	private int _hb_yybl_dtz = DefaultValue.DefaultValueForInt;
	private int _hb_yybl_szch = DefaultValue.DefaultValueForInt;
	private int _hb_yybl_xs = DefaultValue.DefaultValueForInt;
	private int _hb_yybl_yzyybl = DefaultValue.DefaultValueForInt;
	private int _hb_yybl_hjls = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// Free-text remark for the _hb_ group. It is separate from the record-wide _bz remark further
	/// down.
	/// </summary>
	private string _hb_bz = string.Empty;
	/// <summary>
	/// The _qd_ counts are stored independently of the _hb_ counts and of _qcrs and _cxrs, with no
	/// cross-check between them.
	/// </summary>
	private int _qd_rs = DefaultValue.DefaultValueForInt;
	private int _qd_ls = DefaultValue.DefaultValueForInt;
	private int _qd_glbhyz = DefaultValue.DefaultValueForInt;
	private int _qd_qc = DefaultValue.DefaultValueForInt;
	private int _qd_bf = DefaultValue.DefaultValueForInt;
	private int _qd_bqty = DefaultValue.DefaultValueForInt;
	private int _qd_sq = DefaultValue.DefaultValueForInt;
	private int _qd_dts = DefaultValue.DefaultValueForInt;
	private int _qd_jmy = DefaultValue.DefaultValueForInt;
	private int _qd_dzz = DefaultValue.DefaultValueForInt;
	private int _qd_dep = DefaultValue.DefaultValueForInt;
	private int _qd_fh = DefaultValue.DefaultValueForInt;
	private int _qd_gwwj = DefaultValue.DefaultValueForInt;
	private int _qd_bj = DefaultValue.DefaultValueForInt;
	private int _qd_qt = DefaultValue.DefaultValueForInt;
	private int _qcrs = DefaultValue.DefaultValueForInt;
	private int _cxrs = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// These six decimal rates are plain stored values like _sjl. None is derived from the counts
	/// above, so they stay stale until a caller assigns them again.
	/// </summary>
	private decimal _hbl = DefaultValue.DefaultValueForDecimal;
	private decimal _pxl = DefaultValue.DefaultValueForDecimal;
	private decimal _qcl = DefaultValue.DefaultValueForDecimal;
	private decimal _fpl = DefaultValue.DefaultValueForDecimal;
	private decimal _gll = DefaultValue.DefaultValueForDecimal;
	private decimal _yybll = DefaultValue.DefaultValueForDecimal;
	private string _bz = string.Empty;
	/// <summary>
	/// Byte fields hold only 0 to 255. Assigning from an int needs a cast, and an unchecked cast of
	/// an int variable holding 300 stores 44.
	/// </summary>
	private byte _sjjb = DefaultValue.DefaultValueForByte;
	/// <summary>
	/// The name is kept beside its code _sjjb with no link: changing DataGrade does not update
	/// DataGradeName.
	/// </summary>
	private string _sjjbmc = string.Empty;
	/// <summary>
	/// A bool defaults to false, so a fresh record reads as not set until a caller assigns true.
	/// The operator name in _sd_czyxm is set separately.
	/// </summary>
	private bool _sd = false;
	private string _sd_czyxm = string.Empty;
	private byte _zt = DefaultValue.DefaultValueForByte;
	private string _dwid = string.Empty;
	/// <summary>
	/// _bbh is a DateTime, so comparing two values compares timestamps, not text.
	/// </summary>
	private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
	private string _jqid = string.Empty;
	/// <summary>
	/// No setter in the class updates this timestamp. It only changes when a caller assigns it.
	/// </summary>
	private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
	private bool _only_cun = false;
	/// <summary>
	/// These three totals close the _tz_, _sc_ and _sgtz_ groups even though they are declared
	/// apart from them. They are not computed from the per-slot values.
	/// </summary>
	private int _tz_pj_zj = DefaultValue.DefaultValueForInt;
	private int _sc_pj_zj = DefaultValue.DefaultValueForInt;
	private int _sgtz_pj_zj = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// No rule ties _qsrq to _zzrq, so a record can hold a start later than its end.
	/// </summary>
	private DateTime _qsrq = DefaultValue.DefaultValueForNullDate;
	private DateTime _zzrq = DefaultValue.DefaultValueForNullDate;
	private string _dl = string.Empty;
	/// <summary>
	/// The code _ja_dm and the name _ja_mc are a pair that the class never keeps in sync.
	/// </summary>
	private byte _ja_dm = DefaultValue.DefaultValueForByte;
	private string _ja_mc = string.Empty;
	/// <summary>
	/// _tjsj is not filled in when _sd becomes true. Submission time, unit name and operator name
	/// must all be set explicitly.
	/// </summary>
	private DateTime _tjsj = DefaultValue.DefaultValueForNullDate;
	private string _tjdwmc = string.Empty;
	private string _tjczyxm = string.Empty;
	#endregion

	#region 属性
	/// <summary>
	/// Every property is a bare pass-through to its field, with no validation or change
	/// notification. Assigning null to a string property replaces the string.Empty default with
	/// null. The serialized member name is the property name exactly as spelled.
	/// </summary>
	[DataMember]
	public string LogId
	{
		get{ return _rzid;}
		set{ _rzid=value;}
	}
	[DataMember]
	public string OperatorId
	{
		get{ return _czyid;}
		set{ _czyid=value;}
	}
	[DataMember]
	public string OperatorName
	{
		get{ return _czyxm;}
		set{ _czyxm=value;}
	}
	[DataMember]
	public DateTime LogDate
	{
		get{ return _rq;}
		set{ _rq=value;}
	}
	/// <summary>
	/// This property is serialized under the exact lowercase name status. Renaming it to match its
	/// neighbours would break peers that match member names.
	/// </summary>
	[DataMember]
	public string status
	{
		get{ return _status;}
		set{ _status=value;}
	}
	[DataMember]
	public string LogRemark
	{
		get{ return _rzbz;}
		set{ _rzbz=value;}
	}
	[DataMember]
	public string UserId
	{
		get{ return _yhid;}
		set{ _yhid=value;}
	}
	[DataMember]
	public string DataId
	{
		get{ return _sjid;}
		set{ _sjid=value;}
	}
	[DataMember]
	public string ReportType
	{
		get{ return _bblx;}
		set{ _bblx=value;}
	}
	[DataMember]
	public string BusinessCategory
	{
		get{ return _ywlb;}
		set{ _ywlb=value;}
	}
	[DataMember]
	public string RegistrationCategory
	{
		get{ return _hklb;}
		set{ _hklb=value;}
	}
	/// <summary>
	/// Year and Month are strings, so nothing limits their range or format. Ordinal comparison also
	/// puts "10" before "9", so sort numerically only after parsing.
	/// </summary>
	[DataMember]
	public string Year
	{
		get{ return _nf;}
		set{ _nf=value;}
	}
	[DataMember]
	public string Month
	{
		get{ return _yf;}
		set{ _yf=value;}
	}
	[DataMember]
	public string AdminRegionId
	{
		get{ return _xzdqid;}
		set{ _xzdqid=value;}
	}
	[DataMember]
	public string RegionId
	{
		get{ return _dqid;}
		set{ _dqid=value;}
	}
	[DataMember]
	public string RegionName
	{
		get{ return _dqmc;}
		set{ _dqmc=value;}
	}
	[DataMember]
	public string RegionShortName
	{
		get{ return _dqfhjc;}
		set{ _dqfhjc=value;}
	}
	[DataMember]
	public string RegionFullName
	{
		get{ return _dqfhmc;}
		set{ _dqfhmc=value;}
	}
	[DataMember]
	public string IndustryId
	{
		get{ return _yeyid;}
		set{ _yeyid=value;}
	}
	[DataMember]
	public string IndustryRegionId
	{
		get{ return _yey_gsd_dqid;}
		set{ _yey_gsd_dqid=value;}
	}
	[DataMember]
	public string IndustryRegionFullName
	{
		get{ return _yey_gsd_dqfhmc;}
		set{ _yey_gsd_dqfhmc=value;}
	}
	[DataMember]
	public string IndustryName
	{
		get{ return _yey_mc;}
		set{ _yey_mc=value;}
	}
	[DataMember]
	public string FacilityName
	{
		get{ return _ss;}
		set{ _ss=value;}
	}
	[DataMember]
	public int ExpectedHeadcount
	{
		get{ return _yjrs;}
		set{ _yjrs=value;}
	}
	[DataMember]
	public int ActualHeadcount
	{
		get{ return _sjrs;}
		set{ _sjrs=value;}
	}
	/// <summary>
	/// The getter returns whatever was last assigned. It does not divide ActualHeadcount by
	/// ExpectedHeadcount.
	/// </summary>
	[DataMember]
	public decimal ActualRate
	{
		get{ return _sjl;}
		set{ _sjl=value;}
	}
	[DataMember]
	public int AdjustedBaseCount
	{
		get{ return _tz_jzs;}
		set{ _tz_jzs=value;}
	}
	[DataMember]
	public decimal AdjustedBaseRate
	{
		get{ return _tz_jzs_l;}
		set{ _tz_jzs_l=value;}
	}
	[DataMember]
	public int AdjustedAverageTier3
	{
		get{ return _tz_pj_3sd;}
		set{ _tz_pj_3sd=value;}
	}
	[DataMember]
	public int AdjustedAverageTier2
	{
		get{ return _tz_pj_2sd;}
		set{ _tz_pj_2sd=value;}
	}
	[DataMember]
	public int AdjustedAverageTier1
	{
		get{ return _tz_pj_1sd;}
		set{ _tz_pj_1sd=value;}
	}
	[DataMember]
	public int AdjustedAverageBase
	{
		get{ return _tz_pj_jz;}
		set{ _tz_pj_jz=value;}
	}
	[DataMember]
	public int AdjustedSubAverageTier1
	{
		get{ return _tz_pj1sd;}
		set{ _tz_pj1sd=value;}
	}
	[DataMember]
	public int AdjustedSubAverageTier2
	{
		get{ return _tz_pj2sd;}
		set{ _tz_pj2sd=value;}
	}
	[DataMember]
	public int AdjustedSubAverageTier3
	{
		get{ return _tz_pj3sd;}
		set{ _tz_pj3sd=value;}
	}
	[DataMember]
	public int ScoredBaseCount
	{
		get{ return _sc_jzs;}
		set{ _sc_jzs=value;}
	}
	[DataMember]
	public decimal ScoredBaseRate
	{
		get{ return _sc_jzs_l;}
		set{ _sc_jzs_l=value;}
	}
	[DataMember]
	public int ScoredAverageTier3
	{
		get{ return _sc_pj_3sd;}
		set{ _sc_pj_3sd=value;}
	}
	[DataMember]
	public int ScoredAverageTier2
	{
		get{ return _sc_pj_2sd;}
		set{ _sc_pj_2sd=value;}
	}
	[DataMember]
	public int ScoredAverageTier1
	{
		get{ return _sc_pj_1sd;}
		set{ _sc_pj_1sd=value;}
	}
	[DataMember]
	public int ScoredAverageBase
	{
		get{ return _sc_pj_jz;}
		set{ _sc_pj_jz=value;}
	}
	[DataMember]
	public int ScoredSubAverageTier1
	{
		get{ return _sc_pj1sd;}
		set{ _sc_pj1sd=value;}
	}
	[DataMember]
	public int ScoredSubAverageTier2
	{
		get{ return _sc_pj2sd;}
		set{ _sc_pj2sd=value;}
	}
	[DataMember]
	public int ScoredSubAverageTier3
	{
		get{ return _sc_pj3sd;}
		set{ _sc_pj3sd=value;}
	}
	[DataMember]
	public int SpecialBaseCount
	{
		get{ return _sgtz_jzs;}
		set{ _sgtz_jzs=value;}
	}
	/// <summary>
	/// Together with the other _sgtz_ properties this exposes the third group one-to-one. Each
	/// property maps to exactly one field.
	/// </summary>
	[DataMember]
	public int SpecialBaseLevel
	{
		get{ return _sgtz_jzs_l;}
		set{ _sgtz_jzs_l=value;}
	}
	[DataMember]
	public int SpecialAverageTier3
	{
		get{ return _sgtz_pj_3sd;}
		set{ _sgtz_pj_3sd=value;}
	}
	[DataMember]
	public int SpecialAverageTier2
	{
		get{ return _sgtz_pj_2sd;}
		set{ _sgtz_pj_2sd=value;}
	}
	[DataMember]
	public int SpecialAverageTier1
	{
		get{ return _sgtz_pj_1sd;}
		set{ _sgtz_pj_1sd=value;}
	}
	[DataMember]
	public int SpecialAverageBase
	{
		get{ return _sgtz_pj_jz;}
		set{ _sgtz_pj_jz=value;}
	}
	[DataMember]
	public int SpecialSubAverageTier1
	{
		get{ return _sgtz_pj1sd;}
		set{ _sgtz_pj1sd=value;}
	}
	[DataMember]
	public int SpecialSubAverageTier2
	{
		get{ return _sgtz_pj2sd;}
		set{ _sgtz_pj2sd=value;}
	}
	[DataMember]
	public int SpecialSubAverageTier3
	{
		get{ return _sgtz_pj3sd;}
		set{ _sgtz_pj3sd=value;}
	}
	[DataMember]
	public int EnrollmentQuota
	{
		get{ return _jket;}
		set{ _jket=value;}
	}
	[DataMember]
	public int HbEnrollment
	{
		get{ return _hbet;}
		set{ _hbet=value;}
	}
	[DataMember]
	public int HbLeavers
	{
		get{ return _hbls;}
		set{ _hbls=value;}
	}
	[DataMember]
	public int HbRelatedDistrictCount
	{
		get{ return _hb_glbhdq;}
		set{ _hb_glbhdq=value;}
	}
	[DataMember]
	public int HbRelatedCityCount
	{
		get{ return _hb_glbhfq;}
		set{ _hb_glbhfq=value;}
	}
	[DataMember]
	public int HbRankingFirst
	{
		get{ return _hb_px_qd;}
		set{ _hb_px_qd=value;}
	}
	[DataMember]
	public int HbRankingMiddle
	{
		get{ return _hb_px_zd;}
		set{ _hb_px_zd=value;}
	}
	[DataMember]
	public int HbRankingCombined
	{
		get{ return _hb_px_zhd;}
		set{ _hb_px_zhd=value;}
	}
	[DataMember]
	public int HbCoreFeeCount
	{
		get{ return _hb_hxd_fy;}
		set{ _hb_hxd_fy=value;}
	}
	[DataMember]
	public int HbCoreMajorCount
	{
		get{ return _hb_hxd_zy;}
		set{ _hb_hxd_zy=value;}
	}
	[DataMember]
	public int HbCoreSupportCount
	{
		get{ return _hb_hxd_sg;}
		set{ _hb_hxd_sg=value;}
	}
	[DataMember]
	public int HbSecondaryFeeCount
	{
		get{ return _hb_xhd_fx;}
		set{ _hb_xhd_fx=value;}
	}
	[DataMember]
	public int HbSecondaryOtherCount
	{
		get{ return _hb_xhd_qt;}
		set{ _hb_xhd_qt=value;}
	}
	[DataMember]
	public int HbPreferentialAmount
	{
		get{ return _hb_pfb;}
		set{ _hb_pfb=value;}
	}
	[DataMember]
	public int HbUnpaidCount
	{
		get{ return _hb_wssqf;}
		set{ _hb_wssqf=value;}
	}
	[DataMember]
	public int HbInsuranceEmployed
	{
		get{ return _hb_yb_sy;}
		set{ _hb_yb_sy=value;}
	}
	[DataMember]
	public int HbInsuranceOther
	{
		get{ return _hb_yb_qt;}
		set{ _hb_yb_qt=value;}
	}
	[DataMember]
	public int HbAllocationFirst
	{
		get{ return _hb_fp_qd;}
		set{ _hb_fp_qd=value;}
	}
	[DataMember]
	public int HbAllocationMiddle
	{
		get{ return _hb_fp_zd;}
		set{ _hb_fp_zd=value;}
	}
	[DataMember]
	public int HbAllocationCombined
	{
		get{ return _hb_fp_zhd;}
		set{ _hb_fp_zhd=value;}
	}
	[DataMember]
	public int HbSupplementary
	{
		get{ return _hb_xxg;}
		set{ _hb_xxg=value;}
	}
	[DataMember]
	public int HbSupplement
	{
		get{ return _hb_bc;}
		set{ _hb_bc=value;}
	}
	[DataMember]
	public int HbEncouragement
	{
		get{ return _hb_jx;}
		set{ _hb_jx=value;}
	}
	[DataMember]
	public int HbStudentCount
	{
		get{ return _hb_xs;}
		set{ _hb_xs=value;}
	}
	[DataMember]
	public int HbPersonCount
	{
		get{ return _hb_rs;}
		set{ _hb_rs=value;}
	}
	[DataMember]
	public int HbMedicalInsuranceCount
	{
		get{ return _hb_ybkyyx;}
		set{ _hb_ybkyyx=value;}
	}
	[DataMember]
	public int HbOtherCount
	{
		get{ return _hb_qt;}
		set{ _hb_qt=value;}
	}
	/// <summary>
	/// HbOperatingRate and its five variants are integer slots. The decimal OperatingRate property
	/// further down is a separate member.
	/// </summary>
	[DataMember]
	public int HbOperatingRate
	{
		get{ return _hb_yybl;}
		set{ _hb_yybl=value;}
	}
	[DataMember]
	public int HbOperatingRateUnit
	{
		get{ return _hb_yybl_dtz;}
		set{ _hb_yybl_dtz=value;}
	}
	[DataMember]
	public int HbOperatingRateSupport
	{
		get{ return _hb_yybl_szch;}
		set{ _hb_yybl_szch=value;}
	}
	[DataMember]
	public int HbOperatingRateRatio
	{
		get{ return _hb_yybl_xs;}
		set{ _hb_yybl_xs=value;}
	}
	[DataMember]
	public int HbOperatingRateOpen
	{
		get{ return _hb_yybl_yzyybl;}
		set{ _hb_yybl_yzyybl=value;}
	}
	[DataMember]
	public int HbOperatingRateHistory
	{
		get{ return _hb_yybl_hjls;}
		set{ _hb_yybl_hjls=value;}
	}
	[DataMember]
	public string HbRemark
	{
		get{ return _hb_bz;}
		set{ _hb_bz=value;}
	}
	[DataMember]
	public int QdPersonCount
	{
		get{ return _qd_rs;}
		set{ _qd_rs=value;}
	}
	[DataMember]
	public int QdHistoricalCount
	{
		get{ return _qd_ls;}
		set{ _qd_ls=value;}
	}
	[DataMember]
	public int QdRelatedCount
	{
		get{ return _qd_glbhyz;}
		set{ _qd_glbhyz=value;}
	}
	[DataMember]
	public int QdCount
	{
		get{ return _qd_qc;}
		set{ _qd_qc=value;}
	}
	[DataMember]
	public int QdSupplement
	{
		get{ return _qd_bf;}
		set{ _qd_bf=value;}
	}
	[DataMember]
	public int QdCurrentCount
	{
		get{ return _qd_bqty;}
		set{ _qd_bqty=value;}
	}
	[DataMember]
	public int QdApplicationCount
	{
		get{ return _qd_sq;}
		set{ _qd_sq=value;}
	}
	[DataMember]
	public int QdDelayCount
	{
		get{ return _qd_dts;}
		set{ _qd_dts=value;}
	}
	[DataMember]
	public int QdExemptCount
	{
		get{ return _qd_jmy;}
		set{ _qd_jmy=value;}
	}
	[DataMember]
	public int QdDocumentCount
	{
		get{ return _qd_dzz;}
		set{ _qd_dzz=value;}
	}
	[DataMember]
	public int QdDepartmentCount
	{
		get{ return _qd_dep;}
		set{ _qd_dep=value;}
	}
	[DataMember]
	public int QdReturnCount
	{
		get{ return _qd_fh;}
		set{ _qd_fh=value;}
	}
	[DataMember]
	public int QdSurveyCount
	{
		get{ return _qd_gwwj;}
		set{ _qd_gwwj=value;}
	}
	[DataMember]
	public int QdReserveCount
	{
		get{ return _qd_bj;}
		set{ _qd_bj=value;}
	}
	[DataMember]
	public int QdOtherCount
	{
		get{ return _qd_qt;}
		set{ _qd_qt=value;}
	}
	[DataMember]
	public int QualifiedHeadcount
	{
		get{ return _qcrs;}
		set{ _qcrs=value;}
	}
	[DataMember]
	public int RetestHeadcount
	{
		get{ return _cxrs;}
		set{ _cxrs=value;}
	}
	/// <summary>
	/// These decimal rate properties expose the stored rate fields unchanged and trigger no
	/// recalculation.
	/// </summary>
	[DataMember]
	public decimal HbRate
	{
		get{ return _hbl;}
		set{ _hbl=value;}
	}
	[DataMember]
	public decimal RankingRate
	{
		get{ return _pxl;}
		set{ _pxl=value;}
	}
	[DataMember]
	public decimal QualifiedRate
	{
		get{ return _qcl;}
		set{ _qcl=value;}
	}
	[DataMember]
	public decimal AllocationRate
	{
		get{ return _fpl;}
		set{ _fpl=value;}
	}
	[DataMember]
	public decimal ManagementRate
	{
		get{ return _gll;}
		set{ _gll=value;}
	}
	[DataMember]
	public decimal OperatingRate
	{
		get{ return _yybll;}
		set{ _yybll=value;}
	}
	[DataMember]
	public string Remark
	{
		get{ return _bz;}
		set{ _bz=value;}
	}
	/// <summary>
	/// DataGrade and DataGradeName, like StatusCode and DecisionCode with DecisionName, are
	/// assigned independently. Serializing a record with a mismatched pair keeps both values as
	/// they are.
	/// </summary>
	[DataMember]
	public byte DataGrade
	{
		get{ return _sjjb;}
		set{ _sjjb=value;}
	}
	[DataMember]
	public string DataGradeName
	{
		get{ return _sjjbmc;}
		set{ _sjjbmc=value;}
	}
	/// <summary>
	/// Setting IsSubmitted does not fill SubmittedByName, SubmitTime, SubmitUnitName or
	/// SubmitOperatorName. Those are separate members.
	/// </summary>
	[DataMember]
	public bool IsSubmitted
	{
		get{ return _sd;}
		set{ _sd=value;}
	}
	[DataMember]
	public string SubmittedByName
	{
		get{ return _sd_czyxm;}
		set{ _sd_czyxm=value;}
	}
	[DataMember]
	public byte StatusCode
	{
		get{ return _zt;}
		set{ _zt=value;}
	}
	[DataMember]
	public string UnitId
	{
		get{ return _dwid;}
		set{ _dwid=value;}
	}
	/// <summary>
	/// ReportVersion carries a DateTime, and an unset one holds the same null-date default as the
	/// other dates.
	/// </summary>
	[DataMember]
	public DateTime ReportVersion
	{
		get{ return _bbh;}
		set{ _bbh=value;}
	}
	[DataMember]
	public string PeriodId
	{
		get{ return _jqid;}
		set{ _jqid=value;}
	}
	/// <summary>
	/// Like status, this keeps a lowercase, underscored serialized name. Peers depend on that
	/// spelling, and the setter is the only thing that changes the value.
	/// </summary>
	[DataMember]
	public DateTime last_modified
	{
		get{ return _last_modified;}
		set{ _last_modified=value;}
	}
	/// <summary>
	/// Exposes _only_cun unchanged. It defaults to false on construction and to false as well when
	/// missing from deserialized data.
	/// </summary>
	[DataMember]
	public bool only_cun
	{
		get{ return _only_cun;}
		set{ _only_cun=value;}
	}
	[DataMember]
	public int AdjustedAverageTotal
	{
		get{ return _tz_pj_zj;}
		set{ _tz_pj_zj=value;}
	}
	[DataMember]
	public int ScoredAverageTotal
	{
		get{ return _sc_pj_zj;}
		set{ _sc_pj_zj=value;}
	}
	[DataMember]
	public int SpecialAverageTotal
	{
		get{ return _sgtz_pj_zj;}
		set{ _sgtz_pj_zj=value;}
	}
	/// <summary>
	/// StartDate and EndDate are not checked against each other or against LogDate.
	/// </summary>
	[DataMember]
	public DateTime StartDate
	{
		get{ return _qsrq;}
		set{ _qsrq=value;}
	}
	[DataMember]
	public DateTime EndDate
	{
		get{ return _zzrq;}
		set{ _zzrq=value;}
	}
	[DataMember]
	public string Level
	{
		get{ return _dl;}
		set{ _dl=value;}
	}
	[DataMember]
	public byte DecisionCode
	{
		get{ return _ja_dm;}
		set{ _ja_dm=value;}
	}
	[DataMember]
	public string DecisionName
	{
		get{ return _ja_mc;}
		set{ _ja_mc=value;}
	}
	[DataMember]
	public DateTime SubmitTime
	{
		get{ return _tjsj;}
		set{ _tjsj=value;}
	}
	[DataMember]
	public string SubmitUnitName
	{
		get{ return _tjdwmc;}
		set{ _tjdwmc=value;}
	}
	/// <summary>
	/// SubmitOperatorName is separate from OperatorName and SubmittedByName, and the class never
	/// copies one into another.
	/// </summary>
	[DataMember]
	public string SubmitOperatorName
	{
		get{ return _tjczyxm;}
		set{ _tjczyxm=value;}
	}
	#endregion
	}
}
