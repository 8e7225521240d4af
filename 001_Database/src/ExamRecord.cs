/*
 * Holds one examination record as a flat set of private fields, each exposed through a public
 * get/set property marked as a data member so the whole object can be serialized as a data
 * contract. Every getter returns its field and every setter stores the incoming value as given, so
 * no member computes, validates, converts or links values to any other member. Fields start from
 * string.Empty, false or the shared values in eroStandComm.DefaultValue, so an object built with
 * new has no null strings until a caller assigns one. Properties can be filled in any order, and
 * no call depends on another having run first.
 */
using System;
using System.Runtime.Serialization;
namespace Database {
    /// <summary>
    /// The attribute sets no Name or Namespace, so the contract name is the class name and its
    /// namespace is derived from the CLR namespace Database. Renaming the class or moving it to
    /// another namespace changes the serialized contract, and peers built against the old one will
    /// no longer match it. Data contracts are opt-in: these private fields are not serialized
    /// themselves but only through the properties below that carry DataMember.
    /// </summary>
    [DataContract()]
    public class ExamRecord {
		/// <summary>
		/// Field initializers run only when the object is created with new. DataContractSerializer
		/// creates instances without running constructors or initializers, so after deserialization
		/// a member missing from the incoming data keeps its CLR default (null, 0, false or
		/// DateTime.MinValue) instead of the values assigned on these lines.
		/// </summary>
		private string _rzid = string.Empty;
		private string _czyid = string.Empty;
		private string _czyxm = string.Empty;
		/// <summary>
		/// DateTime is a value type and cannot hold null, so each date field starts from the shared
		/// DefaultValueForNullDate. Any check for an unset date has to compare against that same
		/// shared value rather than assume DateTime.MinValue, unless the two are known to be equal.
		/// </summary>
		private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _rzbz = string.Empty;
		private string _yhid = string.Empty;
		private string _tjid = string.Empty;
		private string _etid = string.Empty;
		private string _grid = string.Empty;
		private string _mzh = string.Empty;
		private DateTime _jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Byte fields hold only 0 to 255. Putting an int into one needs an explicit cast, and in
		/// an unchecked context (byte)300 wraps to 44, because 300 − 256 = 44, so a caller must
		/// range-check before assigning.
		/// </summary>
		private Byte _nl = eroStandComm.DefaultValue.DefaultValueForByte;
		private Byte _yl = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _sznl = string.Empty;
		/// <summary>
		/// Decimal fields start from the shared DefaultValueForDecimal, not from a literal, so
		/// every decimal measurement has the same initial value as other types that draw on
		/// eroStandComm.DefaultValue.
		/// </summary>
		private Decimal _tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _tz_lcpj1 = string.Empty;
		private string _tz_lcpj2 = string.Empty;
		private string _tz_bfpj1 = string.Empty;
		private string _tz_bfpj2 = string.Empty;
		private Decimal _sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _sc_lcpj1 = string.Empty;
		private string _sc_lcpj2 = string.Empty;
		private string _sc_bfpj1 = string.Empty;
		private string _sc_bfpj2 = string.Empty;
		private string _sgtz_lcpj1 = string.Empty;
		private string _sgtz_lcpj2 = string.Empty;
		private string _sgtz_bfpj1 = string.Empty;
		private string _sgtz_bfpj2 = string.Empty;
		private string _lcfybz = string.Empty;
		private string _bffybz = string.Empty;
		private Decimal _tw = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _tw_pj = string.Empty;
		private string _tgfypj = string.Empty;
		private string _ms = string.Empty;
		private string _ms_qt = string.Empty;
		private string _pf = string.Empty;
		private string _qx = string.Empty;
		private string _qx_dx = string.Empty;
		private string _jbbk = string.Empty;
		private string _ywg = string.Empty;
		private string _ewg = string.Empty;
		private string _sl = string.Empty;
		private string _tl_z = string.Empty;
		private string _tl_y = string.Empty;
		private string _bi = string.Empty;
		private string _yan_btt = string.Empty;
		private string _kq = string.Empty;
		private Byte _ys = eroStandComm.DefaultValue.DefaultValueForByte;
		private Byte _qc = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _xf = string.Empty;
		private string _xf_yc_mx = string.Empty;
		private string _fb = string.Empty;
		private string _jb = string.Empty;
		private string _sz = string.Empty;
		private string _bt = string.Empty;
		private string _bt_ycqk = string.Empty;
		private string _glb_zz = string.Empty;
		private string _glb_tz = string.Empty;
		private string _gmszq = string.Empty;
		private string _xtxkgjsc = string.Empty;
		/// <summary>
		/// short holds −32768 to 32767. This is the only Int16 field, and it takes its start value
		/// from DefaultValueForInt16.
		/// </summary>
		private short _xss = eroStandComm.DefaultValue.DefaultValueForInt16;
		private string _xss_pj = string.Empty;
		private string _fzjc_xcg_jg = string.Empty;
		private string _fzjc_wlys_jg = string.Empty;
		/// <summary>
		/// Boolean fields use a plain false literal instead of a shared default, so every flag
		/// starts cleared on construction and stays false after deserialization when the member is
		/// absent.
		/// </summary>
		private bool _gmd_jc = false;
		private string _gmd = string.Empty;
		private Decimal _hwhd = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _wyfs = string.Empty;
		/// <summary>
		/// Int fields take DefaultValueForInt. Numeric start values are read from
		/// eroStandComm.DefaultValue, so changing that class changes what an untouched record
		/// holds.
		/// </summary>
		private int _cnl = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _fstjpz = string.Empty;
		private int _wssd = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _fypg = string.Empty;
		private string _hbqk = string.Empty;
		private string _hbqk_mx = string.Empty;
		private string _qt = string.Empty;
		private string _jb_pd = string.Empty;
		private string _jb_xz = string.Empty;
		private bool _jb_qt = false;
		private string _jb_qt_mx = string.Empty;
		private string _jbsj = string.Empty;
		private string _qd_pd = string.Empty;
		private string _qd_xz = string.Empty;
		private bool _qd_qt = false;
		private string _qd_qt_mx = string.Empty;
		private string _qdsj = string.Empty;
		private string _jcjg = string.Empty;
		private string _ysyj = string.Empty;
		private string _zz = string.Empty;
		private string _zz_yy = string.Empty;
		private string _zz_jgks = string.Empty;
		private string _zdlr = string.Empty;
		private string _zyjkgl = string.Empty;
		private DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _xinqi = string.Empty;
		private string _yyfz = string.Empty;
		private string _yyys = string.Empty;
		private string _jcdwid = string.Empty;
		private string _jcdwmc = string.Empty;
		private string _jcysid = string.Empty;
		private string _jcys = string.Empty;
		private string _bjzt = string.Empty;
		private string _wg_tl_zuo = string.Empty;
		private string _wg_tl_you = string.Empty;
		private int _nl_jztl_yl = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _nl_jztl_sznl = string.Empty;
		private string _zd_glb = string.Empty;
		private string _zd_glb_hdqk = string.Empty;
		private string _yszd = string.Empty;
		private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _dwid = string.Empty;
		private string _jqid = string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private Decimal _hyjc_xss = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _hyjc_xss_pj = string.Empty;
		private bool _lssj = false;
		private Decimal _fzjc_hxbjs = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private Decimal _fzjc_hxbyj = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _fzjc_qt = string.Empty;
		private string _fzjc_hxbjs_pj = string.Empty;
		private string _fzjc_hxbyj_pj = string.Empty;
		private string _pf_mx = string.Empty;
		private string _ywg_mx = string.Empty;
		private string _ewg_mx = string.Empty;
		private string _kq_mx = string.Empty;
		private string _qb_mx = string.Empty;
		private string _sz_mx = string.Empty;
		private string _gmszq_yc = string.Empty;
		private string _hb_w = string.Empty;
		private bool _hb_fy = false;
		private Byte _hb_fy_cs = eroStandComm.DefaultValue.DefaultValueForByte;
		private bool _hb_fx = false;
		private Byte _hb_fx_cs = eroStandComm.DefaultValue.DefaultValueForByte;
		private bool _hb_ws = false;
		private Byte _hb_ws_cs = eroStandComm.DefaultValue.DefaultValueForByte;
		private bool _hb_qt = false;
		private string _hb_qt_mx = string.Empty;
		private Byte _hltj = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _fypg_mx = string.Empty;
		private Decimal _qx_dx1 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private Decimal _qx_dx2 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _bt_mx = string.Empty;
		private string _tz_lcpj6 = string.Empty;
		private string _sgtz_lcpj6 = string.Empty;
		private string _sc_lcpj6 = string.Empty;
		private bool _jkda_gf = false;
		private string _jkda_sdmc = string.Empty;
		private string _jkda_sd = string.Empty;
		private string _jkda_gfid = string.Empty;
		private Byte _jkda_sx = eroStandComm.DefaultValue.DefaultValueForByte;
		private bool _dhsf = false;
		private string _hyjc_xcg = string.Empty;
		private bool _hyjc_wlys = false;
		private bool _jw_jkjc_ysc = false;
		private string _bz = string.Empty;
		private string _kgjsc_yc = string.Empty;
		private DateTime _dhsf_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _lrdwid = string.Empty;
		private string _lrdwmc = string.Empty;
		private string _lrczyid = string.Empty;
		private string _lrczyxm = string.Empty;
		private bool _fzjc_hyjc = false;
		private bool _fzjc_yxjc = false;
		private bool _fzjc_xcg = false;
		private bool _fzjc_xcg_wb = false;
		private bool _fzjc_wlys_wb = false;
		private bool _fzjc_kgj = false;
		private bool _fzjc_gmd_wb = false;
		private bool _fzjc_kgj_wb = false;
		private string _fb_mx = string.Empty;
        /// <summary>
        /// The body is empty, so all initial state comes from the field initializers above. A
        /// deserialized object never passes through this constructor.
        /// </summary>
        public ExamRecord(){
        }
		 /// <summary>
		 /// DataMember has no Name here, so the serialized member name is the property name
		 /// RecordId itself, not the field name. Renaming a property changes its wire name. With no
		 /// Order set, members are written in ordinal alphabetical order of their names.
		 /// </summary>
		 [DataMember ()] 
		public string RecordId {
			 get{
				 return _rzid;
			 }

			 // The setter accepts null. The string.Empty start value lasts only until the first
			 // assignment, so readers of any string property still have to handle null.
			 set{
				_rzid = value;
			 }
		 }
		 [DataMember ()] 
		public string OperatorId {
			 get{
				 return _czyid;
			 }

			 set{
				_czyid = value;
			 }
		 }
		 [DataMember ()] 
		public string OperatorName {
			 get{
				 return _czyxm;
			 }

			 set{
				_czyxm = value;
			 }
		 }
		 [DataMember ()] 
		public DateTime RecordDate {
			 get{
				 return _rq;
			 }

			 set{
				_rq = value;
			 }
		 }
		 /// <summary>
		 /// Because ordering is ordinal, names starting with a lowercase letter (status,
		 /// fzjc_wlys_jg, jcysid, last_modified, fypg_mx, jkda_gfid, hyjc_wlys, lrdwid,
		 /// fzjc_wlys_wb) sort after every name starting with an uppercase letter. For example,
		 /// status is written after UserId.
		 /// </summary>
		 [DataMember ()] 
		public string status {
			 get{
				 return _status;
			 }

			 set{
				_status = value;
			 }
		 }
		 [DataMember ()] 
		public string RecordRemark {
			 get{
				 return _rzbz;
			 }

			 set{
				_rzbz = value;
			 }
		 }
		 [DataMember ()] 
		public string UserId {
			 get{
				 return _yhid;
			 }

			 set{
				_yhid = value;
			 }
		 }
		 [DataMember ()] 
		public string CheckupId {
			 get{
				 return _tjid;
			 }

			 set{
				_tjid = value;
			 }
		 }
		 [DataMember ()] 
		public string SubjectId {
			 get{
				 return _etid;
			 }

			 set{
				_etid = value;
			 }
		 }
		 [DataMember ()] 
		public string GroupId {
			 get{
				 return _grid;
			 }

			 set{
				_grid = value;
			 }
		 }
		 [DataMember ()] 
		public string OutpatientNo {
			 get{
				 return _mzh;
			 }

			 set{
				_mzh = value;
			 }
		 }
		 [DataMember ()] 
		public DateTime ExamDate {
			 get{
				 return _jcrq;
			 }

			 set{
				_jcrq = value;
			 }
		 }
		 /// <summary>
		 /// Age and AgeMonths are separate bytes that nothing normalizes. Age 1 with AgeMonths 14
		 /// is stored exactly as given, and the text in ActualAge is kept apart from both.
		 /// </summary>
		 [DataMember ()] 
		public byte Age {
			 get{
				 return _nl;
			 }

			 set{
				_nl = value;
			 }
		 }
		 [DataMember ()] 
		public byte AgeMonths {
			 get{
				 return _yl;
			 }

			 set{
				_yl = value;
			 }
		 }
		 [DataMember ()] 
		public string ActualAge {
			 get{
				 return _sznl;
			 }

			 set{
				_sznl = value;
			 }
		 }
		 /// <summary>
		 /// Weight and the rating strings that follow are independent. Assigning a new Weight does
		 /// not recompute WeightClinicalRating1, WeightPercentileRating1 or the others, so they
		 /// keep whatever was set before until a caller updates them.
		 /// </summary>
		 [DataMember ()] 
		public decimal Weight {
			 get{
				 return _tz;
			 }

			 set{
				_tz = value;
			 }
		 }
		 /// <summary>
		 /// The numbered rating slots (1, 2 and 6 for clinical, 1 and 2 for percentile) are
		 /// independent strings with no ordering or dependency between them. The same pattern
		 /// repeats for Height and HeightWeight.
		 /// </summary>
		 [DataMember ()] 
		public string WeightClinicalRating1 {
			 get{
				 return _tz_lcpj1;
			 }

			 set{
				_tz_lcpj1 = value;
			 }
		 }
		 [DataMember ()] 
		public string WeightClinicalRating2 {
			 get{
				 return _tz_lcpj2;
			 }

			 set{
				_tz_lcpj2 = value;
			 }
		 }
		 [DataMember ()] 
		public string WeightPercentileRating1 {
			 get{
				 return _tz_bfpj1;
			 }

			 set{
				_tz_bfpj1 = value;
			 }
		 }
		 [DataMember ()] 
		public string WeightPercentileRating2 {
			 get{
				 return _tz_bfpj2;
			 }

			 set{
				_tz_bfpj2 = value;
			 }
		 }
		 [DataMember ()] 
		public decimal Height {
			 get{
				 return _sc;
			 }

			 set{
				_sc = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightClinicalRating1 {
			 get{
				 return _sc_lcpj1;
			 }

			 set{
				_sc_lcpj1 = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightClinicalRating2 {
			 get{
				 return _sc_lcpj2;
			 }

			 set{
				_sc_lcpj2 = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightPercentileRating1 {
			 get{
				 return _sc_bfpj1;
			 }

			 set{
				_sc_bfpj1 = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightPercentileRating2 {
			 get{
				 return _sc_bfpj2;
			 }

			 set{
				_sc_bfpj2 = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightWeightClinicalRating1 {
			 get{
				 return _sgtz_lcpj1;
			 }

			 set{
				_sgtz_lcpj1 = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightWeightClinicalRating2 {
			 get{
				 return _sgtz_lcpj2;
			 }

			 set{
				_sgtz_lcpj2 = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightWeightPercentileRating1 {
			 get{
				 return _sgtz_bfpj1;
			 }

			 set{
				_sgtz_bfpj1 = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightWeightPercentileRating2 {
			 get{
				 return _sgtz_bfpj2;
			 }

			 set{
				_sgtz_bfpj2 = value;
			 }
		 }
		 /// <summary>
		 /// ClinicalNote and PercentileNote are free text beside the clinical and percentile rating
		 /// groups. No member fills or checks them against those ratings.
		 /// </summary>
		 [DataMember ()] 
		public string ClinicalNote {
			 get{
				 return _lcfybz;
			 }

			 set{
				_lcfybz = value;
			 }
		 }
		 [DataMember ()] 
		public string PercentileNote {
			 get{
				 return _bffybz;
			 }

			 set{
				_bffybz = value;
			 }
		 }
		 /// <summary>
		 /// HeadCircumference is a decimal, and HeadCircumferenceRating is a separate string that
		 /// does not follow it. The same value-plus-rating split applies to HeartRate and
		 /// LabBloodLevel further down.
		 /// </summary>
		 [DataMember ()] 
		public decimal HeadCircumference {
			 get{
				 return _tw;
			 }

			 set{
				_tw = value;
			 }
		 }
		 [DataMember ()] 
		public string HeadCircumferenceRating {
			 get{
				 return _tw_pj;
			 }

			 set{
				_tw_pj = value;
			 }
		 }
		 [DataMember ()] 
		public string PhysicalGrowthRating {
			 get{
				 return _tgfypj;
			 }

			 set{
				_tgfypj = value;
			 }
		 }
		 [DataMember ()] 
		public string MouthState {
			 get{
				 return _ms;
			 }

			 set{
				_ms = value;
			 }
		 }
		 [DataMember ()] 
		public string MouthStateOther {
			 get{
				 return _ms_qt;
			 }

			 set{
				_ms_qt = value;
			 }
		 }
		 [DataMember ()] 
		public string Skin {
			 get{
				 return _pf;
			 }

			 set{
				_pf = value;
			 }
		 }
		 /// <summary>
		 /// Fontanelle and FontanelleSize are strings, while FontanelleWidth and FontanelleLength
		 /// further down are decimals. No member keeps the string size and the two numbers
		 /// consistent, so a caller writing one form has to write the other itself.
		 /// </summary>
		 [DataMember ()] 
		public string Fontanelle {
			 get{
				 return _qx;
			 }

			 set{
				_qx = value;
			 }
		 }
		 [DataMember ()] 
		public string FontanelleSize {
			 get{
				 return _qx_dx;
			 }

			 set{
				_qx_dx = value;
			 }
		 }
		 [DataMember ()] 
		public string Diseases {
			 get{
				 return _jbbk;
			 }

			 set{
				_jbbk = value;
			 }
		 }
		 [DataMember ()] 
		public string EyeAppearance {
			 get{
				 return _ywg;
			 }

			 set{
				_ywg = value;
			 }
		 }
		 [DataMember ()] 
		public string EarAppearance {
			 get{
				 return _ewg;
			 }

			 set{
				_ewg = value;
			 }
		 }
		 [DataMember ()] 
		public string Vision {
			 get{
				 return _sl;
			 }

			 set{
				_sl = value;
			 }
		 }
		 [DataMember ()] 
		public string HearingLeft {
			 get{
				 return _tl_z;
			 }

			 set{
				_tl_z = value;
			 }
		 }
		 [DataMember ()] 
		public string HearingRight {
			 get{
				 return _tl_y;
			 }

			 set{
				_tl_y = value;
			 }
		 }
		 [DataMember ()] 
		public string Nose {
			 get{
				 return _bi;
			 }

			 set{
				_bi = value;
			 }
		 }
		 [DataMember ()] 
		public string Tonsils {
			 get{
				 return _yan_btt;
			 }

			 set{
				_yan_btt = value;
			 }
		 }
		 [DataMember ()] 
		public string OralCavity {
			 get{
				 return _kq;
			 }

			 set{
				_kq = value;
			 }
		 }
		 /// <summary>
		 /// Abdomen and Genitalia are bytes, not strings, so they carry a numeric code. This class
		 /// does not define what each code means or check its range within 0 to 255.
		 /// </summary>
		 [DataMember ()] 
		public byte Abdomen {
			 get{
				 return _ys;
			 }

			 set{
				_ys = value;
			 }
		 }
		 [DataMember ()] 
		public byte Genitalia {
			 get{
				 return _qc;
			 }

			 set{
				_qc = value;
			 }
		 }
		 /// <summary>
		 /// Heart and HeartAbnormalDetail form a summary-plus-detail pair. The detail string is
		 /// stored whatever the summary holds, and many other findings follow the same pairing with
		 /// Detail or Abnormal members.
		 /// </summary>
		 [DataMember ()] 
		public string Heart {
			 get{
				 return _xf;
			 }

			 set{
				_xf = value;
			 }
		 }
		 [DataMember ()] 
		public string HeartAbnormalDetail {
			 get{
				 return _xf_yc_mx;
			 }

			 set{
				_xf_yc_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string Lungs {
			 get{
				 return _fb;
			 }

			 set{
				_fb = value;
			 }
		 }
		 [DataMember ()] 
		public string Limbs {
			 get{
				 return _jb;
			 }

			 set{
				_jb = value;
			 }
		 }
		 [DataMember ()] 
		public string Spine {
			 get{
				 return _sz;
			 }

			 set{
				_sz = value;
			 }
		 }
		 [DataMember ()] 
		public string Musculoskeletal {
			 get{
				 return _bt;
			 }

			 set{
				_bt = value;
			 }
		 }
		 [DataMember ()] 
		public string MusculoskeletalAbnormal {
			 get{
				 return _bt_ycqk;
			 }

			 set{
				_bt_ycqk = value;
			 }
		 }
		 /// <summary>
		 /// JointsLeft and JointsRight are two separate strings, so one side can be filled and the
		 /// other left empty. HearingLeft and HearingRight, and the ExternalHearing pair, behave
		 /// the same way.
		 /// </summary>
		 [DataMember ()] 
		public string JointsLeft {
			 get{
				 return _glb_zz;
			 }

			 set{
				_glb_zz = value;
			 }
		 }
		 [DataMember ()] 
		public string JointsRight {
			 get{
				 return _glb_tz;
			 }

			 set{
				_glb_tz = value;
			 }
		 }
		 [DataMember ()] 
		public string GenitalExam {
			 get{
				 return _gmszq;
			 }

			 set{
				_gmszq = value;
			 }
		 }
		 [DataMember ()] 
		public string ScreenExam {
			 get{
				 return _xtxkgjsc;
			 }

			 set{
				_xtxkgjsc = value;
			 }
		 }
		 /// <summary>
		 /// HeartRate is the record's only short member. Values outside −32768 to 32767 cannot be
		 /// stored, and an unchecked cast from a larger int wraps silently.
		 /// </summary>
		 [DataMember ()] 
		public short HeartRate {
			 get{
				 return _xss;
			 }

			 set{
				_xss = value;
			 }
		 }
		 [DataMember ()] 
		public string HeartRateRating {
			 get{
				 return _xss_pj;
			 }

			 set{
				_xss_pj = value;
			 }
		 }
		 [DataMember ()] 
		public string AuxCbcResult {
			 get{
				 return _fzjc_xcg_jg;
			 }

			 set{
				_fzjc_xcg_jg = value;
			 }
		 }
		 [DataMember ()] 
		public string fzjc_wlys_jg {
			 get{
				 return _fzjc_wlys_jg;
			 }

			 set{
				_fzjc_wlys_jg = value;
			 }
		 }
		 /// <summary>
		 /// GmdChecked and GmdResult are not coupled. A result string can be present while the flag
		 /// is false, so readers must decide which of the two governs.
		 /// </summary>
		 [DataMember ()] 
		public bool GmdChecked {
			 get{
				 return _gmd_jc;
			 }

			 set{
				_gmd_jc = value;
			 }
		 }
		 [DataMember ()] 
		public string GmdResult {
			 get{
				 return _gmd;
			 }

			 set{
				_gmd = value;
			 }
		 }
		 [DataMember ()] 
		public decimal Hemoglobin {
			 get{
				 return _hwhd;
			 }

			 set{
				_hwhd = value;
			 }
		 }
		 [DataMember ()] 
		public string FeedingMethod {
			 get{
				 return _wyfs;
			 }

			 set{
				_wyfs = value;
			 }
		 }
		 /// <summary>
		 /// TeethCount and DevelopmentMilestone are ints with no range check, so negative values
		 /// are stored as given.
		 /// </summary>
		 [DataMember ()] 
		public int TeethCount {
			 get{
				 return _cnl;
			 }

			 set{
				_cnl = value;
			 }
		 }
		 [DataMember ()] 
		public string ComplementaryFoodPlan {
			 get{
				 return _fstjpz;
			 }

			 set{
				_fstjpz = value;
			 }
		 }
		 [DataMember ()] 
		public int DevelopmentMilestone {
			 get{
				 return _wssd;
			 }

			 set{
				_wssd = value;
			 }
		 }
		 [DataMember ()] 
		public string DevelopmentAssessment {
			 get{
				 return _fypg;
			 }

			 set{
				_fypg = value;
			 }
		 }
		 [DataMember ()] 
		public string AnemiaStatus {
			 get{
				 return _hbqk;
			 }

			 set{
				_hbqk = value;
			 }
		 }
		 [DataMember ()] 
		public string AnemiaStatusDetail {
			 get{
				 return _hbqk_mx;
			 }

			 set{
				_hbqk_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string Other {
			 get{
				 return _qt;
			 }

			 set{
				_qt = value;
			 }
		 }
		 [DataMember ()] 
		public string DiseaseDiagnosis {
			 get{
				 return _jb_pd;
			 }

			 set{
				_jb_pd = value;
			 }
		 }
		 [DataMember ()] 
		public string DiseaseType {
			 get{
				 return _jb_xz;
			 }

			 set{
				_jb_xz = value;
			 }
		 }
		 /// <summary>
		 /// Each Other flag has its own detail string (DiseaseOtherFlag with DiseaseOtherDetail,
		 /// CariesOtherFlag with CariesOtherDetail). Clearing a flag does not clear its detail.
		 /// </summary>
		 [DataMember ()] 
		public bool DiseaseOtherFlag {
			 get{
				 return _jb_qt;
			 }

			 set{
				_jb_qt = value;
			 }
		 }
		 [DataMember ()] 
		public string DiseaseOtherDetail {
			 get{
				 return _jb_qt_mx;
			 }

			 set{
				_jb_qt_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string DiseaseTime {
			 get{
				 return _jbsj;
			 }

			 set{
				_jbsj = value;
			 }
		 }
		 [DataMember ()] 
		public string CariesDiagnosis {
			 get{
				 return _qd_pd;
			 }

			 set{
				_qd_pd = value;
			 }
		 }
		 [DataMember ()] 
		public string CariesType {
			 get{
				 return _qd_xz;
			 }

			 set{
				_qd_xz = value;
			 }
		 }
		 [DataMember ()] 
		public bool CariesOtherFlag {
			 get{
				 return _qd_qt;
			 }

			 set{
				_qd_qt = value;
			 }
		 }
		 [DataMember ()] 
		public string CariesOtherDetail {
			 get{
				 return _qd_qt_mx;
			 }

			 set{
				_qd_qt_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string CariesTime {
			 get{
				 return _qdsj;
			 }

			 set{
				_qdsj = value;
			 }
		 }
		 [DataMember ()] 
		public string ExamResult {
			 get{
				 return _jcjg;
			 }

			 set{
				_jcjg = value;
			 }
		 }
		 [DataMember ()] 
		public string DoctorOpinion {
			 get{
				 return _ysyj;
			 }

			 set{
				_ysyj = value;
			 }
		 }
		 /// <summary>
		 /// Referral, ReferralReason and ReferralDepartment are three free strings. Setting
		 /// Referral does not require or reset the reason or department.
		 /// </summary>
		 [DataMember ()] 
		public string Referral {
			 get{
				 return _zz;
			 }

			 set{
				_zz = value;
			 }
		 }
		 [DataMember ()] 
		public string ReferralReason {
			 get{
				 return _zz_yy;
			 }

			 set{
				_zz_yy = value;
			 }
		 }
		 [DataMember ()] 
		public string ReferralDepartment {
			 get{
				 return _zz_jgks;
			 }

			 set{
				_zz_jgks = value;
			 }
		 }
		 [DataMember ()] 
		public string Recommendation {
			 get{
				 return _zdlr;
			 }

			 set{
				_zdlr = value;
			 }
		 }
		 [DataMember ()] 
		public string HealthManagement {
			 get{
				 return _zyjkgl;
			 }

			 set{
				_zyjkgl = value;
			 }
		 }
		 /// <summary>
		 /// AppointmentWeekday is not derived from AppointmentDate. Moving the appointment to
		 /// another day leaves the stored weekday text unchanged until a caller sets it too.
		 /// </summary>
		 [DataMember ()] 
		public DateTime AppointmentDate {
			 get{
				 return _yyrq;
			 }

			 set{
				_yyrq = value;
			 }
		 }
		 [DataMember ()] 
		public string AppointmentWeekday {
			 get{
				 return _xinqi;
			 }

			 set{
				_xinqi = value;
			 }
		 }
		 [DataMember ()] 
		public string FollowUpCheck {
			 get{
				 return _yyfz;
			 }

			 set{
				_yyfz = value;
			 }
		 }
		 [DataMember ()] 
		public string AppointmentDoctor {
			 get{
				 return _yyys;
			 }

			 set{
				_yyys = value;
			 }
		 }
		 /// <summary>
		 /// ExamUnitId and ExamUnitName are stored separately, as are jcysid and ExaminerName.
		 /// Nothing looks the name up from the id, so the two can disagree if only one is updated.
		 /// </summary>
		 [DataMember ()] 
		public string ExamUnitId {
			 get{
				 return _jcdwid;
			 }

			 set{
				_jcdwid = value;
			 }
		 }
		 [DataMember ()] 
		public string ExamUnitName {
			 get{
				 return _jcdwmc;
			 }

			 set{
				_jcdwmc = value;
			 }
		 }
		 [DataMember ()] 
		public string jcysid {
			 get{
				 return _jcysid;
			 }

			 set{
				_jcysid = value;
			 }
		 }
		 [DataMember ()] 
		public string ExaminerName {
			 get{
				 return _jcys;
			 }

			 set{
				_jcys = value;
			 }
		 }
		 /// <summary>
		 /// EditStatus (string), status (string) and RecordState (byte) are three separate status
		 /// members. None is derived from another.
		 /// </summary>
		 [DataMember ()] 
		public string EditStatus {
			 get{
				 return _bjzt;
			 }

			 set{
				_bjzt = value;
			 }
		 }
		 [DataMember ()] 
		public string ExternalHearingLeft {
			 get{
				 return _wg_tl_zuo;
			 }

			 set{
				_wg_tl_zuo = value;
			 }
		 }
		 [DataMember ()] 
		public string ExternalHearingRight {
			 get{
				 return _wg_tl_you;
			 }

			 set{
				_wg_tl_you = value;
			 }
		 }
		 /// <summary>
		 /// NutritionalMonths is an int, while AgeMonths is a byte. The two month counts have
		 /// different ranges and are not tied to each other.
		 /// </summary>
		 [DataMember ()] 
		public int NutritionalMonths {
			 get{
				 return _nl_jztl_yl;
			 }

			 set{
				_nl_jztl_yl = value;
			 }
		 }
		 [DataMember ()] 
		public string NutritionalActualAge {
			 get{
				 return _nl_jztl_sznl;
			 }

			 set{
				_nl_jztl_sznl = value;
			 }
		 }
		 [DataMember ()] 
		public string DiagnosisBoneType {
			 get{
				 return _zd_glb;
			 }

			 set{
				_zd_glb = value;
			 }
		 }
		 [DataMember ()] 
		public string DiagnosisBoneStatus {
			 get{
				 return _zd_glb_hdqk;
			 }

			 set{
				_zd_glb_hdqk = value;
			 }
		 }
		 [DataMember ()] 
		public string DoctorDiagnosis {
			 get{
				 return _yszd;
			 }

			 set{
				_yszd = value;
			 }
		 }
		 [DataMember ()] 
		public byte RecordState {
			 get{
				 return _zt;
			 }

			 set{
				_zt = value;
			 }
		 }
		 /// <summary>
		 /// UnitId and CommunityId are plain identifier strings. They are not checked against
		 /// ExamUnitId, lrdwid or any other unit member.
		 /// </summary>
		 [DataMember ()] 
		public string UnitId {
			 get{
				 return _dwid;
			 }

			 set{
				_dwid = value;
			 }
		 }
		 [DataMember ()] 
		public string CommunityId {
			 get{
				 return _jqid;
			 }

			 set{
				_jqid = value;
			 }
		 }
		 /// <summary>
		 /// last_modified is not updated when any property changes. It holds whatever the last
		 /// caller assigned, and it starts from the shared null-date value.
		 /// </summary>
		 [DataMember ()] 
		public DateTime last_modified {
			 get{
				 return _last_modified;
			 }

			 set{
				_last_modified = value;
			 }
		 }
		 [DataMember ()] 
		public decimal LabBloodLevel {
			 get{
				 return _hyjc_xss;
			 }

			 set{
				_hyjc_xss = value;
			 }
		 }
		 [DataMember ()] 
		public string LabBloodLevelRating {
			 get{
				 return _hyjc_xss_pj;
			 }

			 set{
				_hyjc_xss_pj = value;
			 }
		 }
		 /// <summary>
		 /// IsHistoryRecord is a plain flag. Setting it does not make any other member read-only.
		 /// </summary>
		 [DataMember ()] 
		public bool IsHistoryRecord {
			 get{
				 return _lssj;
			 }

			 set{
				_lssj = value;
			 }
		 }
		 /// <summary>
		 /// AuxRbcCount and AuxRbcIndex are decimals, each with a separate Rating string below. The
		 /// ratings do not follow changes to the numbers.
		 /// </summary>
		 [DataMember ()] 
		public decimal AuxRbcCount {
			 get{
				 return _fzjc_hxbjs;
			 }

			 set{
				_fzjc_hxbjs = value;
			 }
		 }
		 [DataMember ()] 
		public decimal AuxRbcIndex {
			 get{
				 return _fzjc_hxbyj;
			 }

			 set{
				_fzjc_hxbyj = value;
			 }
		 }
		 [DataMember ()] 
		public string AuxOther {
			 get{
				 return _fzjc_qt;
			 }

			 set{
				_fzjc_qt = value;
			 }
		 }
		 [DataMember ()] 
		public string AuxRbcCountRating {
			 get{
				 return _fzjc_hxbjs_pj;
			 }

			 set{
				_fzjc_hxbjs_pj = value;
			 }
		 }
		 [DataMember ()] 
		public string AuxRbcIndexRating {
			 get{
				 return _fzjc_hxbyj_pj;
			 }

			 set{
				_fzjc_hxbyj_pj = value;
			 }
		 }
		 [DataMember ()] 
		public string SkinDetail {
			 get{
				 return _pf_mx;
			 }

			 set{
				_pf_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string EyeDetail {
			 get{
				 return _ywg_mx;
			 }

			 set{
				_ywg_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string EarDetail {
			 get{
				 return _ewg_mx;
			 }

			 set{
				_ewg_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string OralDetail {
			 get{
				 return _kq_mx;
			 }

			 set{
				_kq_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string BodyDetail {
			 get{
				 return _qb_mx;
			 }

			 set{
				_qb_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string SpineDetail {
			 get{
				 return _sz_mx;
			 }

			 set{
				_sz_mx = value;
			 }
		 }
		 [DataMember ()] 
		public string GenitalExceptions {
			 get{
				 return _gmszq_yc;
			 }

			 set{
				_gmszq_yc = value;
			 }
		 }
		 [DataMember ()] 
		public string DeformityNote {
			 get{
				 return _hb_w;
			 }

			 set{
				_hb_w = value;
			 }
		 }
		 /// <summary>
		 /// Each Hb flag has its own byte count (HbFyPresent/HbFyCount, HbFxPresent/HbFxCount,
		 /// HbWsPresent/HbWsCount). A false flag with count 3 can be stored, and counts above 255
		 /// cannot.
		 /// </summary>
		 [DataMember ()] 
		public bool HbFyPresent {
			 get{
				 return _hb_fy;
			 }

			 set{
				_hb_fy = value;
			 }
		 }
		 [DataMember ()] 
		public byte HbFyCount {
			 get{
				 return _hb_fy_cs;
			 }

			 set{
				_hb_fy_cs = value;
			 }
		 }
		 [DataMember ()] 
		public bool HbFxPresent {
			 get{
				 return _hb_fx;
			 }

			 set{
				_hb_fx = value;
			 }
		 }
		 [DataMember ()] 
		public byte HbFxCount {
			 get{
				 return _hb_fx_cs;
			 }

			 set{
				_hb_fx_cs = value;
			 }
		 }
		 [DataMember ()] 
		public bool HbWsPresent {
			 get{
				 return _hb_ws;
			 }

			 set{
				_hb_ws = value;
			 }
		 }
		 [DataMember ()] 
		public byte HbWsCount {
			 get{
				 return _hb_ws_cs;
			 }

			 set{
				_hb_ws_cs = value;
			 }
		 }
		 [DataMember ()] 
		public bool HbOtherPresent {
			 get{
				 return _hb_qt;
			 }

			 set{
				_hb_qt = value;
			 }
		 }
		 [DataMember ()] 
		public string HbOtherDetail {
			 get{
				 return _hb_qt_mx;
			 }

			 set{
				_hb_qt_mx = value;
			 }
		 }
		 /// <summary>
		 /// HealthLevel is a byte code. Its meaning and allowed values are not defined in this
		 /// class.
		 /// </summary>
		 [DataMember ()] 
		public byte HealthLevel {
			 get{
				 return _hltj;
			 }

			 set{
				_hltj = value;
			 }
		 }
		 [DataMember ()] 
		public string fypg_mx {
			 get{
				 return _fypg_mx;
			 }

			 set{
				_fypg_mx = value;
			 }
		 }
		 [DataMember ()] 
		public decimal FontanelleWidth {
			 get{
				 return _qx_dx1;
			 }

			 set{
				_qx_dx1 = value;
			 }
		 }
		 [DataMember ()] 
		public decimal FontanelleLength {
			 get{
				 return _qx_dx2;
			 }

			 set{
				_qx_dx2 = value;
			 }
		 }
		 [DataMember ()] 
		public string MusculoskeletalDetail {
			 get{
				 return _bt_mx;
			 }

			 set{
				_bt_mx = value;
			 }
		 }
		 /// <summary>
		 /// The slot-6 ratings for Weight, HeightWeight and Height follow the same rules as slots 1
		 /// and 2: independent strings that no other member reads or writes.
		 /// </summary>
		 [DataMember ()] 
		public string WeightClinicalRating6 {
			 get{
				 return _tz_lcpj6;
			 }

			 set{
				_tz_lcpj6 = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightWeightClinicalRating6 {
			 get{
				 return _sgtz_lcpj6;
			 }

			 set{
				_sgtz_lcpj6 = value;
			 }
		 }
		 [DataMember ()] 
		public string HeightClinicalRating6 {
			 get{
				 return _sc_lcpj6;
			 }

			 set{
				_sc_lcpj6 = value;
			 }
		 }
		 /// <summary>
		 /// HealthRecordArchived, HealthRecordDistrictName, HealthRecordDistrict, jkda_gfid and
		 /// HealthRecordOrder are separate members. Setting the flag does not require the district
		 /// or id strings to be filled.
		 /// </summary>
		 [DataMember ()] 
		public bool HealthRecordArchived {
			 get{
				 return _jkda_gf;
			 }

			 set{
				_jkda_gf = value;
			 }
		 }
		 [DataMember ()] 
		public string HealthRecordDistrictName {
			 get{
				 return _jkda_sdmc;
			 }

			 set{
				_jkda_sdmc = value;
			 }
		 }
		 [DataMember ()] 
		public string HealthRecordDistrict {
			 get{
				 return _jkda_sd;
			 }

			 set{
				_jkda_sd = value;
			 }
		 }
		 [DataMember ()] 
		public string jkda_gfid {
			 get{
				 return _jkda_gfid;
			 }

			 set{
				_jkda_gfid = value;
			 }
		 }
		 [DataMember ()] 
		public byte HealthRecordOrder {
			 get{
				 return _jkda_sx;
			 }

			 set{
				_jkda_sx = value;
			 }
		 }
		 /// <summary>
		 /// IsVisited and VisitDate are not linked. Setting the flag leaves VisitDate at its prior
		 /// value, which may still be the shared null-date default.
		 /// </summary>
		 [DataMember ()] 
		public bool IsVisited {
			 get{
				 return _dhsf;
			 }

			 set{
				_dhsf = value;
			 }
		 }
		 [DataMember ()] 
		public string LabBloodCountResult {
			 get{
				 return _hyjc_xcg;
			 }

			 set{
				_hyjc_xcg = value;
			 }
		 }
		 [DataMember ()] 
		public bool hyjc_wlys {
			 get{
				 return _hyjc_wlys;
			 }

			 set{
				_hyjc_wlys = value;
			 }
		 }
		 [DataMember ()] 
		public bool IsHealthCheckExempt {
			 get{
				 return _jw_jkjc_ysc;
			 }

			 set{
				_jw_jkjc_ysc = value;
			 }
		 }
		 [DataMember ()] 
		public string Remarks {
			 get{
				 return _bz;
			 }

			 set{
				_bz = value;
			 }
		 }
		 [DataMember ()] 
		public string SpecialExamException {
			 get{
				 return _kgjsc_yc;
			 }

			 set{
				_kgjsc_yc = value;
			 }
		 }
		 [DataMember ()] 
		public DateTime VisitDate {
			 get{
				 return _dhsf_sj;
			 }

			 set{
				_dhsf_sj = value;
			 }
		 }
		 /// <summary>
		 /// The entry members (lrdwid, EnterUnitName, EnterOperatorId, EnterOperatorName) are kept
		 /// apart from OperatorId and OperatorName. Filling one set does not copy into the other.
		 /// </summary>
		 [DataMember ()] 
		public string lrdwid {
			 get{
				 return _lrdwid;
			 }

			 set{
				_lrdwid = value;
			 }
		 }
		 [DataMember ()] 
		public string EnterUnitName {
			 get{
				 return _lrdwmc;
			 }

			 set{
				_lrdwmc = value;
			 }
		 }
		 [DataMember ()] 
		public string EnterOperatorId {
			 get{
				 return _lrczyid;
			 }

			 set{
				_lrczyid = value;
			 }
		 }
		 [DataMember ()] 
		public string EnterOperatorName {
			 get{
				 return _lrczyxm;
			 }

			 set{
				_lrczyxm = value;
			 }
		 }
		 /// <summary>
		 /// The Aux flags come in request-and-completed pairs (AuxCbcFlag/AuxCbcCompleted,
		 /// AuxKgjFlag/AuxKgjCompleted). A completed flag can be true while its request flag is
		 /// false, since nothing checks the combination.
		 /// </summary>
		 [DataMember ()] 
		public bool AuxLabFlag {
			 get{
				 return _fzjc_hyjc;
			 }

			 set{
				_fzjc_hyjc = value;
			 }
		 }
		 [DataMember ()] 
		public bool AuxImagingFlag {
			 get{
				 return _fzjc_yxjc;
			 }

			 set{
				_fzjc_yxjc = value;
			 }
		 }
		 [DataMember ()] 
		public bool AuxCbcFlag {
			 get{
				 return _fzjc_xcg;
			 }

			 set{
				_fzjc_xcg = value;
			 }
		 }
		 [DataMember ()] 
		public bool AuxCbcCompleted {
			 get{
				 return _fzjc_xcg_wb;
			 }

			 set{
				_fzjc_xcg_wb = value;
			 }
		 }
		 [DataMember ()] 
		public bool fzjc_wlys_wb {
			 get{
				 return _fzjc_wlys_wb;
			 }

			 set{
				_fzjc_wlys_wb = value;
			 }
		 }
		 [DataMember ()] 
		public bool AuxKgjFlag {
			 get{
				 return _fzjc_kgj;
			 }

			 set{
				_fzjc_kgj = value;
			 }
		 }
		 [DataMember ()] 
		public bool AuxGmdCompleted {
			 get{
				 return _fzjc_gmd_wb;
			 }

			 set{
				_fzjc_gmd_wb = value;
			 }
		 }
		 [DataMember ()] 
		public bool AuxKgjCompleted {
			 get{
				 return _fzjc_kgj_wb;
			 }

			 set{
				_fzjc_kgj_wb = value;
			 }
		 }
		 /// <summary>
		 /// LungsDetail pairs with Lungs in the same summary-plus-detail pattern. As with every
		 /// member here, the value round-trips unchanged through serialization under its property
		 /// name.
		 /// </summary>
		 [DataMember ()] 
		public string LungsDetail {
			 get{
				 return _fb_mx;
			 }

			 set{
				_fb_mx = value;
			 }
		 }

	}
} // end namespace Database
