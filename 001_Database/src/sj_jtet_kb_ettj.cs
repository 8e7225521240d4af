/*
 * Defines a flat, serializable record: each value lives in a private field with an initial value,
 * and each field is exposed through a public property that only reads or writes it and carries a
 * DataMember attribute. Data enters and leaves only through those properties. Calling code sets
 * them, or a data contract serializer fills them, and the serializer works through the properties
 * rather than the fields. No member depends on another, nothing is validated, and calls may come
 * in any order. The attribute arguments fix the wire names, falling back to the property name
 * where no Name is given, so the CLR names alone do not define the format.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;
namespace Database {
    /// <summary>
    /// The contract namespace is set explicitly and does not follow the CLR namespace Database, so
    /// moving the class to another CLR namespace keeps the wire format, while changing this string
    /// stops data written under the old one from matching. With no Name argument, the contract type
    /// name is the class name itself, so renaming the class changes it.
    /// </summary>
    [DataContract(Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class sj_jtet_kb_ettj {
        /// <summary>
        /// Every string field starts as an empty string, so a freshly constructed instance never
        /// returns null from a string getter; the setters accept null, however, and
        /// DataContractSerializer, which creates instances without running field initializers,
        /// leaves a string absent from the input as null.
        /// </summary>
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _etid = string.Empty;
        private string _tjlb = string.Empty;
        private string _yeyid = string.Empty;
        private string _yeybm = string.Empty;
        private string _yeymc = string.Empty;
        private string _bjid = string.Empty;
        private string _bjmc = string.Empty;
        private string _yey_dqid = string.Empty;
        private string _yey_xian = string.Empty;
        private string _yey_xiang = string.Empty;
        private string _yey_cun = string.Empty;
        private string _bjxh = string.Empty;
        private string _bm = string.Empty;
        private string _xm = string.Empty;
        private string _xb = string.Empty;
        private string _cxfl = string.Empty;
        /// <summary>
        /// Boolean fields start false, which is also the CLR default, so for them a value absent
        /// from serialized input and a freshly constructed instance agree.
        /// </summary>
        private bool _lddl = false;
        /// <summary>
        /// DateTime cannot hold null, so dates start at DefaultValue.DefaultValueForNullDate; code
        /// testing whether a date was assigned has to compare against that same member, and an
        /// instance produced by DataContractSerializer with the element absent holds
        /// DateTime.MinValue instead, because initializers do not run there.
        /// </summary>
        private DateTime _csrq = DefaultValue.DefaultValueForNullDate;
        private DateTime _tjrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Byte fields hold 0 to 255 and start from DefaultValue.DefaultValueForByte; a caller
        /// converting an int must cast, and in the default unchecked context the cast wraps, for
        /// example 300 becomes 44 (300 minus 256).
        /// </summary>
        private byte _yl = DefaultValue.DefaultValueForByte;
        private byte _nl = DefaultValue.DefaultValueForByte;
        private string _sznl = string.Empty;
        private string _jws = string.Empty;
        private string _gms = string.Empty;
        /// <summary>
        /// Each decimal measurement and the string fields that share its prefix, such as _tz and
        /// _tz_lcpj1, are separate fields; nothing in this class derives one from the other, so
        /// updating one leaves the other as it was.
        /// </summary>
        private decimal _tz = DefaultValue.DefaultValueForDecimal;
        private string _tz_lcpj1 = string.Empty;
        private string _tz_lcpj2 = string.Empty;
        private decimal _sc = DefaultValue.DefaultValueForDecimal;
        private string _sc_lcpj1 = string.Empty;
        private string _sc_lcpj2 = string.Empty;
        private string _sgtz_lcpj1 = string.Empty;
        private string _sgtz_lcpj2 = string.Empty;
        private string _lcfybz = string.Empty;
        private string _tgfypj = string.Empty;
        private string _glb_tz = string.Empty;
        /// <summary>
        /// The left and right values are separate decimals with no link between them; each keeps
        /// DefaultValue.DefaultValueForDecimal until it is assigned.
        /// </summary>
        private decimal _wg_yan_sl_zuo = DefaultValue.DefaultValueForDecimal;
        private decimal _wg_yan_sl_you = DefaultValue.DefaultValueForDecimal;
        private string _wg_er_tlsc = string.Empty;
        private byte _wg_kq_ys = DefaultValue.DefaultValueForByte;
        private string _jcys_wg = string.Empty;
        private string _nk_xf = string.Empty;
        private string _nk_fb = string.Empty;
        private string _jcys_nk = string.Empty;
        private string _tgjc_qt = string.Empty;
        /// <summary>
        /// _xss is the only int field; it starts from DefaultValue.DefaultValueForInt and is
        /// followed by the string _xss_pj, which is stored on its own and never computed from it.
        /// </summary>
        private int _xss = DefaultValue.DefaultValueForInt;
        private string _xss_pj = string.Empty;
        private string _jcys_fzjc = string.Empty;
        private string _jb_pd = string.Empty;
        private string _jb_xz = string.Empty;
        /// <summary>
        /// A _qt flag and its _qt_mx detail text are independent: the class neither clears the text
        /// when the flag becomes false nor requires text when it is true. The same holds for
        /// _qd_qt, _hb_qt and _hyjc_qt.
        /// </summary>
        private bool _jb_qt = false;
        private string _jb_qt_mx = string.Empty;
        private string _jbsj = string.Empty;
        private string _qd_pd = string.Empty;
        private string _qd_xz = string.Empty;
        private bool _qd_qt = false;
        private string _qd_qt_mx = string.Empty;
        private string _qdsj = string.Empty;
        private bool _gwe = false;
        private string _jcjg = string.Empty;
        private string _ysjl = string.Empty;
        private string _jcdwid = string.Empty;
        private string _jcdwmc = string.Empty;
        private string _jcys_zj = string.Empty;
        private string _bjzd = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        /// <summary>
        /// _bbh is typed DateTime like the audit dates that follow; the class never compares or
        /// orders these timestamps, so any rule linking creation, update and deletion dates has to
        /// be kept by callers.
        /// </summary>
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _jqid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private bool _tb_ysc = false;
        private bool _bxhj = false;
        private bool _bj = false;
        private DateTime _bjsj = DefaultValue.DefaultValueForNullDate;
        private string _hkfl = string.Empty;
        private string _hjfl = string.Empty;
        private byte _qc = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Each auxiliary measurement is a decimal followed by a _pj string, the same pattern as
        /// the growth fields above, and the two halves are likewise unrelated in code.
        /// </summary>
        private decimal _fzjc_xcg_hxbjs = DefaultValue.DefaultValueForDecimal;
        private string _fzjc_xcg_hxbjs_pj = string.Empty;
        private decimal _fzjc_xcg_hxbyj = DefaultValue.DefaultValueForDecimal;
        private string _fzjc_xcg_hxbyj_pj = string.Empty;
        private string _pf = string.Empty;
        private string _wg_yan_zuo = string.Empty;
        private string _wg_yan_you = string.Empty;
        private string _wg_er_zuo = string.Empty;
        private string _wg_er_you = string.Empty;
        private string _nk_tl = string.Empty;
        private string _nk_xk = string.Empty;
        private string _nk_yan = string.Empty;
        private string _nk_gp = string.Empty;
        private string _jzsz = string.Empty;
        private string _wszq = string.Empty;
        private string _tz_lcpj6 = string.Empty;
        private string _sc_lcpj6 = string.Empty;
        private string _sgtz_lcpj6 = string.Empty;
        /// <summary>
        /// _hb_fy, _hb_fx and _hb_ws are each followed by a byte count, while _hb_w has none; a
        /// flag and its count are independent, so a count can stay non-zero while its flag is false
        /// unless callers prevent it.
        /// </summary>
        private bool _hb_w = false;
        private bool _hb_fy = false;
        private byte _hb_fy_cs = DefaultValue.DefaultValueForByte;
        private bool _hb_fx = false;
        private byte _hb_fx_cs = DefaultValue.DefaultValueForByte;
        private bool _hb_ws = false;
        private byte _hb_ws_cs = DefaultValue.DefaultValueForByte;
        private bool _hb_qt = false;
        private string _hb_qt_mx = string.Empty;
        private string _fypg = string.Empty;
        private string _fypg_mx = string.Empty;
        private string _zz = string.Empty;
        private string _zz_yy = string.Empty;
        private string _zz_jgks = string.Empty;
        private string _zdlr = string.Empty;
        /// <summary>
        /// _jkda_gf is a flag with an id string _jkda_gfid beside it; nothing here clears the id
        /// when the flag is false or checks one against the other.
        /// </summary>
        private bool _jkda_gf = false;
        private string _jkda_gfid = string.Empty;
        private byte _jkda_sx = DefaultValue.DefaultValueForByte;
        private string _jkda_sdmc = string.Empty;
        private string _jkda_sd = string.Empty;
        private decimal _fzjc_basajszym = DefaultValue.DefaultValueForDecimal;
        private string _fzjc_basajszym_pj = string.Empty;
        private string _nf = string.Empty;
        private string _jj = string.Empty;
        private string _xq = string.Empty;
        private string _bjlb = string.Empty;
        private string _hyjc_xcg = string.Empty;
        private bool _hyjc_wlys = false;
        private bool _hyjc_qt = false;
        private string _hyjc_qt_mx = string.Empty;
        private string _ms = string.Empty;
        private string _ms_qt = string.Empty;
        private string _pf_yc = string.Empty;
        private string _wg_yan_ywg = string.Empty;
        private string _wg_yan_slsc = string.Empty;
        private string _wg_er_ewg = string.Empty;
        private string _wg_bi = string.Empty;
        private string _wg_bi_yc = string.Empty;
        private string _wg_yanbtt = string.Empty;
        private string _jbbk = string.Empty;
        private string _jbbk_mx = string.Empty;
        private string _nk_xing = string.Empty;
        private string _nk_fei = string.Empty;
        private string _nk_fb_yc = string.Empty;
        private string _jzsz_yc = string.Empty;
        private string _bt = string.Empty;
        private string _bt_yc = string.Empty;
        private decimal _hwhd = DefaultValue.DefaultValueForDecimal;
        private string _bjbm = string.Empty;
        private string _bjlx = string.Empty;
        private string _mzh = string.Empty;
        /// <summary>
        /// _gwe_lasj with _gwe_laczy and _gwe_qxlasj with _gwe_qxlaczy are two date-plus-text pairs
        /// tied to _gwe only by prefix; the class does not fill or reset them when _gwe changes.
        /// </summary>
        private DateTime _gwe_lasj = DefaultValue.DefaultValueForNullDate;
        private string _gwe_laczy = string.Empty;
        private DateTime _gwe_qxlasj = DefaultValue.DefaultValueForNullDate;
        private string _gwe_qxlaczy = string.Empty;
        private decimal _hyjc_vd = DefaultValue.DefaultValueForDecimal;
        private string _hyjc_vd_jg = string.Empty;
        private string _lrr = string.Empty;
        private bool _kq_tf = false;
        private string _xlcp = string.Empty;
        private string _lxdh = string.Empty;
        private byte _wg_kq_zly = DefaultValue.DefaultValueForByte;
        private string _wg_kq_qt = string.Empty;
        private decimal _xqcdz = DefaultValue.DefaultValueForDecimal;
        private string _xqcdz_pj = string.Empty;
        private decimal _tong = DefaultValue.DefaultValueForDecimal;
        private string _tong_pj = string.Empty;
        private decimal _xing = DefaultValue.DefaultValueForDecimal;
        private string _xing_pj = string.Empty;
        private decimal _gai = DefaultValue.DefaultValueForDecimal;
        private string _gai_pj = string.Empty;
        private decimal _mei = DefaultValue.DefaultValueForDecimal;
        private string _mei_pj = string.Empty;
        private decimal _tie = DefaultValue.DefaultValueForDecimal;
        private string _tie_pj = string.Empty;
        private string _ygbmky = string.Empty;
        private string _ygbmky_pj = string.Empty;
        private string _ygbmkt = string.Empty;
        private string _ygbmkt_pj = string.Empty;
        /// <summary>
        /// _yyrq is the last date field and starts from DefaultValue.DefaultValueForNullDate like
        /// the others; _xinqi is plain text and is not derived from it.
        /// </summary>
        private DateTime _yyrq = DefaultValue.DefaultValueForNullDate;
        private string _xinqi = string.Empty;
        /// <summary>
        /// Each property passes straight through to its field with no checks, so any value,
        /// including a null string, is stored as given. The Name argument makes the serialized key
        /// the field's short name while the CLR property is named differently; renaming the
        /// property keeps the format, but changing Name breaks exchange with existing data. With no
        /// Order set, DataContractSerializer writes members sorted alphabetically by data member
        /// name rather than in declaration order, and when reading XML it expects that order.
        /// </summary>
        [DataMember(Name = "yhid")] public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember(Name = "sjid")] public string ScreeningId { get { return _sjid; } set { _sjid = value; } }
        [DataMember(Name = "etid")] public string ChildId { get { return _etid; } set { _etid = value; } }
        [DataMember(Name = "tjlb")] public string ExamType { get { return _tjlb; } set { _tjlb = value; } }
        [DataMember(Name = "yeyid")] public string KindergartenId { get { return _yeyid; } set { _yeyid = value; } }
        [DataMember(Name = "yeybm")] public string KindergartenCode { get { return _yeybm; } set { _yeybm = value; } }
        [DataMember(Name = "yeymc")] public string KindergartenName { get { return _yeymc; } set { _yeymc = value; } }
        [DataMember(Name = "bjid")] public string ClassId { get { return _bjid; } set { _bjid = value; } }
        [DataMember(Name = "bjmc")] public string ClassName { get { return _bjmc; } set { _bjmc = value; } }
        [DataMember(Name = "yey_dqid")] public string RegionId { get { return _yey_dqid; } set { _yey_dqid = value; } }
        /// <summary>
        /// No Name is given here, so the wire key is the property name yey_xian itself; renaming
        /// this property changes the format, unlike the named members around it. The same applies
        /// to yey_xiang on the next line.
        /// </summary>
        [DataMember] public string yey_xian { get { return _yey_xian; } set { _yey_xian = value; } }
        [DataMember] public string yey_xiang { get { return _yey_xiang; } set { _yey_xiang = value; } }
        [DataMember(Name = "yey_cun")] public string VillageName { get { return _yey_cun; } set { _yey_cun = value; } }
        [DataMember(Name = "bjxh")] public string ClassNumber { get { return _bjxh; } set { _bjxh = value; } }
        [DataMember(Name = "bm")] public string Department { get { return _bm; } set { _bm = value; } }
        [DataMember(Name = "xm")] public string ChildName { get { return _xm; } set { _xm = value; } }
        [DataMember(Name = "xb")] public string Gender { get { return _xb; } set { _xb = value; } }
        [DataMember(Name = "cxfl")] public string QueryCategory { get { return _cxfl; } set { _cxfl = value; } }
        /// <summary>
        /// EmitDefaultValue is left at its default of true on every member, so a false boolean, an
        /// empty string or a zero number is still written out rather than omitted.
        /// </summary>
        [DataMember(Name = "lddl")] public bool IsLeftBehind { get { return _lddl; } set { _lddl = value; } }
        /// <summary>
        /// The DateTime properties store whatever Kind the caller assigns; nothing here converts to
        /// UTC or local time, so the serialized text follows the Kind that was set.
        /// </summary>
        [DataMember(Name = "csrq")] public DateTime BirthDate { get { return _csrq; } set { _csrq = value; } }
        [DataMember(Name = "tjrq")] public DateTime ExamDate { get { return _tjrq; } set { _tjrq = value; } }
        /// <summary>
        /// AgeYears and AgeMonths are bytes set independently of BirthDate and ExamDate; nothing
        /// here computes them from any date, so a caller changing a date has to update these itself
        /// if they should agree.
        /// </summary>
        [DataMember(Name = "yl")] public byte AgeYears { get { return _yl; } set { _yl = value; } }
        [DataMember(Name = "nl")] public byte AgeMonths { get { return _nl; } set { _nl = value; } }
        [DataMember(Name = "sznl")] public string AgeText { get { return _sznl; } set { _sznl = value; } }
        [DataMember(Name = "jws")] public string PastHistory { get { return _jws; } set { _jws = value; } }
        [DataMember(Name = "gms")] public string AllergyHistory { get { return _gms; } set { _gms = value; } }
        /// <summary>
        /// The setters of Weight and Height touch only their own decimal, so changing either number
        /// leaves the matching _lcpj1, _lcpj2 and _lcpj6 strings as they were until the caller
        /// resets them.
        /// </summary>
        [DataMember(Name = "tz")] public decimal Weight { get { return _tz; } set { _tz = value; } }
        [DataMember(Name = "tz_lcpj1")] public string WeightEvaluation { get { return _tz_lcpj1; } set { _tz_lcpj1 = value; } }
        [DataMember(Name = "tz_lcpj2")] public string WeightEvaluationAlt { get { return _tz_lcpj2; } set { _tz_lcpj2 = value; } }
        [DataMember(Name = "sc")] public decimal Height { get { return _sc; } set { _sc = value; } }
        [DataMember(Name = "sc_lcpj1")] public string HeightEvaluation { get { return _sc_lcpj1; } set { _sc_lcpj1 = value; } }
        [DataMember(Name = "sc_lcpj2")] public string HeightEvaluationAlt { get { return _sc_lcpj2; } set { _sc_lcpj2 = value; } }
        [DataMember(Name = "sgtz_lcpj1")] public string HeightWeightEvaluation { get { return _sgtz_lcpj1; } set { _sgtz_lcpj1 = value; } }
        [DataMember(Name = "sgtz_lcpj2")] public string HeightWeightEvaluationAlt { get { return _sgtz_lcpj2; } set { _sgtz_lcpj2 = value; } }
        [DataMember(Name = "lcfybz")] public string ClinicalNote { get { return _lcfybz; } set { _lcfybz = value; } }
        [DataMember(Name = "tgfypj")] public string PhysicalEvaluation { get { return _tgfypj; } set { _tgfypj = value; } }
        [DataMember(Name = "glb_tz")] public string BoneNote { get { return _glb_tz; } set { _glb_tz = value; } }
        /// <summary>
        /// EyeVisionLeft and EyeVisionRight are decimals, so a value such as 4.9 or 0.1 is held
        /// exactly in base ten rather than approximated as a double would be.
        /// </summary>
        [DataMember(Name = "wg_yan_sl_zuo")] public decimal EyeVisionLeft { get { return _wg_yan_sl_zuo; } set { _wg_yan_sl_zuo = value; } }
        [DataMember(Name = "wg_yan_sl_you")] public decimal EyeVisionRight { get { return _wg_yan_sl_you; } set { _wg_yan_sl_you = value; } }
        [DataMember(Name = "wg_er_tlsc")] public string HearingScreening { get { return _wg_er_tlsc; } set { _wg_er_tlsc = value; } }
        /// <summary>
        /// OralHygiene is a byte: when serialized input holds a number outside 0 to 255,
        /// deserialization fails instead of wrapping the value as an unchecked cast in code would.
        /// </summary>
        [DataMember(Name = "wg_kq_ys")] public byte OralHygiene { get { return _wg_kq_ys; } set { _wg_kq_ys = value; } }
        /// <summary>
        /// jcys_wg has no Name argument, so its key is the property name; jcys_nk and jcys_zj below
        /// work the same way.
        /// </summary>
        [DataMember] public string jcys_wg { get { return _jcys_wg; } set { _jcys_wg = value; } }
        [DataMember(Name = "nk_xf")] public string InternalHeartLung { get { return _nk_xf; } set { _nk_xf = value; } }
        [DataMember(Name = "nk_fb")] public string InternalAbdomen { get { return _nk_fb; } set { _nk_fb = value; } }
        [DataMember] public string jcys_nk { get { return _jcys_nk; } set { _jcys_nk = value; } }
        [DataMember(Name = "tgjc_qt")] public string PhysicalOtherFindings { get { return _tgjc_qt; } set { _tgjc_qt = value; } }
        /// <summary>
        /// Grade is the only int-typed property; GradeEvaluation beside it is a separate string and
        /// is not derived from the number.
        /// </summary>
        [DataMember(Name = "xss")] public int Grade { get { return _xss; } set { _xss = value; } }
        [DataMember(Name = "xss_pj")] public string GradeEvaluation { get { return _xss_pj; } set { _xss_pj = value; } }
        [DataMember(Name = "jcys_fzjc")] public string ExaminerAuxiliary { get { return _jcys_fzjc; } set { _jcys_fzjc = value; } }
        [DataMember(Name = "jb_pd")] public string DiseaseJudgment { get { return _jb_pd; } set { _jb_pd = value; } }
        [DataMember(Name = "jb_xz")] public string DiseaseCurrent { get { return _jb_xz; } set { _jb_xz = value; } }
        [DataMember(Name = "jb_qt")] public bool DiseaseOther { get { return _jb_qt; } set { _jb_qt = value; } }
        [DataMember(Name = "jb_qt_mx")] public string DiseaseOtherDetail { get { return _jb_qt_mx; } set { _jb_qt_mx = value; } }
        [DataMember(Name = "jbsj")] public string DiseaseDate { get { return _jbsj; } set { _jbsj = value; } }
        [DataMember(Name = "qd_pd")] public string CariesJudgment { get { return _qd_pd; } set { _qd_pd = value; } }
        [DataMember(Name = "qd_xz")] public string CariesCurrent { get { return _qd_xz; } set { _qd_xz = value; } }
        [DataMember(Name = "qd_qt")] public bool CariesOther { get { return _qd_qt; } set { _qd_qt = value; } }
        [DataMember(Name = "qd_qt_mx")] public string CariesOtherDetail { get { return _qd_qt_mx; } set { _qd_qt_mx = value; } }
        [DataMember(Name = "qdsj")] public string CariesDate { get { return _qdsj; } set { _qdsj = value; } }
        [DataMember(Name = "gwe")] public bool IsAbnormal { get { return _gwe; } set { _gwe = value; } }
        [DataMember(Name = "jcjg")] public string ExamResult { get { return _jcjg; } set { _jcjg = value; } }
        [DataMember(Name = "ysjl")] public string Advice { get { return _ysjl; } set { _ysjl = value; } }
        [DataMember(Name = "jcdwid")] public string ExamUnitId { get { return _jcdwid; } set { _jcdwid = value; } }
        [DataMember(Name = "jcdwmc")] public string ExamUnitName { get { return _jcdwmc; } set { _jcdwmc = value; } }
        [DataMember] public string jcys_zj { get { return _jcys_zj; } set { _jcys_zj = value; } }
        [DataMember(Name = "bjzd")] public string MarkField { get { return _bjzd; } set { _bjzd = value; } }
        /// <summary>
        /// Status is a byte like the other coded values; its setter accepts any value from 0 to 255
        /// without checking it against a list of allowed codes.
        /// </summary>
        [DataMember(Name = "zt")] public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember(Name = "dwid")] public string UnitId { get { return _dwid; } set { _dwid = value; } }
        /// <summary>
        /// VersionNumber holds a DateTime, so any version comparison a caller makes with it is a
        /// timestamp comparison.
        /// </summary>
        [DataMember(Name = "bbh")] public DateTime VersionNumber { get { return _bbh; } set { _bbh = value; } }
        /// <summary>
        /// The creator, updater and deleter members are dates and text set only by callers; the
        /// class never stamps them, so they change only when assigned.
        /// </summary>
        [DataMember(Name = "cjrq")] public DateTime CreateDate { get { return _cjrq; } set { _cjrq = value; } }
        [DataMember(Name = "cjczyid")] public string CreatorId { get { return _cjczyid; } set { _cjczyid = value; } }
        [DataMember(Name = "cjczyxm")] public string CreatorName { get { return _cjczyxm; } set { _cjczyxm = value; } }
        [DataMember(Name = "gxrq")] public DateTime UpdateDate { get { return _gxrq; } set { _gxrq = value; } }
        [DataMember(Name = "gxczyxm")] public string UpdaterName { get { return _gxczyxm; } set { _gxczyxm = value; } }
        [DataMember(Name = "scrq")] public DateTime DeleteDate { get { return _scrq; } set { _scrq = value; } }
        [DataMember(Name = "scczyid")] public string DeleterId { get { return _scczyid; } set { _scczyid = value; } }
        [DataMember(Name = "scczyxm")] public string DeleterName { get { return _scczyxm; } set { _scczyxm = value; } }
        [DataMember(Name = "jqid")] public string BatchId { get { return _jqid; } set { _jqid = value; } }
        /// <summary>
        /// last_modified is exposed without a Name argument, so its CLR name is its wire key and
        /// renaming it changes the format.
        /// </summary>
        [DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
        [DataMember(Name = "tb_ysc")] public bool IsSynced { get { return _tb_ysc; } set { _tb_ysc = value; } }
        [DataMember(Name = "bxhj")] public bool IsSupplement { get { return _bxhj; } set { _bxhj = value; } }
        /// <summary>
        /// IsMarked and MarkedDate are stored separately; setting the flag does not stamp the date,
        /// so both must be written together wherever they should match.
        /// </summary>
        [DataMember(Name = "bj")] public bool IsMarked { get { return _bj; } set { _bj = value; } }
        [DataMember(Name = "bjsj")] public DateTime MarkedDate { get { return _bjsj; } set { _bjsj = value; } }
        [DataMember(Name = "hkfl")] public string HukouCategory { get { return _hkfl; } set { _hkfl = value; } }
        [DataMember(Name = "hjfl")] public string ResidenceCategory { get { return _hjfl; } set { _hjfl = value; } }
        [DataMember(Name = "qc")] public byte Period { get { return _qc; } set { _qc = value; } }
        /// <summary>
        /// AuxHemoglobinValue and AuxHemoglobinYjValue are separate decimals, each with its own
        /// evaluation string; the class neither compares them nor fills one from the other.
        /// </summary>
        [DataMember(Name = "fzjc_xcg_hxbjs")] public decimal AuxHemoglobinValue { get { return _fzjc_xcg_hxbjs; } set { _fzjc_xcg_hxbjs = value; } }
        [DataMember(Name = "fzjc_xcg_hxbjs_pj")] public string AuxHemoglobinEvaluation { get { return _fzjc_xcg_hxbjs_pj; } set { _fzjc_xcg_hxbjs_pj = value; } }
        [DataMember(Name = "fzjc_xcg_hxbyj")] public decimal AuxHemoglobinYjValue { get { return _fzjc_xcg_hxbyj; } set { _fzjc_xcg_hxbyj = value; } }
        [DataMember(Name = "fzjc_xcg_hxbyj_pj")] public string AuxHemoglobinYjEvaluation { get { return _fzjc_xcg_hxbyj_pj; } set { _fzjc_xcg_hxbyj_pj = value; } }
        [DataMember(Name = "pf")] public string SkinCondition { get { return _pf; } set { _pf = value; } }
        [DataMember(Name = "wg_yan_zuo")] public string EyeLeft { get { return _wg_yan_zuo; } set { _wg_yan_zuo = value; } }
        [DataMember(Name = "wg_yan_you")] public string EyeRight { get { return _wg_yan_you; } set { _wg_yan_you = value; } }
        [DataMember(Name = "wg_er_zuo")] public string EarLeft { get { return _wg_er_zuo; } set { _wg_er_zuo = value; } }
        [DataMember(Name = "wg_er_you")] public string EarRight { get { return _wg_er_you; } set { _wg_er_you = value; } }
        [DataMember(Name = "nk_tl")] public string InternalThroat { get { return _nk_tl; } set { _nk_tl = value; } }
        [DataMember(Name = "nk_xk")] public string InternalSpine { get { return _nk_xk; } set { _nk_xk = value; } }
        [DataMember(Name = "nk_yan")] public string InternalEye { get { return _nk_yan; } set { _nk_yan = value; } }
        [DataMember(Name = "nk_gp")] public string InternalLymph { get { return _nk_gp; } set { _nk_gp = value; } }
        [DataMember(Name = "jzsz")] public string Dentition { get { return _jzsz; } set { _jzsz = value; } }
        [DataMember(Name = "wszq")] public string FollowUpPeriod { get { return _wszq; } set { _wszq = value; } }
        [DataMember(Name = "tz_lcpj6")] public string WeightEvaluationSix { get { return _tz_lcpj6; } set { _tz_lcpj6 = value; } }
        [DataMember(Name = "sc_lcpj6")] public string HeightEvaluationSix { get { return _sc_lcpj6; } set { _sc_lcpj6 = value; } }
        [DataMember(Name = "sgtz_lcpj6")] public string HeightWeightEvaluationSix { get { return _sgtz_lcpj6; } set { _sgtz_lcpj6 = value; } }
        [DataMember(Name = "hb_w")] public bool HasWarning { get { return _hb_w; } set { _hb_w = value; } }
        [DataMember(Name = "hb_fy")] public bool HasFever { get { return _hb_fy; } set { _hb_fy = value; } }
        [DataMember(Name = "hb_fy_cs")] public byte FeverCount { get { return _hb_fy_cs; } set { _hb_fy_cs = value; } }
        [DataMember(Name = "hb_fx")] public bool HasFlu { get { return _hb_fx; } set { _hb_fx = value; } }
        [DataMember(Name = "hb_fx_cs")] public byte FluCount { get { return _hb_fx_cs; } set { _hb_fx_cs = value; } }
        [DataMember(Name = "hb_ws")] public bool HasInjury { get { return _hb_ws; } set { _hb_ws = value; } }
        [DataMember(Name = "hb_ws_cs")] public byte InjuryCount { get { return _hb_ws_cs; } set { _hb_ws_cs = value; } }
        [DataMember(Name = "hb_qt")] public bool HasOtherHistory { get { return _hb_qt; } set { _hb_qt = value; } }
        [DataMember(Name = "hb_qt_mx")] public string OtherHistoryDetail { get { return _hb_qt_mx; } set { _hb_qt_mx = value; } }
        [DataMember(Name = "fypg")] public string Assessment { get { return _fypg; } set { _fypg = value; } }
        /// <summary>
        /// fypg_mx keeps its CLR name on the wire, while Assessment beside it is serialized as
        /// fypg.
        /// </summary>
        [DataMember] public string fypg_mx { get { return _fypg_mx; } set { _fypg_mx = value; } }
        [DataMember(Name = "zz")] public string Symptom { get { return _zz; } set { _zz = value; } }
        [DataMember(Name = "zz_yy")] public string SymptomHospital { get { return _zz_yy; } set { _zz_yy = value; } }
        [DataMember(Name = "zz_jgks")] public string SymptomDepartment { get { return _zz_jgks; } set { _zz_jgks = value; } }
        [DataMember(Name = "zdlr")] public string Referral { get { return _zdlr; } set { _zdlr = value; } }
        [DataMember(Name = "jkda_gf")] public bool HealthFileFlag { get { return _jkda_gf; } set { _jkda_gf = value; } }
        /// <summary>
        /// jkda_gfid also uses its CLR name as the key, whereas HealthFileFlag before it is
        /// serialized as jkda_gf.
        /// </summary>
        [DataMember] public string jkda_gfid { get { return _jkda_gfid; } set { _jkda_gfid = value; } }
        [DataMember(Name = "jkda_sx")] public byte HealthFileType { get { return _jkda_sx; } set { _jkda_sx = value; } }
        [DataMember(Name = "jkda_sdmc")] public string HealthFileDistrictName { get { return _jkda_sdmc; } set { _jkda_sdmc = value; } }
        [DataMember(Name = "jkda_sd")] public string HealthFileDistrict { get { return _jkda_sd; } set { _jkda_sd = value; } }
        [DataMember(Name = "fzjc_basajszym")] public decimal AuxBasalValue { get { return _fzjc_basajszym; } set { _fzjc_basajszym = value; } }
        [DataMember(Name = "fzjc_basajszym_pj")] public string AuxBasalEvaluation { get { return _fzjc_basajszym_pj; } set { _fzjc_basajszym_pj = value; } }
        [DataMember(Name = "nf")] public string Year { get { return _nf; } set { _nf = value; } }
        [DataMember(Name = "jj")] public string Term { get { return _jj; } set { _jj = value; } }
        [DataMember(Name = "xq")] public string Semester { get { return _xq; } set { _xq = value; } }
        [DataMember(Name = "bjlb")] public string ClassType { get { return _bjlb; } set { _bjlb = value; } }
        [DataMember(Name = "hyjc_xcg")] public string ExamCategoryCode { get { return _hyjc_xcg; } set { _hyjc_xcg = value; } }
        /// <summary>
        /// hyjc_wlys is serialized under its own name, although it sits between members that are
        /// renamed through Name.
        /// </summary>
        [DataMember] public bool hyjc_wlys { get { return _hyjc_wlys; } set { _hyjc_wlys = value; } }
        [DataMember(Name = "hyjc_qt")] public bool HasOtherExam { get { return _hyjc_qt; } set { _hyjc_qt = value; } }
        [DataMember(Name = "hyjc_qt_mx")] public string OtherExamDetail { get { return _hyjc_qt_mx; } set { _hyjc_qt_mx = value; } }
        [DataMember(Name = "ms")] public string Remark { get { return _ms; } set { _ms = value; } }
        [DataMember(Name = "ms_qt")] public string OtherRemark { get { return _ms_qt; } set { _ms_qt = value; } }
        [DataMember(Name = "pf_yc")] public string SkinNote { get { return _pf_yc; } set { _pf_yc = value; } }
        [DataMember(Name = "wg_yan_ywg")] public string EyeOtherFinding { get { return _wg_yan_ywg; } set { _wg_yan_ywg = value; } }
        [DataMember(Name = "wg_yan_slsc")] public string EyeVisionCorrection { get { return _wg_yan_slsc; } set { _wg_yan_slsc = value; } }
        [DataMember(Name = "wg_er_ewg")] public string EarOtherFinding { get { return _wg_er_ewg; } set { _wg_er_ewg = value; } }
        [DataMember(Name = "wg_bi")] public string NoseCondition { get { return _wg_bi; } set { _wg_bi = value; } }
        [DataMember(Name = "wg_bi_yc")] public string NoseNote { get { return _wg_bi_yc; } set { _wg_bi_yc = value; } }
        [DataMember(Name = "wg_yanbtt")] public string EyeBlinkTest { get { return _wg_yanbtt; } set { _wg_yanbtt = value; } }
        [DataMember(Name = "jbbk")] public string DiseaseHistory { get { return _jbbk; } set { _jbbk = value; } }
        [DataMember(Name = "jbbk_mx")] public string DiseaseHistoryDetail { get { return _jbbk_mx; } set { _jbbk_mx = value; } }
        /// <summary>
        /// nk_xing keeps its CLR name on the wire, while the nk_ members around it are renamed
        /// through Name.
        /// </summary>
        [DataMember] public string nk_xing { get { return _nk_xing; } set { _nk_xing = value; } }
        [DataMember(Name = "nk_fei")] public string InternalCardio { get { return _nk_fei; } set { _nk_fei = value; } }
        [DataMember(Name = "nk_fb_yc")] public string InternalAbdomenNote { get { return _nk_fb_yc; } set { _nk_fb_yc = value; } }
        [DataMember(Name = "jzsz_yc")] public string DentitionNote { get { return _jzsz_yc; } set { _jzsz_yc = value; } }
        [DataMember(Name = "bt")] public string Supplement { get { return _bt; } set { _bt = value; } }
        [DataMember(Name = "bt_yc")] public string SupplementNote { get { return _bt_yc; } set { _bt_yc = value; } }
        [DataMember(Name = "hwhd")] public decimal HeadCircumference { get { return _hwhd; } set { _hwhd = value; } }
        [DataMember(Name = "bjbm")] public string ClassCode { get { return _bjbm; } set { _bjbm = value; } }
        [DataMember(Name = "bjlx")] public string ClassKind { get { return _bjlx; } set { _bjlx = value; } }
        [DataMember(Name = "mzh")] public string MedicalNumber { get { return _mzh; } set { _mzh = value; } }
        [DataMember(Name = "gwe_lasj")] public DateTime GweLastDate { get { return _gwe_lasj; } set { _gwe_lasj = value; } }
        /// <summary>
        /// gwe_laczy keeps its CLR name, while the neighbouring gwe_ date and cancel members are
        /// renamed through Name, so a rename here changes the wire key for this member alone.
        /// </summary>
        [DataMember] public string gwe_laczy { get { return _gwe_laczy; } set { _gwe_laczy = value; } }
        [DataMember(Name = "gwe_qxlasj")] public DateTime GweCancelDate { get { return _gwe_qxlasj; } set { _gwe_qxlasj = value; } }
        [DataMember(Name = "gwe_qxlaczy")] public string GweCancelOperator { get { return _gwe_qxlaczy; } set { _gwe_qxlaczy = value; } }
        [DataMember(Name = "hyjc_vd")] public decimal VisionValue { get { return _hyjc_vd; } set { _hyjc_vd = value; } }
        [DataMember(Name = "hyjc_vd_jg")] public string VisionResult { get { return _hyjc_vd_jg; } set { _hyjc_vd_jg = value; } }
        [DataMember(Name = "lrr")] public string EnteredBy { get { return _lrr; } set { _lrr = value; } }
        [DataMember(Name = "kq_tf")] public bool OralTooth { get { return _kq_tf; } set { _kq_tf = value; } }
        [DataMember(Name = "xlcp")] public string ToothPlan { get { return _xlcp; } set { _xlcp = value; } }
        [DataMember(Name = "lxdh")] public string PhoneNumber { get { return _lxdh; } set { _lxdh = value; } }
        [DataMember(Name = "wg_kq_zly")] public byte OralLesion { get { return _wg_kq_zly; } set { _wg_kq_zly = value; } }
        [DataMember(Name = "wg_kq_qt")] public string OralOther { get { return _wg_kq_qt; } set { _wg_kq_qt = value; } }
        /// <summary>
        /// DecayedTeethCount and the tooth counts after it are decimal-typed, so fractional values
        /// are accepted without error; each count's evaluation string is written independently of
        /// the count.
        /// </summary>
        [DataMember(Name = "xqcdz")] public decimal DecayedTeethCount { get { return _xqcdz; } set { _xqcdz = value; } }
        [DataMember(Name = "xqcdz_pj")] public string DecayedTeethEvaluation { get { return _xqcdz_pj; } set { _xqcdz_pj = value; } }
        [DataMember(Name = "tong")] public decimal ToothPermanentCount { get { return _tong; } set { _tong = value; } }
        /// <summary>
        /// tong_pj and xing_pj have no Name argument and keep their CLR names on the wire, unlike
        /// gai_pj, mei_pj and tie_pj, which are named explicitly.
        /// </summary>
        [DataMember] public string tong_pj { get { return _tong_pj; } set { _tong_pj = value; } }
        [DataMember(Name = "xing")] public decimal ToothSealantCount { get { return _xing; } set { _xing = value; } }
        [DataMember] public string xing_pj { get { return _xing_pj; } set { _xing_pj = value; } }
        [DataMember(Name = "gai")] public decimal ToothFilledCount { get { return _gai; } set { _gai = value; } }
        [DataMember(Name = "gai_pj")] public string ToothFilledEvaluation { get { return _gai_pj; } set { _gai_pj = value; } }
        [DataMember(Name = "mei")] public decimal ToothMissingCount { get { return _mei; } set { _mei = value; } }
        [DataMember(Name = "mei_pj")] public string ToothMissingEvaluation { get { return _mei_pj; } set { _mei_pj = value; } }
        [DataMember(Name = "tie")] public decimal ToothSpecialCount { get { return _tie; } set { _tie = value; } }
        [DataMember(Name = "tie_pj")] public string ToothSpecialEvaluation { get { return _tie_pj; } set { _tie_pj = value; } }
        /// <summary>
        /// The ygbmky and ygbmkt members each pair a code string with a _pj string; both halves are
        /// plain text and are never checked against each other.
        /// </summary>
        [DataMember(Name = "ygbmky")] public string KindergartenExamCode { get { return _ygbmky; } set { _ygbmky = value; } }
        [DataMember(Name = "ygbmky_pj")] public string KindergartenExamEvaluation { get { return _ygbmky_pj; } set { _ygbmky_pj = value; } }
        [DataMember(Name = "ygbmkt")] public string KindergartenCheckCode { get { return _ygbmkt; } set { _ygbmkt = value; } }
        [DataMember(Name = "ygbmkt_pj")] public string KindergartenCheckEvaluation { get { return _ygbmkt_pj; } set { _ygbmkt_pj = value; } }
        /// <summary>
        /// ReserveDate starts at DefaultValue.DefaultValueForNullDate like every DateTime member,
        /// so an unassigned value on a constructed instance equals that member's value, whatever it
        /// is.
        /// </summary>
        [DataMember(Name = "yyrq")] public DateTime ReserveDate { get { return _yyrq; } set { _yyrq = value; } }
        /// <summary>
        /// Schedule is the last member. A member added after it is only serialized if it carries
        /// DataMember, and because IsRequired is left false throughout, older data that lacks such
        /// a member still deserializes.
        /// </summary>
        [DataMember(Name = "xinqi")] public string Schedule { get { return _xinqi; } set { _xinqi = value; } }
    }
}
