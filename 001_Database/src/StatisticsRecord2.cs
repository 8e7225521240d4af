/*
 * Holds one flat statistics row as a data contract. Each private field backs one public property,
 * and only the properties carry [DataMember], so a data-contract serializer such as
 * DataContractSerializer reads and writes them under the property names. Fields start at
 * string.Empty, false or the shared DefaultValue constants. No member computes, validates or
 * cross-checks anything, so counts, rates, dates and their related names are stored exactly as a
 * caller sets them. Any consistency between related values has to be kept by the code that fills
 * the record.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database {
	/// <summary>
	/// With no Name or Namespace arguments, the contract takes the class name and a namespace
	/// derived from the CLR namespace. Renaming the class or moving it to another namespace
	/// therefore changes the serialized contract.
	/// </summary>
	[DataContract]
	public class StatisticsRecord2 {
		/// <summary>
		/// These initializers run only when the object is built with new. DataContractSerializer
		/// creates instances without running constructors or field initializers. On
		/// deserialization, a member missing from the payload is left at its CLR default (null, 0,
		/// DateTime.MinValue, false) rather than the value set here.
		/// </summary>
		private string _rzid=string.Empty;
		private string _czyid=string.Empty;
		private string _czyxm=string.Empty;
		/// <summary>
		/// DateTime cannot be null, so an unset date is marked by the shared
		/// DefaultValueForNullDate constant. It can be told apart only by comparing against that
		/// same constant.
		/// </summary>
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		private string _status=string.Empty;
		private string _rzbz=string.Empty;
		private string _yhid=string.Empty;
		private string _sjid=string.Empty;
		private string _nf=string.Empty;
		private string _hklb=string.Empty;
		/// <summary>
		/// _xian_sx backs xian_sx, while Rank is backed by the separate field _sx. The two hold
		/// independent values.
		/// </summary>
		private int _xian_sx=DefaultValue.DefaultValueForInt;
		private string _yeyid=string.Empty;
		private string _yey_gsd_dqid=string.Empty;
		private string _yey_gsd_dqfhmc=string.Empty;
		private string _yey_mc=string.Empty;
		private int _sx=DefaultValue.DefaultValueForInt;
		private string _ss=string.Empty;
		private int _yjrs=DefaultValue.DefaultValueForInt;
		private int _sjrs=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Rates are decimal, so fractional values keep exact base-10 digits. Nothing ties _sjl to
		/// _yjrs and _sjrs. For example, setting PlannedCount to 50 and ActualCount to 40 leaves
		/// ActualRate at its default until a caller stores a rate itself.
		/// </summary>
		private decimal _sjl=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// This block is a count, a rate and seven bucket values, and the _sc_ and _sgtz_ blocks
		/// below repeat its shape. _tz_pj_3sd and _tz_pj3sd differ only by the underscore before
		/// the digit. They back TzAvg3Sd and TzAvgPlus3Sd respectively, so a slip in one character
		/// swaps two buckets without any compile error.
		/// </summary>
		private int _tz_jzs=DefaultValue.DefaultValueForInt;
		private decimal _tz_jzs_l=DefaultValue.DefaultValueForDecimal;
		private int _tz_pj_3sd=DefaultValue.DefaultValueForInt;
		private int _tz_pj_2sd=DefaultValue.DefaultValueForInt;
		private int _tz_pj_1sd=DefaultValue.DefaultValueForInt;
		private int _tz_pj_jz=DefaultValue.DefaultValueForInt;
		private int _tz_pj1sd=DefaultValue.DefaultValueForInt;
		private int _tz_pj2sd=DefaultValue.DefaultValueForInt;
		private int _tz_pj3sd=DefaultValue.DefaultValueForInt;
		private int _sc_jzs=DefaultValue.DefaultValueForInt;
		private decimal _sc_jzs_l=DefaultValue.DefaultValueForDecimal;
		private int _sc_pj_3sd=DefaultValue.DefaultValueForInt;
		private int _sc_pj_2sd=DefaultValue.DefaultValueForInt;
		private int _sc_pj_1sd=DefaultValue.DefaultValueForInt;
		private int _sc_pj_jz=DefaultValue.DefaultValueForInt;
		private int _sc_pj1sd=DefaultValue.DefaultValueForInt;
		private int _sc_pj2sd=DefaultValue.DefaultValueForInt;
		private int _sc_pj3sd=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// The _sgtz_ block mirrors the _tz_ and _sc_ blocks field for field. Its matching total,
		/// _sgtz_pj_zj, is declared further down with the other totals.
		/// </summary>
		private int _sgtz_jzs=DefaultValue.DefaultValueForInt;
		private int _sgtz_jzs_l=DefaultValue.DefaultValueForInt;
		private int _sgtz_pj_3sd=DefaultValue.DefaultValueForInt;
		private int _sgtz_pj_2sd=DefaultValue.DefaultValueForInt;
		private int _sgtz_pj_1sd=DefaultValue.DefaultValueForInt;
		private int _sgtz_pj_jz=DefaultValue.DefaultValueForInt;
		private int _sgtz_pj1sd=DefaultValue.DefaultValueForInt;
		private int _sgtz_pj2sd=DefaultValue.DefaultValueForInt;
		private int _sgtz_pj3sd=DefaultValue.DefaultValueForInt;
		private int _jket=DefaultValue.DefaultValueForInt;
		private int _hbet=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// _hbls through _hb_yybl_hjls are plain integer counters. _hb_yybl and its five _hb_yybl_*
		/// sub-fields are stored independently, so nothing here makes the sub-fields add up to the
		/// parent.
		/// </summary>
		private int _hbls=DefaultValue.DefaultValueForInt;
		private int _hb_glbhdq=DefaultValue.DefaultValueForInt;
		private int _hb_glbhfq=DefaultValue.DefaultValueForInt;
		private int _hb_px_qd=DefaultValue.DefaultValueForInt;
		private int _hb_px_zd=DefaultValue.DefaultValueForInt;
		private int _hb_px_zhd=DefaultValue.DefaultValueForInt;
		private int _hb_hxd_fy=DefaultValue.DefaultValueForInt;
		private int _hb_hxd_zy=DefaultValue.DefaultValueForInt;
		private int _hb_hxd_sg=DefaultValue.DefaultValueForInt;
		private int _hb_xhd_fx=DefaultValue.DefaultValueForInt;
		private int _hb_xhd_qt=DefaultValue.DefaultValueForInt;
		private int _hb_pfb=DefaultValue.DefaultValueForInt;
		private int _hb_wssqf=DefaultValue.DefaultValueForInt;
		private int _hb_yb_sy=DefaultValue.DefaultValueForInt;
		private int _hb_yb_qt=DefaultValue.DefaultValueForInt;
		private int _hb_fp_qd=DefaultValue.DefaultValueForInt;
		private int _hb_fp_zd=DefaultValue.DefaultValueForInt;
		private int _hb_fp_zhd=DefaultValue.DefaultValueForInt;
		private int _hb_xxg=DefaultValue.DefaultValueForInt;
		private int _hb_bc=DefaultValue.DefaultValueForInt;
		private int _hb_jx=DefaultValue.DefaultValueForInt;
		private int _hb_xs=DefaultValue.DefaultValueForInt;
		private int _hb_rs=DefaultValue.DefaultValueForInt;
		private int _hb_ybkyyx=DefaultValue.DefaultValueForInt;
		private int _hb_qt=DefaultValue.DefaultValueForInt;
		private int _hb_yybl=DefaultValue.DefaultValueForInt;
		private int _hb_yybl_dtz=DefaultValue.DefaultValueForInt;
		private int _hb_yybl_szch=DefaultValue.DefaultValueForInt;
		private int _hb_yybl_xs=DefaultValue.DefaultValueForInt;
		private int _hb_yybl_yzyybl=DefaultValue.DefaultValueForInt;
		private int _hb_yybl_hjls=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// _hb_bz is the only string in the _hb_ group. It starts as string.Empty rather than null,
		/// so it can be measured or appended to without a null check unless a caller explicitly
		/// assigns null.
		/// </summary>
		private string _hb_bz=string.Empty;
		/// <summary>
		/// The _qd_ fields are fifteen integer counters, from _qd_rs to _qd_qt, with no derived
		/// total among them.
		/// </summary>
		private int _qd_rs=DefaultValue.DefaultValueForInt;
		private int _qd_ls=DefaultValue.DefaultValueForInt;
		private int _qd_glbhyz=DefaultValue.DefaultValueForInt;
		private int _qd_qc=DefaultValue.DefaultValueForInt;
		private int _qd_bf=DefaultValue.DefaultValueForInt;
		private int _qd_bqty=DefaultValue.DefaultValueForInt;
		private int _qd_sq=DefaultValue.DefaultValueForInt;
		private int _qd_dts=DefaultValue.DefaultValueForInt;
		private int _qd_jmy=DefaultValue.DefaultValueForInt;
		private int _qd_dzz=DefaultValue.DefaultValueForInt;
		private int _qd_dep=DefaultValue.DefaultValueForInt;
		private int _qd_fh=DefaultValue.DefaultValueForInt;
		private int _qd_gwwj=DefaultValue.DefaultValueForInt;
		private int _qd_bj=DefaultValue.DefaultValueForInt;
		private int _qd_qt=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// _qcrs and _cxrs are plain counts. None of the six decimal rates that follow (_hbl to
		/// _yybll) is computed from them or from any other field.
		/// </summary>
		private int _qcrs=DefaultValue.DefaultValueForInt;
		private int _cxrs=DefaultValue.DefaultValueForInt;
		private decimal _hbl=DefaultValue.DefaultValueForDecimal;
		private decimal _pxl=DefaultValue.DefaultValueForDecimal;
		private decimal _qcl=DefaultValue.DefaultValueForDecimal;
		private decimal _fpl=DefaultValue.DefaultValueForDecimal;
		private decimal _gll=DefaultValue.DefaultValueForDecimal;
		private decimal _yybll=DefaultValue.DefaultValueForDecimal;
		private string _bz=string.Empty;
		/// <summary>
		/// byte fields hold 0 to 255. Assigning an int requires a cast, which wraps silently in an
		/// unchecked context; for example, (byte)300 becomes 44.
		/// </summary>
		private byte _sjjb=DefaultValue.DefaultValueForByte;
		private string _sjjbmc=string.Empty;
		/// <summary>
		/// _sd is the one field initialized with a literal instead of a DefaultValue constant. It
		/// backs Verified, which is independent of VerifierName, so setting one does not change the
		/// other.
		/// </summary>
		private bool _sd=false;
		private string _sd_czyxm=string.Empty;
		private byte _zt=DefaultValue.DefaultValueForByte;
		private string _dwid=string.Empty;
		/// <summary>
		/// _bbh, _scrq and _last_modified are plain DateTime values with no update logic. Nothing
		/// refreshes them when other members change.
		/// </summary>
		private DateTime _bbh=DefaultValue.DefaultValueForNullDate;
		private string _cjczyid=string.Empty;
		private string _cjczyxm=string.Empty;
		private DateTime _scrq=DefaultValue.DefaultValueForNullDate;
		private string _scczyid=string.Empty;
		private string _scczyxm=string.Empty;
		private string _jqid=string.Empty;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The three totals are declared apart from their blocks and exposed as TzAvgTotal,
		/// ScAvgTotal and SgtzAvgTotal. Declaration position does not affect serialization, because
		/// members without an explicit Order are written in alphabetical order of their data member
		/// names.
		/// </summary>
		private int _tz_pj_zj=DefaultValue.DefaultValueForInt;
		private int _sc_pj_zj=DefaultValue.DefaultValueForInt;
		private int _sgtz_pj_zj=DefaultValue.DefaultValueForInt;
		private string _tjlb=string.Empty;
		private byte _bxxkz=DefaultValue.DefaultValueForByte;
		private byte _nld=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// _qsrq and _zzrq back StartDate and EndDate. No check keeps the start at or before the
		/// end, so a record can carry an inverted range.
		/// </summary>
		private DateTime _qsrq=DefaultValue.DefaultValueForNullDate;
		private DateTime _zzrq=DefaultValue.DefaultValueForNullDate;
		private byte _ja_dm=DefaultValue.DefaultValueForByte;
		private string _ja_mc=string.Empty;
		/// <summary>
		/// The body is empty, so all defaults come from the field initializers, which run before it
		/// when the class is created with new.
		/// </summary>
		public StatisticsRecord2() {
		}
		/// <summary>
		/// Every property is a plain get/set pair over one field, with no null check, validation or
		/// change notification. Assigning null to a string property makes that property return null
		/// rather than string.Empty.
		/// </summary>
		[DataMember]
		public string RecordId { 
			get { return _rzid; }
			set { _rzid = value;} 
		}
		[DataMember]
		public string OperatorId { 
			get { return _czyid; }
			set { _czyid = value;} 
		}
		[DataMember]
		public string OperatorName { 
			get { return _czyxm; }
			set { _czyxm = value;} 
		}
		[DataMember]
		public DateTime RecordDate { 
			get { return _rq; }
			set { _rq = value;} 
		}
		/// <summary>
		/// status, xian_sx and last_modified keep lower-case names. Because the data member name is
		/// the property name, that exact spelling appears in serialized data, and ordinal
		/// alphabetical ordering places these members after the capitalised ones.
		/// </summary>
		[DataMember]
		public string status { 
			get { return _status; }
			set { _status = value;} 
		}
		[DataMember]
		public string RecordRemark { 
			get { return _rzbz; }
			set { _rzbz = value;} 
		}
		[DataMember]
		public string UserId { 
			get { return _yhid; }
			set { _yhid = value;} 
		}
		[DataMember]
		public string ReportId { 
			get { return _sjid; }
			set { _sjid = value;} 
		}
		/// <summary>
		/// Year is a string, so it is stored and compared as text, not parsed. Values with leading
		/// zeros or trailing spaces are distinct, and an empty string is the unset value.
		/// </summary>
		[DataMember]
		public string Year { 
			get { return _nf; }
			set { _nf = value;} 
		}
		[DataMember]
		public string HouseholdType { 
			get { return _hklb; }
			set { _hklb = value;} 
		}
		[DataMember]
		public int xian_sx { 
			get { return _xian_sx; }
			set { _xian_sx = value;} 
		}
		[DataMember]
		public string UnitId { 
			get { return _yeyid; }
			set { _yeyid = value;} 
		}
		[DataMember]
		public string UnitRegionId { 
			get { return _yey_gsd_dqid; }
			set { _yey_gsd_dqid = value;} 
		}
		[DataMember]
		public string UnitRegionName { 
			get { return _yey_gsd_dqfhmc; }
			set { _yey_gsd_dqfhmc = value;} 
		}
		[DataMember]
		public string UnitName { 
			get { return _yey_mc; }
			set { _yey_mc = value;} 
		}
		[DataMember]
		public int Rank { 
			get { return _sx; }
			set { _sx = value;} 
		}
		[DataMember]
		public string Category { 
			get { return _ss; }
			set { _ss = value;} 
		}
		/// <summary>
		/// PlannedCount and ActualCount are independent ints. ActualCount may exceed PlannedCount,
		/// and neither setter rejects negative numbers.
		/// </summary>
		[DataMember]
		public int PlannedCount { 
			get { return _yjrs; }
			set { _yjrs = value;} 
		}
		[DataMember]
		public int ActualCount { 
			get { return _sjrs; }
			set { _sjrs = value;} 
		}
		[DataMember]
		public decimal ActualRate { 
			get { return _sjl; }
			set { _sjl = value;} 
		}
		/// <summary>
		/// The Tz* members below are a count, a rate, seven bucket values and, near the end of the
		/// class, TzAvgTotal. The Sc* and Sgtz* groups repeat the same shape over their own fields,
		/// so keep the three groups parallel when editing one of them.
		/// </summary>
		[DataMember]
		public int TzCount { 
			get { return _tz_jzs; }
			set { _tz_jzs = value;} 
		}
		[DataMember]
		public decimal TzRate { 
			get { return _tz_jzs_l; }
			set { _tz_jzs_l = value;} 
		}
		[DataMember]
		public int TzAvg3Sd { 
			get { return _tz_pj_3sd; }
			set { _tz_pj_3sd = value;} 
		}
		[DataMember]
		public int TzAvg2Sd { 
			get { return _tz_pj_2sd; }
			set { _tz_pj_2sd = value;} 
		}
		[DataMember]
		public int TzAvg1Sd { 
			get { return _tz_pj_1sd; }
			set { _tz_pj_1sd = value;} 
		}
		/// <summary>
		/// TzAvgMean sits between the three TzAvg*Sd properties and the three TzAvgPlus*Sd
		/// properties. Nothing checks that the seven values, summed, match TzCount or TzAvgTotal.
		/// </summary>
		[DataMember]
		public int TzAvgMean { 
			get { return _tz_pj_jz; }
			set { _tz_pj_jz = value;} 
		}
		[DataMember]
		public int TzAvgPlus1Sd { 
			get { return _tz_pj1sd; }
			set { _tz_pj1sd = value;} 
		}
		[DataMember]
		public int TzAvgPlus2Sd { 
			get { return _tz_pj2sd; }
			set { _tz_pj2sd = value;} 
		}
		[DataMember]
		public int TzAvgPlus3Sd { 
			get { return _tz_pj3sd; }
			set { _tz_pj3sd = value;} 
		}
		[DataMember]
		public int ScCount { 
			get { return _sc_jzs; }
			set { _sc_jzs = value;} 
		}
		[DataMember]
		public decimal ScRate { 
			get { return _sc_jzs_l; }
			set { _sc_jzs_l = value;} 
		}
		[DataMember]
		public int ScAvg3Sd { 
			get { return _sc_pj_3sd; }
			set { _sc_pj_3sd = value;} 
		}
		[DataMember]
		public int ScAvg2Sd { 
			get { return _sc_pj_2sd; }
			set { _sc_pj_2sd = value;} 
		}
		[DataMember]
		public int ScAvg1Sd { 
			get { return _sc_pj_1sd; }
			set { _sc_pj_1sd = value;} 
		}
		[DataMember]
		public int ScAvgMean { 
			get { return _sc_pj_jz; }
			set { _sc_pj_jz = value;} 
		}
		[DataMember]
		public int ScAvgPlus1Sd { 
			get { return _sc_pj1sd; }
			set { _sc_pj1sd = value;} 
		}
		[DataMember]
		public int ScAvgPlus2Sd { 
			get { return _sc_pj2sd; }
			set { _sc_pj2sd = value;} 
		}
		[DataMember]
		public int ScAvgPlus3Sd { 
			get { return _sc_pj3sd; }
			set { _sc_pj3sd = value;} 
		}
		[DataMember]
		public int SgtzCount { 
			get { return _sgtz_jzs; }
			set { _sgtz_jzs = value;} 
		}
		[DataMember]
		public int SgtzRate { 
			get { return _sgtz_jzs_l; }
			set { _sgtz_jzs_l = value;} 
		}
		[DataMember]
		public int SgtzAvg3Sd { 
			get { return _sgtz_pj_3sd; }
			set { _sgtz_pj_3sd = value;} 
		}
		[DataMember]
		public int SgtzAvg2Sd { 
			get { return _sgtz_pj_2sd; }
			set { _sgtz_pj_2sd = value;} 
		}
		[DataMember]
		public int SgtzAvg1Sd { 
			get { return _sgtz_pj_1sd; }
			set { _sgtz_pj_1sd = value;} 
		}
		[DataMember]
		public int SgtzAvgMean { 
			get { return _sgtz_pj_jz; }
			set { _sgtz_pj_jz = value;} 
		}
		[DataMember]
		public int SgtzAvgPlus1Sd { 
			get { return _sgtz_pj1sd; }
			set { _sgtz_pj1sd = value;} 
		}
		[DataMember]
		public int SgtzAvgPlus2Sd { 
			get { return _sgtz_pj2sd; }
			set { _sgtz_pj2sd = value;} 
		}
		[DataMember]
		public int SgtzAvgPlus3Sd { 
			get { return _sgtz_pj3sd; }
			set { _sgtz_pj3sd = value;} 
		}
		[DataMember]
		public int JketCount { 
			get { return _jket; }
			set { _jket = value;} 
		}
		[DataMember]
		public int HbetCount { 
			get { return _hbet; }
			set { _hbet = value;} 
		}
		/// <summary>
		/// The Hb* properties expose the _hb_ counters one to one. Their English names are no guide
		/// to the backing fields; for example, HbCityCount reads _hb_glbhfq. Check the field each
		/// getter returns before wiring a value through it.
		/// </summary>
		[DataMember]
		public int HbHistory { 
			get { return _hbls; }
			set { _hbls = value;} 
		}
		[DataMember]
		public int HbDistrictCount { 
			get { return _hb_glbhdq; }
			set { _hb_glbhdq = value;} 
		}
		[DataMember]
		public int HbCityCount { 
			get { return _hb_glbhfq; }
			set { _hb_glbhfq = value;} 
		}
		[DataMember]
		public int HbRankStart { 
			get { return _hb_px_qd; }
			set { _hb_px_qd = value;} 
		}
		[DataMember]
		public int HbRankMid { 
			get { return _hb_px_zd; }
			set { _hb_px_zd = value;} 
		}
		[DataMember]
		public int HbRankEnd { 
			get { return _hb_px_zhd; }
			set { _hb_px_zhd = value;} 
		}
		[DataMember]
		public int HbCoreCostA { 
			get { return _hb_hxd_fy; }
			set { _hb_hxd_fy = value;} 
		}
		[DataMember]
		public int HbCoreCostB { 
			get { return _hb_hxd_zy; }
			set { _hb_hxd_zy = value;} 
		}
		[DataMember]
		public int HbCoreCostC { 
			get { return _hb_hxd_sg; }
			set { _hb_hxd_sg = value;} 
		}
		[DataMember]
		public int HbSecondaryA { 
			get { return _hb_xhd_fx; }
			set { _hb_xhd_fx = value;} 
		}
		[DataMember]
		public int HbSecondaryOther { 
			get { return _hb_xhd_qt; }
			set { _hb_xhd_qt = value;} 
		}
		[DataMember]
		public int HbBatch { 
			get { return _hb_pfb; }
			set { _hb_pfb = value;} 
		}
		[DataMember]
		public int HbUnsettled { 
			get { return _hb_wssqf; }
			set { _hb_wssqf = value;} 
		}
		[DataMember]
		public int HbInsuranceSelf { 
			get { return _hb_yb_sy; }
			set { _hb_yb_sy = value;} 
		}
		[DataMember]
		public int HbInsuranceOther { 
			get { return _hb_yb_qt; }
			set { _hb_yb_qt = value;} 
		}
		[DataMember]
		public int HbInvoiceStart { 
			get { return _hb_fp_qd; }
			set { _hb_fp_qd = value;} 
		}
		[DataMember]
		public int HbInvoiceMid { 
			get { return _hb_fp_zd; }
			set { _hb_fp_zd = value;} 
		}
		[DataMember]
		public int HbInvoiceEnd { 
			get { return _hb_fp_zhd; }
			set { _hb_fp_zhd = value;} 
		}
		[DataMember]
		public int HbSubsidy { 
			get { return _hb_xxg; }
			set { _hb_xxg = value;} 
		}
		[DataMember]
		public int HbSupplement { 
			get { return _hb_bc; }
			set { _hb_bc = value;} 
		}
		[DataMember]
		public int HbEfficacy { 
			get { return _hb_jx; }
			set { _hb_jx = value;} 
		}
		[DataMember]
		public int HbSmall { 
			get { return _hb_xs; }
			set { _hb_xs = value;} 
		}
		[DataMember]
		public int HbDaily { 
			get { return _hb_rs; }
			set { _hb_rs = value;} 
		}
		[DataMember]
		public int HbMedicalLimit { 
			get { return _hb_ybkyyx; }
			set { _hb_ybkyyx = value;} 
		}
		[DataMember]
		public int HbOther { 
			get { return _hb_qt; }
			set { _hb_qt = value;} 
		}
		/// <summary>
		/// HbPrescription reads the parent counter, and the five HbPresc* properties that follow
		/// read its sub-counters. All six are set separately, and no sum is enforced.
		/// </summary>
		[DataMember]
		public int HbPrescription { 
			get { return _hb_yybl; }
			set { _hb_yybl = value;} 
		}
		[DataMember]
		public int HbPrescDtz { 
			get { return _hb_yybl_dtz; }
			set { _hb_yybl_dtz = value;} 
		}
		[DataMember]
		public int HbPrescSzch { 
			get { return _hb_yybl_szch; }
			set { _hb_yybl_szch = value;} 
		}
		[DataMember]
		public int HbPrescXs { 
			get { return _hb_yybl_xs; }
			set { _hb_yybl_xs = value;} 
		}
		[DataMember]
		public int HbPrescYzyybl { 
			get { return _hb_yybl_yzyybl; }
			set { _hb_yybl_yzyybl = value;} 
		}
		[DataMember]
		public int HbPrescHjls { 
			get { return _hb_yybl_hjls; }
			set { _hb_yybl_hjls = value;} 
		}
		[DataMember]
		public string HbRemark { 
			get { return _hb_bz; }
			set { _hb_bz = value;} 
		}
		/// <summary>
		/// The Qd* properties map the _qd_ fields one to one, in the same order the fields are
		/// declared.
		/// </summary>
		[DataMember]
		public int QdDaily { 
			get { return _qd_rs; }
			set { _qd_rs = value;} 
		}
		[DataMember]
		public int QdHistory { 
			get { return _qd_ls; }
			set { _qd_ls = value;} 
		}
		[DataMember]
		public int QdManagedOne { 
			get { return _qd_glbhyz; }
			set { _qd_glbhyz = value;} 
		}
		[DataMember]
		public int QdBeginning { 
			get { return _qd_qc; }
			set { _qd_qc = value;} 
		}
		[DataMember]
		public int QdPart { 
			get { return _qd_bf; }
			set { _qd_bf = value;} 
		}
		[DataMember]
		public int QdCurrent { 
			get { return _qd_bqty; }
			set { _qd_bqty = value;} 
		}
		[DataMember]
		public int QdApplied { 
			get { return _qd_sq; }
			set { _qd_sq = value;} 
		}
		[DataMember]
		public int QdSpecial { 
			get { return _qd_dts; }
			set { _qd_dts = value;} 
		}
		[DataMember]
		public int QdExempt { 
			get { return _qd_jmy; }
			set { _qd_jmy = value;} 
		}
		[DataMember]
		public int QdCertificate { 
			get { return _qd_dzz; }
			set { _qd_dzz = value;} 
		}
		[DataMember]
		public int QdChild { 
			get { return _qd_dep; }
			set { _qd_dep = value;} 
		}
		[DataMember]
		public int QdReturn { 
			get { return _qd_fh; }
			set { _qd_fh = value;} 
		}
		[DataMember]
		public int QdOfficeFee { 
			get { return _qd_gwwj; }
			set { _qd_gwwj = value;} 
		}
		[DataMember]
		public int QdSupplement { 
			get { return _qd_bj; }
			set { _qd_bj = value;} 
		}
		[DataMember]
		public int QdOther { 
			get { return _qd_qt; }
			set { _qd_qt = value;} 
		}
		[DataMember]
		public int BeginningCount { 
			get { return _qcrs; }
			set { _qcrs = value;} 
		}
		[DataMember]
		public int ReviewCount { 
			get { return _cxrs; }
			set { _cxrs = value;} 
		}
		/// <summary>
		/// These six rates are decimals with no scale or range enforcement. Both 0.8 and 80 are
		/// accepted, so writers and readers must agree on which form is stored.
		/// </summary>
		[DataMember]
		public decimal HbRate { 
			get { return _hbl; }
			set { _hbl = value;} 
		}
		[DataMember]
		public decimal TrainingRate { 
			get { return _pxl; }
			set { _pxl = value;} 
		}
		[DataMember]
		public decimal BeginningRate { 
			get { return _qcl; }
			set { _qcl = value;} 
		}
		[DataMember]
		public decimal InvoiceRate { 
			get { return _fpl; }
			set { _fpl = value;} 
		}
		[DataMember]
		public decimal ManageRate { 
			get { return _gll; }
			set { _gll = value;} 
		}
		[DataMember]
		public decimal PrescriptionRate { 
			get { return _yybll; }
			set { _yybll = value;} 
		}
		[DataMember]
		public string Remark { 
			get { return _bz; }
			set { _bz = value;} 
		}
		/// <summary>
		/// Grade and GradeName are stored separately. Setting Grade neither looks up nor updates
		/// GradeName, and the same holds for State, which has no paired name at all.
		/// </summary>
		[DataMember]
		public byte Grade { 
			get { return _sjjb; }
			set { _sjjb = value;} 
		}
		[DataMember]
		public string GradeName { 
			get { return _sjjbmc; }
			set { _sjjbmc = value;} 
		}
		[DataMember]
		public bool Verified { 
			get { return _sd; }
			set { _sd = value;} 
		}
		[DataMember]
		public string VerifierName { 
			get { return _sd_czyxm; }
			set { _sd_czyxm = value;} 
		}
		[DataMember]
		public byte State { 
			get { return _zt; }
			set { _zt = value;} 
		}
		[DataMember]
		public string DepartmentId { 
			get { return _dwid; }
			set { _dwid = value;} 
		}
		/// <summary>
		/// VersionDate, CreatedDate and last_modified must be set by the caller; the class never
		/// stamps the current time.
		/// </summary>
		[DataMember]
		public DateTime VersionDate { 
			get { return _bbh; }
			set { _bbh = value;} 
		}
		[DataMember]
		public string CreatorId { 
			get { return _cjczyid; }
			set { _cjczyid = value;} 
		}
		[DataMember]
		public string CreatorName { 
			get { return _cjczyxm; }
			set { _cjczyxm = value;} 
		}
		[DataMember]
		public DateTime CreatedDate { 
			get { return _scrq; }
			set { _scrq = value;} 
		}
		/// <summary>
		/// ModifierId and ModifierName read the _scczy* fields, while CreatorId and CreatorName
		/// read the _cjczy* fields. CreatedDate reads _scrq, which shares its prefix with the
		/// modifier fields rather than the creator fields.
		/// </summary>
		[DataMember]
		public string ModifierId { 
			get { return _scczyid; }
			set { _scczyid = value;} 
		}
		[DataMember]
		public string ModifierName { 
			get { return _scczyxm; }
			set { _scczyxm = value;} 
		}
		[DataMember]
		public string PeriodId { 
			get { return _jqid; }
			set { _jqid = value;} 
		}
		[DataMember]
		public DateTime last_modified { 
			get { return _last_modified; }
			set { _last_modified = value;} 
		}
		[DataMember]
		public int TzAvgTotal { 
			get { return _tz_pj_zj; }
			set { _tz_pj_zj = value;} 
		}
		[DataMember]
		public int ScAvgTotal { 
			get { return _sc_pj_zj; }
			set { _sc_pj_zj = value;} 
		}
		[DataMember]
		public int SgtzAvgTotal { 
			get { return _sgtz_pj_zj; }
			set { _sgtz_pj_zj = value;} 
		}
		[DataMember]
		public string StatisticsType { 
			get { return _tjlb; }
			set { _tjlb = value;} 
		}
		/// <summary>
		/// InsuranceFlag is a byte, not a bool, so it accepts any value from 0 to 255. Code
		/// treating it as a flag has to decide what non-zero values other than 1 mean.
		/// </summary>
		[DataMember]
		public byte InsuranceFlag { 
			get { return _bxxkz; }
			set { _bxxkz = value;} 
		}
		[DataMember]
		public byte AgeLevel { 
			get { return _nld; }
			set { _nld = value;} 
		}
		[DataMember]
		public DateTime StartDate { 
			get { return _qsrq; }
			set { _qsrq = value;} 
		}
		[DataMember]
		public DateTime EndDate { 
			get { return _zzrq; }
			set { _zzrq = value;} 
		}
		/// <summary>
		/// ClassCode and ClassName are set independently, so a record can carry a code and a name
		/// that do not correspond to each other.
		/// </summary>
		[DataMember]
		public byte ClassCode { 
			get { return _ja_dm; }
			set { _ja_dm = value;} 
		}
		[DataMember]
		public string ClassName { 
			get { return _ja_mc; }
			set { _ja_mc = value;} 
		}
	}
}
