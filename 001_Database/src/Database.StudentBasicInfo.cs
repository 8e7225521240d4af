/*
 * Carries one record's values as a serializable data contract: every private field starts at an
 * empty string, false, or a DefaultValue constant, and every public property is a plain get/set
 * pass-through to exactly one of those fields. The properties carry [DataMember], so the
 * serializer reads and writes the record through them and not through the fields. No member
 * validates, converts or links values, so setting one property never changes another, and no call
 * order is needed. An instance is either built with new and filled by setters, or produced by
 * deserialization, which skips the constructor and the field initializers.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContract is opt-in, so only the [DataMember] properties below go on the wire; the fields
    /// are unmarked and travel only through their properties. Each wire name defaults to the
    /// property name, so renaming a property such as EntityId changes the contract and breaks any
    /// peer that still uses the old name. With no Order given, members are written in alphabetical
    /// order by name.
    /// </summary>
    [DataContract]
	public class StudentBasicInfo
	{
		#region Class Attributes
		/// <summary>
		/// These initializers define the "not yet set" state for an object made with new: strings
		/// are empty rather than null, so code reading a fresh instance can call string methods
		/// without a null check. That holds only until a setter stores null or the object comes
		/// from deserialization.
		/// </summary>
		private string _etid = string.Empty;
		private string _yhid = string.Empty;
		private string _jsddfl = string.Empty;
		private string _csd_lb = string.Empty;
		private string _csd_dqid = string.Empty;
		private string _csd_dqfhmc = string.Empty;
		private string _csd_mx = string.Empty;
		private string _csjkzk = string.Empty;
		/// <summary>
		/// Decimal, byte, int and date fields start from DefaultValue constants rather than the
		/// language defaults, so any "was this entered" test must compare against the same constant
		/// and not against 0 or default(T).
		/// </summary>
		private decimal _xse_tw = DefaultValue.DefaultValueForDecimal;
		private decimal _xse_xw = DefaultValue.DefaultValueForDecimal;
		private string _xse_knsj = string.Empty;
		/// <summary>
		/// This field and _xseqj further down are separate storage behind OnLeaveAlt and OnLeave;
		/// the same applies to the other fields ending in 1. Writing one of a pair never updates
		/// the other.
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
		private string _mq_hkdz_arrdqid = string.Empty;
		private string _mq_hkdz_dqfhmc = string.Empty;
		private decimal _mq_sg = DefaultValue.DefaultValueForDecimal;
		private string _fq_whcd = string.Empty;
		private string _fq_gj = string.Empty;
		private string _fq_mz = string.Empty;
		private string _fq_jb = string.Empty;
		private string _fq_zy = string.Empty;
		private string _fq_dw = string.Empty;
		private string _fq_hkdz_dqid = string.Empty;
		private string _fq_hkdz_arrdqid = string.Empty;
		private string _fq_hkdz_dqfhmc = string.Empty;
		private decimal _fq_sg = DefaultValue.DefaultValueForDecimal;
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
		/// A DateTime cannot be null, so an absent date is stored as
		/// DefaultValue.DefaultValueForNullDate; callers should test for that sentinel before
		/// treating the value as a real date.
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
		/// Times here are kept as separate byte fields, each with its own default, and nothing
		/// combines them with a DateTime field.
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
		private string _zyba = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion
	
		/// <summary>
		/// The constructor is empty, so with new all starting values come from the field
		/// initializers. DataContractSerializer does not call constructors or run initializers, so
		/// a member missing from the incoming payload gets the CLR default instead: a payload
		/// without Remarks yields null, not an empty string, and a missing date yields
		/// DateTime.MinValue, not the null-date constant.
		/// </summary>
		public StudentBasicInfo()
		{
		}

		/// <summary>
		/// Setters store exactly what they are given; EntityId = null leaves the field null even
		/// though it started as an empty string.
		/// </summary>
		[DataMember] public string EntityId
		{
			get { return _etid; }
			set { _etid = value; }
		}
		[DataMember] public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		[DataMember] public string ResidenceCategory
		{
			get { return _jsddfl; }
			set { _jsddfl = value; }
		}
		[DataMember] public string BirthplaceType
		{
			get { return _csd_lb; }
			set { _csd_lb = value; }
		}
		[DataMember] public string BirthplaceRegionId
		{
			get { return _csd_dqid; }
			set { _csd_dqid = value; }
		}
		[DataMember] public string BirthplaceRegionName
		{
			get { return _csd_dqfhmc; }
			set { _csd_dqfhmc = value; }
		}
		[DataMember] public string BirthplaceDetail
		{
			get { return _csd_mx; }
			set { _csd_mx = value; }
		}
		[DataMember] public string HealthCondition
		{
			get { return _csjkzk; }
			set { _csjkzk = value; }
		}
		/// <summary>
		/// Any decimal is accepted, including negatives; an unset value reads back as
		/// DefaultValue.DefaultValueForDecimal.
		/// </summary>
		[DataMember] public decimal BodyWeight
		{
			get { return _xse_tw; }
			set { _xse_tw = value; }
		}
		[DataMember] public decimal BodyHeight
		{
			get { return _xse_xw; }
			set { _xse_xw = value; }
		}
		/// <summary>
		/// Stored as free text, not as a DateTime, so no parsing or format check happens here; any
		/// string round-trips unchanged.
		/// </summary>
		[DataMember] public string StartTime
		{
			get { return _xse_knsj; }
			set { _xse_knsj = value; }
		}
		/// <summary>
		/// OnLeaveAlt, LeaveMethodAlt and LeaveOtherAlt form a second group alongside OnLeave,
		/// LeaveMethod and LeaveOther; the two groups are serialized under different names and
		/// nothing here keeps them consistent.
		/// </summary>
		[DataMember] public bool OnLeaveAlt
		{
			get { return _xseqj1; }
			set { _xseqj1 = value; }
		}
		[DataMember] public string LeaveMethodAlt
		{
			get { return _xseqj_ff1; }
			set { _xseqj_ff1 = value; }
		}
		[DataMember] public string LeaveOtherAlt
		{
			get { return _xseqj_qt1; }
			set { _xseqj_qt1 = value; }
		}
		[DataMember] public string CatchmentArea
		{
			get { return _csqx; }
			set { _csqx = value; }
		}
		[DataMember] public string CancelTherapyNoteAlt
		{
			get { return _qxe_zlxyc1; }
			set { _qxe_zlxyc1 = value; }
		}
		[DataMember] public string CancelBasisAlt
		{
			get { return _qxe_zdyj1; }
			set { _qxe_zdyj1 = value; }
		}
		[DataMember] public string CancelDateAlt
		{
			get { return _qxe_qzsj1; }
			set { _qxe_qzsj1 = value; }
		}
		[DataMember] public string StudentComplicationDetail
		{
			get { return _xsebfz_mx; }
			set { _xsebfz_mx = value; }
		}
		[DataMember] public string MotherEducationLevel
		{
			get { return _mq_whcd; }
			set { _mq_whcd = value; }
		}
		[DataMember] public string MotherNationality
		{
			get { return _mq_gj; }
			set { _mq_gj = value; }
		}
		[DataMember] public string MotherEthnicity
		{
			get { return _mq_mz; }
			set { _mq_mz = value; }
		}
		[DataMember] public string MotherCategory
		{
			get { return _mq_jb; }
			set { _mq_jb = value; }
		}
		[DataMember] public string MotherOccupation
		{
			get { return _mq_zy; }
			set { _mq_zy = value; }
		}
		[DataMember] public string MotherEmployer
		{
			get { return _mq_dw; }
			set { _mq_dw = value; }
		}
		/// <summary>
		/// The mother's registry data is held in three separate fields, two IDs and a name, with no
		/// lookup or sync between them; changing MotherRegistryRegionId leaves
		/// MotherRegistryRegionName as it was.
		/// </summary>
		[DataMember] public string MotherRegistryRegionId
		{
			get { return _mq_hkdz_dqid; }
			set { _mq_hkdz_dqid = value; }
		}
		[DataMember] public string MotherRegistryAddressRegionId
		{
			get { return _mq_hkdz_arrdqid; }
			set { _mq_hkdz_arrdqid = value; }
		}
		[DataMember] public string MotherRegistryRegionName
		{
			get { return _mq_hkdz_dqfhmc; }
			set { _mq_hkdz_dqfhmc = value; }
		}
		[DataMember] public decimal MotherHeight
		{
			get { return _mq_sg; }
			set { _mq_sg = value; }
		}
		[DataMember] public string FatherEducationLevel
		{
			get { return _fq_whcd; }
			set { _fq_whcd = value; }
		}
		[DataMember] public string FatherNationality
		{
			get { return _fq_gj; }
			set { _fq_gj = value; }
		}
		[DataMember] public string FatherEthnicity
		{
			get { return _fq_mz; }
			set { _fq_mz = value; }
		}
		[DataMember] public string FatherCategory
		{
			get { return _fq_jb; }
			set { _fq_jb = value; }
		}
		[DataMember] public string FatherOccupation
		{
			get { return _fq_zy; }
			set { _fq_zy = value; }
		}
		[DataMember] public string FatherEmployer
		{
			get { return _fq_dw; }
			set { _fq_dw = value; }
		}
		/// <summary>
		/// Mirrors the mother's registry properties with independent fields, so the same rule
		/// holds: each ID and the name must be set separately.
		/// </summary>
		[DataMember] public string FatherRegistryRegionId
		{
			get { return _fq_hkdz_dqid; }
			set { _fq_hkdz_dqid = value; }
		}
		[DataMember] public string FatherRegistryAddressRegionId
		{
			get { return _fq_hkdz_arrdqid; }
			set { _fq_hkdz_arrdqid = value; }
		}
		[DataMember] public string FatherRegistryRegionName
		{
			get { return _fq_hkdz_dqfhmc; }
			set { _fq_hkdz_dqfhmc = value; }
		}
		[DataMember] public decimal FatherHeight
		{
			get { return _fq_sg; }
			set { _fq_sg = value; }
		}
		[DataMember] public bool OnLeave
		{
			get { return _xseqj; }
			set { _xseqj = value; }
		}
		[DataMember] public string LeaveMethod
		{
			get { return _xseqj_ff; }
			set { _xseqj_ff = value; }
		}
		[DataMember] public string LeaveOther
		{
			get { return _xseqj_qt; }
			set { _xseqj_qt = value; }
		}
		[DataMember] public string CancelTherapyNote
		{
			get { return _qxe_zlxyc; }
			set { _qxe_zlxyc = value; }
		}
		[DataMember] public string CancelBasis
		{
			get { return _qxe_zdyj; }
			set { _qxe_zdyj = value; }
		}
		[DataMember] public string CancelDate
		{
			get { return _qxe_qzsj; }
			set { _qxe_qzsj = value; }
		}
		[DataMember] public string DeathCause
		{
			get { return _zg_swyy; }
			set { _zg_swyy = value; }
		}
		/// <summary>
		/// DeathTime is a string while DeathDate below is a DateTime; they are separate fields and
		/// nothing derives one from the other.
		/// </summary>
		[DataMember] public string DeathTime
		{
			get { return _zg_swsj; }
			set { _zg_swsj = value; }
		}
		[DataMember] public string DeathPlace
		{
			get { return _zg_swdd; }
			set { _zg_swdd = value; }
		}
		[DataMember] public string DeathPlaceCategory
		{
			get { return _zg_swddfl; }
			set { _zg_swddfl = value; }
		}
		[DataMember] public DateTime DeathDate
		{
			get { return _zg_swrq; }
			set { _zg_swrq = value; }
		}
		/// <summary>
		/// The property name is the raw identifier, so the wire name is xsesw_7t exactly; the same
		/// is true of the other lowercase members below.
		/// </summary>
		[DataMember] public bool xsesw_7t
		{
			get { return _xsesw_7t; }
			set { _xsesw_7t = value; }
		}
		[DataMember] public string StudentDeathReasonCategory
		{
			get { return _xsesw_yyfl; }
			set { _xsesw_yyfl = value; }
		}
		[DataMember] public string xsesw_swddfl
		{
			get { return _xsesw_swddfl; }
			set { _xsesw_swddfl = value; }
		}
		[DataMember] public string xsesw_swdd
		{
			get { return _xsesw_swdd; }
			set { _xsesw_swdd = value; }
		}
		[DataMember] public string StudentDeathBasis
		{
			get { return _xsesw_zdyj; }
			set { _xsesw_zdyj = value; }
		}
		[DataMember] public bool xsesw
		{
			get { return _xsesw; }
			set { _xsesw = value; }
		}
		[DataMember] public string xsesw_yy
		{
			get { return _xsesw_yy; }
			set { _xsesw_yy = value; }
		}
		/// <summary>
		/// This DateTime and the two bytes that follow are stored separately; setting one leaves
		/// the others unchanged.
		/// </summary>
		[DataMember] public DateTime xsesw_swsj
		{
			get { return _xsesw_swsj; }
			set { _xsesw_swsj = value; }
		}
		[DataMember] public byte xsesw_sj_s
		{
			get { return _xsesw_sj_s; }
			set { _xsesw_sj_s = value; }
		}
		[DataMember] public byte xsesw_sj_f
		{
			get { return _xsesw_sj_f; }
			set { _xsesw_sj_f = value; }
		}
		[DataMember] public string StudentDeathSecondaryPlaceCategory
		{
			get { return _xsesw_swqjzddfl; }
			set { _xsesw_swqjzddfl = value; }
		}
		/// <summary>
		/// Each vaccination group keeps its date, a decimal and a text reason in independent
		/// fields; setting a reason does not clear the date or the decimal.
		/// </summary>
		[DataMember] public DateTime PreventiveVaccinationTime
		{
			get { return _ygjz_jzsj; }
			set { _ygjz_jzsj = value; }
		}
		[DataMember] public decimal PreventiveVaccinationRecord
		{
			get { return _ygjz_jzjl; }
			set { _ygjz_jzjl = value; }
		}
		[DataMember] public string PreventiveVaccinationNotReason
		{
			get { return _ygjz_wjzyy; }
			set { _ygjz_wjzyy = value; }
		}
		[DataMember] public DateTime BcgVaccinationTime
		{
			get { return _kjm_jzsj; }
			set { _kjm_jzsj = value; }
		}
		[DataMember] public string BcgNotVaccinatedReason
		{
			get { return _kjm_wjzyy; }
			set { _kjm_wjzyy = value; }
		}
		[DataMember] public decimal BcgVaccinationRecord
		{
			get { return _kjm_jzjl; }
			set { _kjm_jzjl = value; }
		}
		/// <summary>
		/// A byte holds 0 to 255 and the setter does no range check, so assigning 75 to
		/// SessionStartMinute stores 75. Code that builds a clock time from these values must
		/// validate them itself.
		/// </summary>
		[DataMember] public byte SessionStartHour
		{
			get { return _zxy_kssj_s; }
			set { _zxy_kssj_s = value; }
		}
		[DataMember] public byte SessionStartMinute
		{
			get { return _zxy_kssj_f; }
			set { _zxy_kssj_f = value; }
		}
		[DataMember] public byte SessionEndHour
		{
			get { return _zxy_jssj_s; }
			set { _zxy_jssj_s = value; }
		}
		[DataMember] public byte SessionEndMinute
		{
			get { return _zxy_jssj_f; }
			set { _zxy_jssj_f = value; }
		}
		/// <summary>
		/// Same pattern as the session times: two bytes set independently, with no combined time
		/// value kept here.
		/// </summary>
		[DataMember] public byte SurveyHour
		{
			get { return _xzbr_s; }
			set { _xzbr_s = value; }
		}
		[DataMember] public byte SurveyMinute
		{
			get { return _xzbr_f; }
			set { _xzbr_f = value; }
		}
		[DataMember] public string SurveyLog
		{
			get { return _xzbr_rz; }
			set { _xzbr_rz = value; }
		}
		[DataMember] public string yq_rsfy
		{
			get { return _yq_rsfy; }
			set { _yq_rsfy = value; }
		}
		[DataMember] public string VaccineReason
		{
			get { return _yq_yy; }
			set { _yq_yy = value; }
		}
		[DataMember] public string VaccineClinicName
		{
			get { return _yq_lcs; }
			set { _yq_lcs = value; }
		}
		/// <summary>
		/// Although named as a count, this value is a string, so it is neither parsed nor checked
		/// as numeric; contrast VaccineDays and VaccineAge, which are int.
		/// </summary>
		[DataMember] public string VaccineDoseCount
		{
			get { return _yq_jzycs; }
			set { _yq_jzycs = value; }
		}
		[DataMember] public string VaccineSchedule
		{
			get { return _yq_jqjh; }
			set { _yq_jqjh = value; }
		}
		[DataMember] public string VaccineSystemicReaction
		{
			get { return _yq_xtxjb; }
			set { _yq_xtxjb = value; }
		}
		/// <summary>
		/// Unset values read back as DefaultValue.DefaultValueForInt rather than 0, so compare
		/// against that constant when testing whether a value was entered.
		/// </summary>
		[DataMember] public int VaccineDays
		{
			get { return _yq_ts; }
			set { _yq_ts = value; }
		}
		[DataMember] public int VaccineAge
		{
			get { return _yq_nl; }
			set { _yq_nl = value; }
		}
		[DataMember] public string VaccineBrand
		{
			get { return _yq_hb; }
			set { _yq_hb = value; }
		}
		[DataMember] public string VaccineStaffPosition
		{
			get { return _yq_gwys; }
			set { _yq_gwys = value; }
		}
		[DataMember] public string TransferRecord
		{
			get { return _tlsc; }
			set { _tlsc = value; }
		}
		/// <summary>
		/// The history flags are independent booleans with no mutual exclusion, so
		/// MedicalHistoryNone and MedicalHistoryActive can both be true at once; any rule between
		/// them must be applied by the caller.
		/// </summary>
		[DataMember] public bool MedicalHistoryNone
		{
			get { return _jbsc_wjx; }
			set { _jbsc_wjx = value; }
		}
		[DataMember] public bool MedicalHistoryActive
		{
			get { return _jbsc_yx; }
			set { _jbsc_yx = value; }
		}
		[DataMember] public bool MedicalHistoryDiagnosed
		{
			get { return _jbsc_jd; }
			set { _jbsc_jd = value; }
		}
		[DataMember] public bool MedicalHistoryRelated
		{
			get { return _jbsc_bbtnz; }
			set { _jbsc_bbtnz = value; }
		}
		[DataMember] public bool MedicalHistoryOtherChecked
		{
			get { return _jbsc_qtdxb; }
			set { _jbsc_qtdxb = value; }
		}
		/// <summary>
		/// Setting MedicalHistoryOtherChecked to false does not clear this name; the old text stays
		/// and is still serialized.
		/// </summary>
		[DataMember] public string MedicalHistoryOtherName
		{
			get { return _jbsc_qtdxb_mc; }
			set { _jbsc_qtdxb_mc = value; }
		}
		/// <summary>
		/// These three flags default to false, so an unset flag and an explicit false look the
		/// same.
		/// </summary>
		[DataMember] public bool HivInfected
		{
			get { return _hiv_xx; }
			set { _hiv_xx = value; }
		}
		[DataMember] public bool SyphilisInfected
		{
			get { return _md_xx; }
			set { _md_xx = value; }
		}
		[DataMember] public bool HepatitisBInfected
		{
			get { return _hbv_xx; }
			set { _hbv_xx = value; }
		}
		/// <summary>
		/// A DateTime kept apart from the Menarche string below; they are set and serialized
		/// independently.
		/// </summary>
		[DataMember] public DateTime MenarcheRecordTime
		{
			get { return _sycmr_xzsj; }
			set { _sycmr_xzsj = value; }
		}
		[DataMember] public string Menarche
		{
			get { return _sycmr; }
			set { _sycmr = value; }
		}
		[DataMember] public string DeathRegisterUnitName
		{
			get { return _zg_sw_djdwmc; }
			set { _zg_sw_djdwmc = value; }
		}
		[DataMember] public string DeathRegisterOperatorName
		{
			get { return _zg_sw_djczyxm; }
			set { _zg_sw_djczyxm = value; }
		}
		[DataMember] public string Remarks
		{
			get { return _bz; }
			set { _bz = value; }
		}
		[DataMember] public string RecordCode
		{
			get { return _zyba; }
			set { _zyba = value; }
		}
		/// <summary>
		/// The byte is stored raw; no set of allowed values is defined or enforced here.
		/// </summary>
		[DataMember] public byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}
		/// <summary>
		/// Setters do not update this timestamp; it changes only when a caller assigns it, so it
		/// reflects the last edit only if the caller keeps it current.
		/// </summary>
		[DataMember] public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
	}
}
