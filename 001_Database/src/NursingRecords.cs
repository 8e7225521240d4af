/*
 * Defines three data-contract classes that carry nursing records as flat sets of properties: fluid
 * amounts in and out, named item observations, and a timed assessment with measurements, symptoms,
 * oxygen, safety and care notes. Every property is marked DataMember and backed by a private field
 * with an initializer. A freshly constructed object therefore starts with empty strings and the
 * eroStandComm.DefaultValue constants rather than null or zero. No setter validates or converts
 * anything; each stores exactly what it is given. The classes never reference one another, though
 * they repeat member names such as UserId, CareId, UnitId, Status and last_modified, and nothing
 * here ties those values together.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// Holds one fluid entry: a named intake amount with its unit string, plus several output
	/// amounts. Only property names take part in serialization, so a property can be renamed only
	/// if every stored or remote copy of the data is migrated too.
	/// </summary>
	[DataContract] //标记数据契约, 设置为可序列化   
	public class NursingFluidRecord
	{
		/// <summary>
		/// The DataMember name defaults to the property name, here UserId, while the backing field
		/// _yhid is not serialized itself. DataContractSerializer orders members alphabetically by
		/// default, not in declaration order.
		/// </summary>
		[DataMember]
		public string UserId { get { return _yhid; } set { _yhid = value; } }
		/// <summary>
		/// The initializer runs only when the class is constructed normally. DataContractSerializer
		/// builds instances without running constructors or field initializers, so a UserId missing
		/// from incoming data is left null, not empty.
		/// </summary>
		private string _yhid = string.Empty;
		[DataMember]
		public string EntryId { get { return _crid; } set { _crid = value; } }
		private string _crid = string.Empty;
		[DataMember]
		public string SourceId { get { return _ckid; } set { _ckid = value; } }
		private string _ckid = string.Empty;
		[DataMember]
		public string CareId { get { return _hlid; } set { _hlid = value; } }
		private string _hlid = string.Empty;
		[DataMember]
		public string FluidName { get { return _rl_mc; } set { _rl_mc = value; } }
		private string _rl_mc = string.Empty;
		[DataMember]
		public decimal rl_liang { get { return _rl_liang; } set { _rl_liang = value; } }
		/// <summary>
		/// The decimal starting value comes from eroStandComm.DefaultValue, so code that checks
		/// whether an amount was entered must compare with that same constant. A deserialized
		/// record lacking the member holds decimal zero instead.
		/// </summary>
		private decimal _rl_liang = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public string FluidUnit { get { return _rl_dw; } set { _rl_dw = value; } }
		private string _rl_dw = string.Empty;
		/// <summary>
		/// The output amounts are independent decimals with no shared unit field. FluidUnit sits
		/// beside the intake members only, and nothing here converts or totals the amounts.
		/// </summary>
		[DataMember]
		public decimal OutputUrine { get { return _cl_ny; } set { _cl_ny = value; } }
		private decimal _cl_ny = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal OutputStool { get { return _cl_db; } set { _cl_db = value; } }
		private decimal _cl_db = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal OutputVomit { get { return _cl_wy; } set { _cl_wy = value; } }
		private decimal _cl_wy = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal OutputDrainageFirst { get { return _cl_yl_z; } set { _cl_yl_z = value; } }
		private decimal _cl_yl_z = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal OutputDrainageSecond { get { return _cl_yl_y; } set { _cl_yl_y = value; } }
		private decimal _cl_yl_y = eroStandComm.DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// OutputOther is a string, unlike the decimal outputs above, so it holds text of any form.
		/// Any arithmetic over outputs has to treat it separately or parse it itself.
		/// </summary>
		[DataMember]
		public string OutputOther { get { return _cl_qt; } set { _cl_qt = value; } }
		private string _cl_qt = string.Empty;
		[DataMember]
		public string Remarks { get { return _bzsm; } set { _bzsm = value; } }
		private string _bzsm = string.Empty;
		[DataMember]
		public DateTime RecordTime { get { return _jlsj; } set { _jlsj = value; } }
		/// <summary>
		/// Unset dates start at eroStandComm.DefaultValue.DefaultValueForNullDate, not at a real
		/// time. Filters and sorts on RecordTime should treat that constant as empty, and
		/// deserialized data missing the member holds default(DateTime) instead.
		/// </summary>
		private DateTime _jlsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string RecorderId { get { return _jlhsid; } set { _jlhsid = value; } }
		private string _jlhsid = string.Empty;
		[DataMember]
		public string Recorder { get { return _jlhs; } set { _jlhs = value; } }
		private string _jlhs = string.Empty;
		[DataMember]
		public string UnitId { get { return _dwid; } set { _dwid = value; } }
		private string _dwid = string.Empty;
		/// <summary>
		/// Status is a byte, so it holds 0 to 255. A wider integer needs an explicit cast, which
		/// truncates (300 becomes 44) unless the cast runs in a checked context, where it throws.
		/// </summary>
		[DataMember]
		public byte Status { get { return _zt; } set { _zt = value; } }
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// last_modified is a plain settable DateTime; nothing in this class updates it when other
		/// properties change, so callers must set it themselves.
		/// </summary>
		[DataMember]
		public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
	}
	/// <summary>
	/// Holds a single named item with its condition text and a Reported flag. It repeats the
	/// identity, recorder, unit and status members of NursingFluidRecord under the same names and
	/// defaults, but it is a separate type with no shared base.
	/// </summary>
	[DataContract] //标记数据契约, 设置为可序列化   
	public class NursingItemRecord
	{
		[DataMember]
		public string UserId { get { return _yhid; } set { _yhid = value; } }
		private string _yhid = string.Empty;
		[DataMember]
		public string SlotId { get { return _sjid; } set { _sjid = value; } }
		private string _sjid = string.Empty;
		[DataMember]
		public string SourceId { get { return _ckid; } set { _ckid = value; } }
		private string _ckid = string.Empty;
		[DataMember]
		public string CareId { get { return _hlid; } set { _hlid = value; } }
		private string _hlid = string.Empty;
		[DataMember]
		public string ItemName { get { return _dgmc; } set { _dgmc = value; } }
		private string _dgmc = string.Empty;
		[DataMember]
		public string ItemCondition { get { return _dgqk; } set { _dgqk = value; } }
		private string _dgqk = string.Empty;
		/// <summary>
		/// Reported has no eroStandComm default. Its initializer false equals the CLR default, so a
		/// newly built object and one deserialized without this member both read false.
		/// </summary>
		[DataMember]
		public bool Reported { get { return _bg ; } set { _bg = value; } }
		private bool _bg = false;
		[DataMember]
		public string Remarks { get { return _bzsm; } set { _bzsm = value; } }
		private string _bzsm = string.Empty;
		[DataMember]
		public DateTime RecordTime { get { return _jlsj; } set { _jlsj = value; } }
		private DateTime _jlsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string RecorderId { get { return _jlhsid; } set { _jlhsid = value; } }
		private string _jlhsid = string.Empty;
		[DataMember]
		public string Recorder { get { return _jlhs; } set { _jlhs = value; } }
		private string _jlhs = string.Empty;
		[DataMember]
		public string UnitId { get { return _dwid; } set { _dwid = value; } }
		private string _dwid = string.Empty;
		[DataMember]
		public byte Status { get { return _zt; } set { _zt = value; } }
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
	}
	/// <summary>
	/// Holds one timed assessment with many independent optional members. Each defaults separately,
	/// so a partly filled assessment is valid here, and no rule links a value to its related
	/// members, for example OxygenFlow to OxygenSupply.
	/// </summary>
	[DataContract] //标记数据契约, 设置为可序列化   
	public class NursingAssessmentRecord
	{
		[DataMember]
		public string UserId { get { return _yhid; } set { _yhid = value; } }
		private string _yhid = string.Empty;
		[DataMember]
		public string CareId { get { return _hlid; } set { _hlid = value; } }
		private string _hlid = string.Empty;
		[DataMember]
		public string EventId { get { return _etid; } set { _etid = value; } }
		private string _etid = string.Empty;
		[DataMember]
		public string Template { get { return _dyb; } set { _dyb = value; } }
		private string _dyb = string.Empty;
		[DataMember]
		public string dybid { get { return _dybid; } set { _dybid = value; } }
		private string _dybid = string.Empty;
		/// <summary>
		/// CareTime and NextCareTime are separate settable values. Nothing computes one from the
		/// other or checks that NextCareTime falls after CareTime.
		/// </summary>
		[DataMember]
		public DateTime CareTime { get { return _hlsj; } set { _hlsj = value; } }
		private DateTime _hlsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime NextCareTime { get { return _hlsj_xc; } set { _hlsj_xc = value; } }
		private DateTime _hlsj_xc = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string hlksid { get { return _hlksid; } set { _hlksid = value; } }
		private string _hlksid = string.Empty;
		[DataMember]
		public string DeptName { get { return _hlksmc; } set { _hlksmc = value; } }
		private string _hlksmc = string.Empty;
		[DataMember]
		public string Nurse { get { return _hlr; } set { _hlr = value; } }
		private string _hlr = string.Empty;
		[DataMember]
		public string hlrid { get { return _hlrid; } set { _hlrid = value; } }
		private string _hlrid = string.Empty;
		[DataMember]
		public decimal Temperature { get { return _tz_tw; } set { _tz_tw = value; } }
		private decimal _tz_tw = eroStandComm.DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// Pulse and Respiration are bytes, so readings above 255 cannot be stored. Casting 260
		/// gives 4 in an unchecked context, and a checked cast throws instead.
		/// </summary>
		[DataMember]
		public byte Pulse { get { return _tz_mb; } set { _tz_mb = value; } }
		private byte _tz_mb = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Respiration { get { return _tz_hx; } set { _tz_hx = value; } }
		private byte _tz_hx = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// BloodOxygen and Weight are decimals, unlike the byte readings beside them, so they keep
		/// fractional values without rounding.
		/// </summary>
		[DataMember]
		public decimal BloodOxygen { get { return _tz_xyhl; } set { _tz_xyhl = value; } }
		private decimal _tz_xyhl = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal Weight { get { return _tz_tz; } set { _tz_tz = value; } }
		private decimal _tz_tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public string SymptomFever { get { return _zz_fy; } set { _zz_fy = value; } }
		private string _zz_fy = string.Empty;
		[DataMember]
		public string SymptomCough { get { return _zz_ks; } set { _zz_ks = value; } }
		private string _zz_ks = string.Empty;
		[DataMember]
		public string SymptomSputum { get { return _zz_jzl; } set { _zz_jzl = value; } }
		private string _zz_jzl = string.Empty;
		[DataMember]
		public string SymptomRash { get { return _zz_pf; } set { _zz_pf = value; } }
		private string _zz_pf = string.Empty;
		[DataMember]
		public string SymptomFatigue { get { return _zz_jb; } set { _zz_jb = value; } }
		private string _zz_jb = string.Empty;
		[DataMember]
		public string SymptomVomiting { get { return _zz_tb; } set { _zz_tb = value; } }
		private string _zz_tb = string.Empty;
		[DataMember]
		public string SymptomNausea { get { return _zz_szwn; } set { _zz_szwn = value; } }
		private string _zz_szwn = string.Empty;
		[DataMember]
		public string OxygenSupply { get { return _hx_yl; } set { _hx_yl = value; } }
		private string _hx_yl = string.Empty;
		[DataMember]
		public decimal OxygenFlow { get { return _hx_yl_ll; } set { _hx_yl_ll = value; } }
		private decimal _hx_yl_ll = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public string OxygenDevice { get { return _hx_xt; } set { _hx_xt = value; } }
		private string _hx_xt = string.Empty;
		[DataMember]
		public decimal OxygenDeviceFlow { get { return _hx_xt_l; } set { _hx_xt_l = value; } }
		private decimal _hx_xt_l = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public string OxygenDeviceType { get { return _hx_xt_xz; } set { _hx_xt_xz = value; } }
		private string _hx_xt_xz = string.Empty;
		[DataMember]
		public string OxygenCondition { get { return _hx_whpb; } set { _hx_whpb = value; } }
		private string _hx_whpb = string.Empty;
		[DataMember]
		public string SafetyItem { get { return _aq_sy; } set { _aq_sy = value; } }
		private string _aq_sy = string.Empty;
		/// <summary>
		/// The score members are strings while SafetyRiskValue below is a decimal. A score must be
		/// parsed before any comparison with that value, and the text may be empty.
		/// </summary>
		[DataMember]
		public string SafetyItemScore { get { return _aq_sy_pg; } set { _aq_sy_pg = value; } }
		private string _aq_sy_pg = string.Empty;
		[DataMember]
		public string SafetyUnmetScore { get { return _aq_wdpg; } set { _aq_wdpg = value; } }
		private string _aq_wdpg = string.Empty;
		[DataMember]
		public string SafetyFallScore { get { return _aq_gdpg; } set { _aq_gdpg = value; } }
		private string _aq_gdpg = string.Empty;
		[DataMember]
		public decimal SafetyRiskValue { get { return _aq_wxwd; } set { _aq_wxwd = value; } }
		private decimal _aq_wxwd = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public string CareMethod { get { return _hl_fs; } set { _hl_fs = value; } }
		private string _hl_fs = string.Empty;
		[DataMember]
		public string SkinCare { get { return _hl_pfhl; } set { _hl_pfhl = value; } }
		private string _hl_pfhl = string.Empty;
		[DataMember]
		public string AirwayCare { get { return _hl_kqhl; } set { _hl_kqhl = value; } }
		private string _hl_kqhl = string.Empty;
		[DataMember]
		public string DietCare { get { return _hl_ybhl; } set { _hl_ybhl = value; } }
		private string _hl_ybhl = string.Empty;
		[DataMember]
		public string GeneralCare { get { return _hl_qbhl; } set { _hl_qbhl = value; } }
		private string _hl_qbhl = string.Empty;
		[DataMember]
		public string TubeCare { get { return _hl_tbhl; } set { _hl_tbhl = value; } }
		private string _hl_tbhl = string.Empty;
		[DataMember]
		public string MouthCare { get { return _hl_my; } set { _hl_my = value; } }
		private string _hl_my = string.Empty;
		[DataMember]
		public string ExcretionMethod { get { return _wyfs; } set { _wyfs = value; } }
		private string _wyfs = string.Empty;
		/// <summary>
		/// ExcretionCount, UrinationCount and StoolCount are bytes, each limited to 0 through 255.
		/// cn_liang is a separate decimal that no code here computes from these counts.
		/// </summary>
		[DataMember]
		public byte ExcretionCount { get { return _cn_cs; } set { _cn_cs = value; } }
		private byte _cn_cs = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public decimal cn_liang { get { return _cn_liang; } set { _cn_liang = value; } }
		private decimal _cn_liang = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public byte UrinationCount { get { return _xb_cs; } set { _xb_cs = value; } }
		private byte _xb_cs = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte StoolCount { get { return _db_cs; } set { _db_cs = value; } }
		private byte _db_cs = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public string StoolType { get { return _db_xz; } set { _db_xz = value; } }
		private string _db_xz = string.Empty;
		[DataMember]
		public string CareRemarks { get { return _hl_bzsm; } set { _hl_bzsm = value; } }
		private string _hl_bzsm = string.Empty;
		/// <summary>
		/// UnitId, Status and last_modified close all three classes with the same names, types and
		/// eroStandComm defaults, so code handling them together can rely on matching member names
		/// but not on a shared type.
		/// </summary>
		[DataMember]
		public string UnitId { get { return _dwid; } set { _dwid = value; } }
		private string _dwid = string.Empty;
		[DataMember]
		public byte Status { get { return _zt; } set { _zt = value; } }
		private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
	}

}
