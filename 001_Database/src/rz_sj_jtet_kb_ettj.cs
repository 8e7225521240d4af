/*
 * Defines a data-contract record that carries one flat row of text, date, decimal, byte, int and
 * flag values through a data-contract serializer such as DataContractSerializer. Every value sits
 * in a private field initialized to string.Empty, false or an eroStandComm.DefaultValue constant,
 * and is exposed by a public property whose getter and setter only read and write that field. Only
 * the properties carry DataMember, so a wire name comes from the attribute's Name where one is
 * given and from the property name otherwise; the fields themselves are never serialized. No
 * member validates, derives or links values, so any agreement between flags, counts, numbers and
 * their rating strings depends entirely on the code that fills the object. Deserialization creates
 * instances without running the constructor or field initializers, so members absent from the
 * incoming data arrive as their type's default rather than the values set here.
 */
namespace Database {
    /// <summary>
    /// Puts the class under an explicit contract namespace, and because the attribute sets no Name
    /// the contract name is the class name itself; both ends must agree on both, so renaming the
    /// class or editing the namespace string stops a peer built with the old values from
    /// recognizing the data. No DataMember below sets Order, so members are written in ordinal
    /// order of their data member names rather than declaration order, and a reader matches
    /// elements in that sorted sequence.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class rz_sj_jtet_kb_ettj {
        /// <summary>
        /// String fields start as string.Empty, so a freshly constructed instance never returns
        /// null from a string property. Null can still appear through an explicit null assignment,
        /// or after deserialization when the element was omitted, because that path skips these
        /// initializers.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// Dates start at eroStandComm.DefaultValue.DefaultValueForNullDate rather than
        /// default(DateTime). On an instance built with the constructor an unset date is recognized
        /// by comparing with that constant; a deserialized instance whose data lacked the element
        /// holds default(DateTime) instead.
        /// </summary>
        private System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _etid = string.Empty;
        private string _tjlb = string.Empty;
        private string _yeyid = string.Empty;
        private string _yeybm = string.Empty;
        private string _yeymc = string.Empty;
        private string _bjid = string.Empty;
        private string _bjmc = string.Empty;
        /// <summary>
        /// _yey_dqid, _yey_xian, _yey_xiang and _yey_cun are independent strings; assigning one
        /// never clears or looks up the others.
        /// </summary>
        private string _yey_dqid = string.Empty;
        private string _yey_xian = string.Empty;
        private string _yey_xiang = string.Empty;
        private string _yey_cun = string.Empty;
        /// <summary>
        /// _bjxh is text, so ordinal string comparison puts "10" before "9"; any numeric ordering
        /// needs parsing by the caller.
        /// </summary>
        private string _bjxh = string.Empty;
        private string _bm = string.Empty;
        private string _xm = string.Empty;
        private string _xb = string.Empty;
        private string _cxfl = string.Empty;
        /// <summary>
        /// Flags default to false, which is also what a deserialized instance gets for an omitted
        /// flag, so for bool members the constructed and deserialized defaults agree, unlike
        /// strings and dates.
        /// </summary>
        private bool _lddl = false;
        /// <summary>
        /// _csrq, _tjrq, _yl and _nl are stored separately; nothing here computes the two byte
        /// values from the two dates.
        /// </summary>
        private System.DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private System.DateTime _tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// byte fields hold only 0 to 255. Assigning from a non-constant int in an unchecked
        /// context wraps, so 300 becomes 300 - 256 = 44, while an explicit conversion from decimal
        /// throws OverflowException.
        /// </summary>
        private byte _yl = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _nl = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _sznl = string.Empty;
        private string _jws = string.Empty;
        private string _gms = string.Empty;
        /// <summary>
        /// decimal stores base-10 digits exactly, so 0.1m + 0.2m is exactly 0.3m, and it keeps the
        /// scale it was given, so 12.50m prints with both decimal places.
        /// </summary>
        private decimal _tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// The _lcpj1, _lcpj2 and _lcpj6 strings are separate slots beside _tz, _sc and the _sgtz_
        /// group; none is recalculated when the matching number changes.
        /// </summary>
        private string _tz_lcpj1 = string.Empty;
        private string _tz_lcpj2 = string.Empty;
        private decimal _sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _sc_lcpj1 = string.Empty;
        private string _sc_lcpj2 = string.Empty;
        private string _sgtz_lcpj1 = string.Empty;
        private string _sgtz_lcpj2 = string.Empty;
        private string _lcfybz = string.Empty;
        private string _tgfypj = string.Empty;
        /// <summary>
        /// _glb_tz is a string even though _tz is a decimal, so comparing the two requires parsing
        /// this one first.
        /// </summary>
        private string _glb_tz = string.Empty;
        /// <summary>
        /// Left and right values are separate decimals with no shared scale or range check; each
        /// accepts any decimal, including negative values.
        /// </summary>
        private decimal _wg_yan_sl_zuo = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _wg_yan_sl_you = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _wg_er_tlsc = string.Empty;
        /// <summary>
        /// _wg_kq_ys is a byte, so it cannot hold more than 255 or a fraction.
        /// </summary>
        private byte _wg_kq_ys = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _jcys_wg = string.Empty;
        private string _nk_xf = string.Empty;
        private string _nk_fb = string.Empty;
        private string _jcys_nk = string.Empty;
        private string _tgjc_qt = string.Empty;
        /// <summary>
        /// _xss is a 32-bit int, so a fractional reading cannot be kept; an explicit conversion
        /// such as (int)5.6m truncates toward zero and stores 5.
        /// </summary>
        private int _xss = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _xss_pj = string.Empty;
        private string _jcys_fzjc = string.Empty;
        private string _jb_pd = string.Empty;
        private string _jb_xz = string.Empty;
        /// <summary>
        /// _jb_qt is paired by name with _jb_qt_mx, but nothing ties them: clearing the flag leaves
        /// the detail text in place, and the detail can be filled while the flag stays false.
        /// </summary>
        private bool _jb_qt = false;
        private string _jb_qt_mx = string.Empty;
        /// <summary>
        /// _jbsj and _qdsj are strings, unlike the DateTime fields, so they hold whatever text the
        /// caller stores, with no parsing, format or range check.
        /// </summary>
        private string _jbsj = string.Empty;
        private string _qd_pd = string.Empty;
        private string _qd_xz = string.Empty;
        /// <summary>
        /// _qd_qt and _qd_qt_mx follow the same flag-plus-detail shape as _jb_qt and _jb_qt_mx,
        /// with the same lack of coupling.
        /// </summary>
        private bool _qd_qt = false;
        private string _qd_qt_mx = string.Empty;
        private string _qdsj = string.Empty;
        /// <summary>
        /// _gwe is a plain flag; _gwe_lasj, _gwe_laczy, _gwe_qxlasj and _gwe_qxlaczy further down
        /// change only when their own properties are assigned.
        /// </summary>
        private bool _gwe = false;
        private string _jcjg = string.Empty;
        private string _ysjl = string.Empty;
        private string _jcdwid = string.Empty;
        private string _jcdwmc = string.Empty;
        private string _jcys_zj = string.Empty;
        private string _bjzd = string.Empty;
        /// <summary>
        /// _zt holds any byte from 0 to 255; no set of allowed values is enforced here.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        /// <summary>
        /// _bbh is a DateTime; nothing in this class advances or compares it, so it changes only
        /// when a caller assigns it.
        /// </summary>
        private System.DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The creation, update and deletion fields through _scczyxm are set only by callers; no
        /// property stamps a date or operator as a side effect of another assignment.
        /// </summary>
        private System.DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private System.DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private System.DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _jqid = string.Empty;
        /// <summary>
        /// _last_modified is another DateTime with the same null-date default, so the
        /// initializer-versus-deserialization difference noted for _rq applies here too.
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _tb_ysc, _bxhj and _bj are independent flags; setting _bj does not write _bjsj.
        /// </summary>
        private bool _tb_ysc = false;
        private bool _bxhj = false;
        private bool _bj = false;
        private System.DateTime _bjsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _hkfl = string.Empty;
        private string _hjfl = string.Empty;
        /// <summary>
        /// _qc is a byte, limited to 0 to 255 like the other byte fields.
        /// </summary>
        private byte _qc = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// From here each measured decimal is followed by a string with the _pj suffix; the two are
        /// set independently, so a rating string is not refreshed when its number changes.
        /// </summary>
        private decimal _fzjc_xcg_hxbjs = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _fzjc_xcg_hxbjs_pj = string.Empty;
        private decimal _fzjc_xcg_hxbyj = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _fzjc_xcg_hxbyj_pj = string.Empty;
        /// <summary>
        /// _pf and _pf_yc further down are separate strings; one is never derived from the other.
        /// </summary>
        private string _pf = string.Empty;
        /// <summary>
        /// These per-side strings sit alongside the decimal fields _wg_yan_sl_zuo and
        /// _wg_yan_sl_you; the text and the numbers are never kept in step.
        /// </summary>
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
        /// <summary>
        /// The _lcpj6 fields are a third rating slot next to _lcpj1 and _lcpj2, stored and
        /// serialized with no link to them.
        /// </summary>
        private string _tz_lcpj6 = string.Empty;
        private string _sc_lcpj6 = string.Empty;
        private string _sgtz_lcpj6 = string.Empty;
        /// <summary>
        /// Each _hb_ flag pairs by name with a byte count (_hb_fy with _hb_fy_cs, and so on); a
        /// count can be nonzero while its flag is false, since no setter ties them.
        /// </summary>
        private bool _hb_w = false;
        private bool _hb_fy = false;
        private byte _hb_fy_cs = eroStandComm.DefaultValue.DefaultValueForByte;
        private bool _hb_fx = false;
        private byte _hb_fx_cs = eroStandComm.DefaultValue.DefaultValueForByte;
        private bool _hb_ws = false;
        private byte _hb_ws_cs = eroStandComm.DefaultValue.DefaultValueForByte;
        private bool _hb_qt = false;
        private string _hb_qt_mx = string.Empty;
        /// <summary>
        /// _fypg and _fypg_mx are two free-text strings; the detail is not cleared when the main
        /// value changes.
        /// </summary>
        private string _fypg = string.Empty;
        private string _fypg_mx = string.Empty;
        private string _zz = string.Empty;
        private string _zz_yy = string.Empty;
        private string _zz_jgks = string.Empty;
        private string _zdlr = string.Empty;
        /// <summary>
        /// _jkda_gf is a flag beside _jkda_gfid, _jkda_sx, _jkda_sdmc and _jkda_sd; none of these
        /// is filled or cleared when the flag changes.
        /// </summary>
        private bool _jkda_gf = false;
        private string _jkda_gfid = string.Empty;
        private byte _jkda_sx = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _jkda_sdmc = string.Empty;
        private string _jkda_sd = string.Empty;
        private decimal _fzjc_basajszym = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _fzjc_basajszym_pj = string.Empty;
        /// <summary>
        /// _nf is text, so its ordinal order matches numeric order only while all values have the
        /// same number of digits.
        /// </summary>
        private string _nf = string.Empty;
        private string _jj = string.Empty;
        private string _xq = string.Empty;
        private string _bjlb = string.Empty;
        private string _hyjc_xcg = string.Empty;
        /// <summary>
        /// _hyjc_wlys and _hyjc_qt are separate flags; _hyjc_qt_mx is not cleared when _hyjc_qt is
        /// false.
        /// </summary>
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
        /// <summary>
        /// _hwhd holds whatever decimal is assigned; no field here is divided by another to produce
        /// it.
        /// </summary>
        private decimal _hwhd = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _bjbm = string.Empty;
        private string _bjlx = string.Empty;
        private string _mzh = string.Empty;
        /// <summary>
        /// The alert time and operator fields are set independently of _gwe and of each other, so a
        /// cancel time can be earlier than the alert time.
        /// </summary>
        private System.DateTime _gwe_lasj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gwe_laczy = string.Empty;
        private System.DateTime _gwe_qxlasj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gwe_qxlaczy = string.Empty;
        /// <summary>
        /// _hyjc_vd and _hyjc_vd_jg follow the number-plus-result pattern: a decimal and a string
        /// that callers must keep consistent.
        /// </summary>
        private decimal _hyjc_vd = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _hyjc_vd_jg = string.Empty;
        private string _lrr = string.Empty;
        private bool _kq_tf = false;
        private string _xlcp = string.Empty;
        /// <summary>
        /// _lxdh is a string, so leading zeros, spaces and symbols are kept exactly as given; no
        /// format check is applied.
        /// </summary>
        private string _lxdh = string.Empty;
        private byte _wg_kq_zly = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _wg_kq_qt = string.Empty;
        /// <summary>
        /// The remaining number-plus-rating pairs each store a decimal and a string side by side
        /// with no computed link between them.
        /// </summary>
        private decimal _xqcdz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _xqcdz_pj = string.Empty;
        private decimal _tong = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _tong_pj = string.Empty;
        private decimal _xing = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _xing_pj = string.Empty;
        private decimal _gai = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _gai_pj = string.Empty;
        private decimal _mei = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _mei_pj = string.Empty;
        private decimal _tie = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _tie_pj = string.Empty;
        /// <summary>
        /// _ygbmky, _ygbmkt and their _pj partners are all strings, so even the main values are
        /// text rather than numbers.
        /// </summary>
        private string _ygbmky = string.Empty;
        private string _ygbmky_pj = string.Empty;
        private string _ygbmkt = string.Empty;
        private string _ygbmkt_pj = string.Empty;
        private System.DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _xinqi is a string and is not derived from _yyrq; setting the appointment date leaves
        /// this value unchanged.
        /// </summary>
        private string _xinqi = string.Empty;
        /// <summary>
        /// The body is empty; every starting value comes from the field initializers above, which
        /// run as part of this constructor before its body, so any creation path that bypasses
        /// constructors also bypasses those defaults.
        /// </summary>
        public rz_sj_jtet_kb_ettj() {
        }
        /// <summary>
        /// Serialized as rzid, so this property can be renamed in code without changing the wire
        /// format. Although it is declared first, ordinal ordering writes rzid after names such as
        /// bbh and pf.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "rzid")]
        public string LogId {
            get {
                // Returns the stored reference as is; strings are immutable, so callers cannot
                // alter the stored text through it, but the value can be null after
                // deserialization.
                return _rzid;
            }
            set {
                // Accepts any string, including null, empty or whitespace; no trimming, length
                // limit or format check is applied.
                _rzid = value;
            }
        }
        /// <summary>
        /// OperatorId and OperatorName are stored separately; assigning one never looks up or
        /// changes the other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "czyid")]
        public string OperatorId {
            get {
                return _czyid;
            }
            set {
                _czyid = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "czyxm")]
        public string OperatorName {
            get {
                return _czyxm;
            }
            set {
                _czyxm = value;
            }
        }
        /// <summary>
        /// LogDate is written with its DateTimeKind: a Utc value gets a Z suffix, a Local value a
        /// UTC offset and an Unspecified value neither, so both sides must agree on the kind to
        /// read back the same clock time.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "rq")]
        public System.DateTime LogDate {
            get {
                return _rq;
            }
            set {
                // Stores the value exactly as given, including its Kind; no conversion to local or
                // universal time happens here.
                _rq = value;
            }
        }
        /// <summary>
        /// This DataMember has no Name, so the element is named after the property, status, and
        /// renaming the property changes the wire name. In ordinal order status follows sjid,
        /// because 'j' comes before 't'.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string status {
            get {
                return _status;
            }
            set {
                _status = value;
            }
        }
        /// <summary>
        /// LogRemark is free text serialized as rzbz; with no Order set it is written right after
        /// rq, since rq is a prefix of rzbz.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "rzbz")]
        public string LogRemark {
            get {
                return _rzbz;
            }
            set {
                _rzbz = value;
            }
        }
        /// <summary>
        /// UserId, EventId and EntityId are three unrelated strings here; nothing checks that they
        /// refer to existing records.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yhid")]
        public string UserId {
            get {
                return _yhid;
            }
            set {
                _yhid = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sjid")]
        public string EventId {
            get {
                return _sjid;
            }
            set {
                _sjid = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "etid")]
        public string EntityId {
            get {
                return _etid;
            }
            set {
                _etid = value;
            }
        }
        /// <summary>
        /// StatCategory is plain text serialized as tjlb; any value, including one outside a
        /// caller's expected set, is accepted.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tjlb")]
        public string StatCategory {
            get {
                return _tjlb;
            }
            set {
                _tjlb = value;
            }
        }
        /// <summary>
        /// ResidentId, ResidentCode and ResidentName are independent strings; changing the id does
        /// not update the code or name, so a caller must set all three to keep them matching.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yeyid")]
        public string ResidentId {
            get {
                return _yeyid;
            }
            set {
                _yeyid = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yeybm")]
        public string ResidentCode {
            get {
                return _yeybm;
            }
            set {
                _yeybm = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yeymc")]
        public string ResidentName {
            get {
                return _yeymc;
            }
            set {
                _yeymc = value;
            }
        }
        /// <summary>
        /// ArchiveId and ArchiveName are stored separately, like the resident fields above.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bjid")]
        public string ArchiveId {
            get {
                return _bjid;
            }
            set {
                _bjid = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bjmc")]
        public string ArchiveName {
            get {
                return _bjmc;
            }
            set {
                _bjmc = value;
            }
        }
        /// <summary>
        /// The yey_ region fields serialize before yeybm and yeyid, because in ordinal order an
        /// underscore (0x5F) sorts before lowercase letters such as 'b' (0x62).
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yey_dqid")]
        public string ResidentRegionId {
            get {
                return _yey_dqid;
            }
            set {
                _yey_dqid = value;
            }
        }
        /// <summary>
        /// Like yey_xiang, this member has no explicit Name and is serialized under its property
        /// name yey_xian; it is written before yey_xiang, since the shorter name is a prefix of the
        /// longer.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string yey_xian {
            get {
                return _yey_xian;
            }
            set {
                _yey_xian = value;
            }
        }
        /// <summary>
        /// Property and wire name are both yey_xiang, so unlike ResidentVillage this member cannot
        /// be renamed in code without changing the serialized element name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string yey_xiang {
            get {
                return _yey_xiang;
            }
            set {
                _yey_xiang = value;
            }
        }
        /// <summary>
        /// ResidentVillage keeps the wire name yey_cun, matching its backing field even though the
        /// property name differs.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yey_cun")]
        public string ResidentVillage {
            get {
                return _yey_cun;
            }
            set {
                _yey_cun = value;
            }
        }
        /// <summary>
        /// ArchiveNumber is a string, so it accepts non-digit text and keeps leading zeros.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bjxh")]
        public string ArchiveNumber {
            get {
                return _bjxh;
            }
            set {
                _bjxh = value;
            }
        }
        /// <summary>
        /// Department is backed by _bm and serialized as bm; its getter and setter add no behavior.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bm")]
        public string Department {
            get {
                return _bm;
            }
            set {
                _bm = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xm")]
        public string PersonName {
            get {
                return _xm;
            }
            set {
                _xm = value;
            }
        }
        /// <summary>
        /// Gender accepts any text; no fixed set of values is enforced here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xb")]
        public string Gender {
            get {
                return _xb;
            }
            set {
                _xb = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "cxfl")]
        public string Classification {
            get {
                return _cxfl;
            }
            set {
                _cxfl = value;
            }
        }
        /// <summary>
        /// IsLeadingGroup defaults to false both on construction and when omitted from incoming
        /// data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "lddl")]
        public bool IsLeadingGroup {
            get {
                return _lddl;
            }
            set {
                _lddl = value;
            }
        }
        /// <summary>
        /// BirthDate is not used to compute AgeYears or AgeMonths; all three are set separately and
        /// agree only if the caller keeps them in step.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "csrq")]
        public System.DateTime BirthDate {
            get {
                return _csrq;
            }
            set {
                _csrq = value;
            }
        }
        /// <summary>
        /// ExamDate carries the same constructor default as the other dates, and default(DateTime)
        /// when omitted from incoming data.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tjrq")]
        public System.DateTime ExamDate {
            get {
                return _tjrq;
            }
            set {
                _tjrq = value;
            }
        }
        /// <summary>
        /// AgeMonths is a byte: from a non-constant int in an unchecked context, 260 months would
        /// be stored as 260 - 256 = 4.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yl")]
        public byte AgeMonths {
            get {
                return _yl;
            }
            set {
                _yl = value;
            }
        }
        /// <summary>
        /// AgeYears is a byte as well, limited to 0 to 255; no check against BirthDate or ExamDate
        /// is made.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nl")]
        public byte AgeYears {
            get {
                return _nl;
            }
            set {
                _nl = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sznl")]
        public string Occupation {
            get {
                return _sznl;
            }
            set {
                _sznl = value;
            }
        }
        /// <summary>
        /// PastHistory and AllergyHistory are unbounded free-text strings.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jws")]
        public string PastHistory {
            get {
                return _jws;
            }
            set {
                _jws = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gms")]
        public string AllergyHistory {
            get {
                return _gms;
            }
            set {
                _gms = value;
            }
        }
        /// <summary>
        /// Weight keeps the scale it was given, so 12.50m and 12.5m compare equal but print
        /// differently, and the printed form is what the serializer writes.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tz")]
        public decimal Weight {
            get {
                return _tz;
            }
            set {
                _tz = value;
            }
        }
        /// <summary>
        /// WeightRating1, WeightRating2 and WeightRating6 are three separate rating strings for the
        /// same Weight; none is recomputed when Weight changes.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tz_lcpj1")]
        public string WeightRating1 {
            get {
                return _tz_lcpj1;
            }
            set {
                _tz_lcpj1 = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tz_lcpj2")]
        public string WeightRating2 {
            get {
                return _tz_lcpj2;
            }
            set {
                _tz_lcpj2 = value;
            }
        }
        /// <summary>
        /// Height follows the same decimal rules as Weight and has its own rating strings,
        /// HeightRating1, HeightRating2 and HeightRating6.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sc")]
        public decimal Height {
            get {
                return _sc;
            }
            set {
                _sc = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sc_lcpj1")]
        public string HeightRating1 {
            get {
                return _sc_lcpj1;
            }
            set {
                _sc_lcpj1 = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sc_lcpj2")]
        public string HeightRating2 {
            get {
                return _sc_lcpj2;
            }
            set {
                _sc_lcpj2 = value;
            }
        }
        /// <summary>
        /// FollowUpRating1, FollowUpRating2 and FollowUpRating6 are rating strings with no number
        /// field of their own in this class.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sgtz_lcpj1")]
        public string FollowUpRating1 {
            get {
                return _sgtz_lcpj1;
            }
            set {
                _sgtz_lcpj1 = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sgtz_lcpj2")]
        public string FollowUpRating2 {
            get {
                return _sgtz_lcpj2;
            }
            set {
                _sgtz_lcpj2 = value;
            }
        }
        /// <summary>
        /// ClinicalFeeRemark and PhysicalFeeRating are plain strings; no amount is parsed or
        /// totaled here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "lcfybz")]
        public string ClinicalFeeRemark {
            get {
                return _lcfybz;
            }
            set {
                _lcfybz = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tgfypj")]
        public string PhysicalFeeRating {
            get {
                return _tgfypj;
            }
            set {
                _tgfypj = value;
            }
        }
        /// <summary>
        /// ControlWeight is a string, not a decimal like Weight, so numeric comparison with Weight
        /// requires parsing first.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "glb_tz")]
        public string ControlWeight {
            get {
                return _glb_tz;
            }
            set {
                _glb_tz = value;
            }
        }
        /// <summary>
        /// VisionLeft holds a decimal while VisionLeftText further down holds free text; the two
        /// are never synchronized.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_yan_sl_zuo")]
        public decimal VisionLeft {
            get {
                return _wg_yan_sl_zuo;
            }
            set {
                _wg_yan_sl_zuo = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_yan_sl_you")]
        public decimal VisionRight {
            get {
                return _wg_yan_sl_you;
            }
            set {
                _wg_yan_sl_you = value;
            }
        }
        /// <summary>
        /// HearingTest is one string, separate from the per-side HearingLeftText and
        /// HearingRightText.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_er_tlsc")]
        public string HearingTest {
            get {
                return _wg_er_tlsc;
            }
            set {
                _wg_er_tlsc = value;
            }
        }
        /// <summary>
        /// DentalStatus is a byte, so any code from 0 to 255 is accepted without a check.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_kq_ys")]
        public byte DentalStatus {
            get {
                return _wg_kq_ys;
            }
            set {
                _wg_kq_ys = value;
            }
        }
        /// <summary>
        /// jcys_wg, jcys_nk and jcys_zj carry no Name and serialize under their property names,
        /// while jcys_fzjc has an explicit Name and is exposed as AuxiliaryExam; all four wire
        /// names still match their backing fields.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string jcys_wg {
            get {
                return _jcys_wg;
            }
            set {
                _jcys_wg = value;
            }
        }
        /// <summary>
        /// InternalHeart and InternalLung are separate strings; InternalLungExtra further down is
        /// not cleared when InternalLung changes.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nk_xf")]
        public string InternalHeart {
            get {
                return _nk_xf;
            }
            set {
                _nk_xf = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nk_fb")]
        public string InternalLung {
            get {
                return _nk_fb;
            }
            set {
                _nk_fb = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute]
        public string jcys_nk {
            get {
                return _jcys_nk;
            }
            set {
                _jcys_nk = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tgjc_qt")]
        public string OtherExam {
            get {
                return _tgjc_qt;
            }
            set {
                _tgjc_qt = value;
            }
        }
        /// <summary>
        /// BloodSugar is an int, so an incoming element with a fractional value cannot be read into
        /// it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xss")]
        public int BloodSugar {
            get {
                return _xss;
            }
            set {
                _xss = value;
            }
        }
        /// <summary>
        /// BloodSugarRating is never derived from BloodSugar; both must be set by the caller.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xss_pj")]
        public string BloodSugarRating {
            get {
                return _xss_pj;
            }
            set {
                _xss_pj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jcys_fzjc")]
        public string AuxiliaryExam {
            get {
                return _jcys_fzjc;
            }
            set {
                _jcys_fzjc = value;
            }
        }
        /// <summary>
        /// DiseaseDiagnosis and DiseaseSelection are two independent strings.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jb_pd")]
        public string DiseaseDiagnosis {
            get {
                return _jb_pd;
            }
            set {
                _jb_pd = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jb_xz")]
        public string DiseaseSelection {
            get {
                return _jb_xz;
            }
            set {
                _jb_xz = value;
            }
        }
        /// <summary>
        /// DiseaseOther defaults to false; DiseaseOtherDetail keeps its text regardless of this
        /// flag.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jb_qt")]
        public bool DiseaseOther {
            get {
                return _jb_qt;
            }
            set {
                _jb_qt = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jb_qt_mx")]
        public string DiseaseOtherDetail {
            get {
                return _jb_qt_mx;
            }
            set {
                _jb_qt_mx = value;
            }
        }
        /// <summary>
        /// DiseaseDate is a string, so no date parsing or Kind handling applies to it, unlike
        /// ExamDate.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jbsj")]
        public string DiseaseDate {
            get {
                return _jbsj;
            }
            set {
                _jbsj = value;
            }
        }
        /// <summary>
        /// QdDiagnosis, QdSelection, QdOther, QdOtherDetail and QdDate repeat the disease group's
        /// shape and types with no link between their values.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "qd_pd")]
        public string QdDiagnosis {
            get {
                return _qd_pd;
            }
            set {
                _qd_pd = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "qd_xz")]
        public string QdSelection {
            get {
                return _qd_xz;
            }
            set {
                _qd_xz = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "qd_qt")]
        public bool QdOther {
            get {
                return _qd_qt;
            }
            set {
                _qd_qt = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "qd_qt_mx")]
        public string QdOtherDetail {
            get {
                return _qd_qt_mx;
            }
            set {
                _qd_qt_mx = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "qdsj")]
        public string QdDate {
            get {
                return _qdsj;
            }
            set {
                _qdsj = value;
            }
        }
        /// <summary>
        /// Setting HasAlert does not stamp LastAlertDate, gwe_laczy, CancelAlertDate or
        /// CancelAlertOperator; those change only through their own setters.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gwe")]
        public bool HasAlert {
            get {
                return _gwe;
            }
            set {
                _gwe = value;
            }
        }
        /// <summary>
        /// ExamResult and ExamRecord are separate free-text strings.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jcjg")]
        public string ExamResult {
            get {
                return _jcjg;
            }
            set {
                _jcjg = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ysjl")]
        public string ExamRecord {
            get {
                return _ysjl;
            }
            set {
                _ysjl = value;
            }
        }
        /// <summary>
        /// ExamUnitId and ExamUnitName are stored separately; the name is not looked up from the
        /// id.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jcdwid")]
        public string ExamUnitId {
            get {
                return _jcdwid;
            }
            set {
                _jcdwid = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jcdwmc")]
        public string ExamUnitName {
            get {
                return _jcdwmc;
            }
            set {
                _jcdwmc = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute]
        public string jcys_zj {
            get {
                return _jcys_zj;
            }
            set {
                _jcys_zj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bjzd")]
        public string ArchiveField {
            get {
                return _bjzd;
            }
            set {
                _bjzd = value;
            }
        }
        /// <summary>
        /// StateCode is a byte with no defined value set in this class; any 0 to 255 number is
        /// accepted.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zt")]
        public byte StateCode {
            get {
                return _zt;
            }
            set {
                _zt = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dwid")]
        public string UnitId {
            get {
                return _dwid;
            }
            set {
                _dwid = value;
            }
        }
        /// <summary>
        /// Version is a DateTime, so its wire form follows the same Kind rules as LogDate.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bbh")]
        public System.DateTime Version {
            get {
                return _bbh;
            }
            set {
                _bbh = value;
            }
        }
        /// <summary>
        /// CreatedDate, CreatorId and CreatorName are set only by callers; constructing the object
        /// does not fill them with the current time or user.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "cjrq")]
        public System.DateTime CreatedDate {
            get {
                return _cjrq;
            }
            set {
                _cjrq = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "cjczyid")]
        public string CreatorId {
            get {
                return _cjczyid;
            }
            set {
                _cjczyid = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "cjczyxm")]
        public string CreatorName {
            get {
                return _cjczyxm;
            }
            set {
                _cjczyxm = value;
            }
        }
        /// <summary>
        /// UpdatedDate and UpdaterName are written only when assigned; other setters do not refresh
        /// them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gxrq")]
        public System.DateTime UpdatedDate {
            get {
                return _gxrq;
            }
            set {
                _gxrq = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gxczyxm")]
        public string UpdaterName {
            get {
                return _gxczyxm;
            }
            set {
                _gxczyxm = value;
            }
        }
        /// <summary>
        /// This class attaches no behavior to DeletedDate; setting it changes nothing else on the
        /// object.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "scrq")]
        public System.DateTime DeletedDate {
            get {
                return _scrq;
            }
            set {
                _scrq = value;
            }
        }
        /// <summary>
        /// DeleterId and DeleterName are independent of DeletedDate and of each other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "scczyid")]
        public string DeleterId {
            get {
                return _scczyid;
            }
            set {
                _scczyid = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "scczyxm")]
        public string DeleterName {
            get {
                return _scczyxm;
            }
            set {
                _scczyxm = value;
            }
        }
        /// <summary>
        /// ProjectId is free text serialized as jqid, written between ExamUnitName's jcdwmc and
        /// ExamRecord's ysjl? No: with ordinal ordering it sorts after jcys_zj and before jj.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jqid")]
        public string ProjectId {
            get {
                return _jqid;
            }
            set {
                _jqid = value;
            }
        }
        /// <summary>
        /// last_modified has no Name, so the property name itself is the wire name, and renaming
        /// the property changes the serialized element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public System.DateTime last_modified {
            get {
                return _last_modified;
            }
            set {
                _last_modified = value;
            }
        }
        /// <summary>
        /// IsSynced only stores a flag; nothing here sets it when other values change.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tb_ysc")]
        public bool IsSynced {
            get {
                return _tb_ysc;
            }
            set {
                _tb_ysc = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bxhj")]
        public bool IsCompleted {
            get {
                return _bxhj;
            }
            set {
                _bxhj = value;
            }
        }
        /// <summary>
        /// IsArchived and ArchivedDate are independent; turning the flag off leaves ArchivedDate
        /// unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bj")]
        public bool IsArchived {
            get {
                return _bj;
            }
            set {
                _bj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bjsj")]
        public System.DateTime ArchivedDate {
            get {
                return _bjsj;
            }
            set {
                _bjsj = value;
            }
        }
        /// <summary>
        /// RegistrationCategory and RuralCategory are separate strings with no shared check.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hkfl")]
        public string RegistrationCategory {
            get {
                return _hkfl;
            }
            set {
                _hkfl = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hjfl")]
        public string RuralCategory {
            get {
                return _hjfl;
            }
            set {
                _hjfl = value;
            }
        }
        /// <summary>
        /// QualityCode is a byte limited to 0 to 255.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "qc")]
        public byte QualityCode {
            get {
                return _qc;
            }
            set {
                _qc = value;
            }
        }
        /// <summary>
        /// AuxHxbjsValue and AuxHxbyjValue each pair with a rating string that is not refreshed
        /// when the value changes.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "fzjc_xcg_hxbjs")]
        public decimal AuxHxbjsValue {
            get {
                return _fzjc_xcg_hxbjs;
            }
            set {
                _fzjc_xcg_hxbjs = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "fzjc_xcg_hxbjs_pj")]
        public string AuxHxbjsRating {
            get {
                return _fzjc_xcg_hxbjs_pj;
            }
            set {
                _fzjc_xcg_hxbjs_pj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "fzjc_xcg_hxbyj")]
        public decimal AuxHxbyjValue {
            get {
                return _fzjc_xcg_hxbyj;
            }
            set {
                _fzjc_xcg_hxbyj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "fzjc_xcg_hxbyj_pj")]
        public string AuxHxbyjRating {
            get {
                return _fzjc_xcg_hxbyj_pj;
            }
            set {
                _fzjc_xcg_hxbyj_pj = value;
            }
        }
        /// <summary>
        /// PathologyResult and PathologyCheck are separate strings; neither is derived from the
        /// other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "pf")]
        public string PathologyResult {
            get {
                return _pf;
            }
            set {
                _pf = value;
            }
        }
        /// <summary>
        /// VisionLeftText, VisionRightText, HearingLeftText and HearingRightText store text per
        /// side with no parsing.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_yan_zuo")]
        public string VisionLeftText {
            get {
                return _wg_yan_zuo;
            }
            set {
                _wg_yan_zuo = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_yan_you")]
        public string VisionRightText {
            get {
                return _wg_yan_you;
            }
            set {
                _wg_yan_you = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_er_zuo")]
        public string HearingLeftText {
            get {
                return _wg_er_zuo;
            }
            set {
                _wg_er_zuo = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_er_you")]
        public string HearingRightText {
            get {
                return _wg_er_you;
            }
            set {
                _wg_er_you = value;
            }
        }
        /// <summary>
        /// InternalTongue, InternalVein, InternalInflammation and InternalHypertension are
        /// free-text strings serialized under their nk_ names.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nk_tl")]
        public string InternalTongue {
            get {
                return _nk_tl;
            }
            set {
                _nk_tl = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nk_xk")]
        public string InternalVein {
            get {
                return _nk_xk;
            }
            set {
                _nk_xk = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nk_yan")]
        public string InternalInflammation {
            get {
                return _nk_yan;
            }
            set {
                _nk_yan = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nk_gp")]
        public string InternalHypertension {
            get {
                return _nk_gp;
            }
            set {
                _nk_gp = value;
            }
        }
        /// <summary>
        /// FamilyHistory and FamilyHistoryExtra are stored separately; clearing one leaves the
        /// other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jzsz")]
        public string FamilyHistory {
            get {
                return _jzsz;
            }
            set {
                _jzsz = value;
            }
        }
        /// <summary>
        /// SurveyPeriod is a string, so any period format is accepted as given.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wszq")]
        public string SurveyPeriod {
            get {
                return _wszq;
            }
            set {
                _wszq = value;
            }
        }
        /// <summary>
        /// WeightRating6 is written under tz_lcpj6, which sorts after tz_lcpj1 and tz_lcpj2, so on
        /// the wire the three Weight ratings stay together.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tz_lcpj6")]
        public string WeightRating6 {
            get {
                return _tz_lcpj6;
            }
            set {
                _tz_lcpj6 = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sc_lcpj6")]
        public string HeightRating6 {
            get {
                return _sc_lcpj6;
            }
            set {
                _sc_lcpj6 = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sgtz_lcpj6")]
        public string FollowUpRating6 {
            get {
                return _sgtz_lcpj6;
            }
            set {
                _sgtz_lcpj6 = value;
            }
        }
        /// <summary>
        /// HasWeakness is a plain flag with no associated count.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hb_w")]
        public bool HasWeakness {
            get {
                return _hb_w;
            }
            set {
                _hb_w = value;
            }
        }
        /// <summary>
        /// HasFy and FyCount are separate; FyCount is a byte, so at most 255, and it may be nonzero
        /// while HasFy is false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hb_fy")]
        public bool HasFy {
            get {
                return _hb_fy;
            }
            set {
                _hb_fy = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hb_fy_cs")]
        public byte FyCount {
            get {
                return _hb_fy_cs;
            }
            set {
                _hb_fy_cs = value;
            }
        }
        /// <summary>
        /// HasFx with FxCount and HasWs with WsCount follow the same unlinked flag-plus-count
        /// pattern.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hb_fx")]
        public bool HasFx {
            get {
                return _hb_fx;
            }
            set {
                _hb_fx = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hb_fx_cs")]
        public byte FxCount {
            get {
                return _hb_fx_cs;
            }
            set {
                _hb_fx_cs = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hb_ws")]
        public bool HasWs {
            get {
                return _hb_ws;
            }
            set {
                _hb_ws = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hb_ws_cs")]
        public byte WsCount {
            get {
                return _hb_ws_cs;
            }
            set {
                _hb_ws_cs = value;
            }
        }
        /// <summary>
        /// HasOtherHb does not clear OtherHbDetail when set to false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hb_qt")]
        public bool HasOtherHb {
            get {
                return _hb_qt;
            }
            set {
                _hb_qt = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hb_qt_mx")]
        public string OtherHbDetail {
            get {
                return _hb_qt_mx;
            }
            set {
                _hb_qt_mx = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "fypg")]
        public string FeeAssessment {
            get {
                return _fypg;
            }
            set {
                _fypg = value;
            }
        }
        /// <summary>
        /// fypg_mx has no Name and serializes under its property name, while FeeAssessment carries
        /// an explicit Name; renaming this property would change its element name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string fypg_mx {
            get {
                return _fypg_mx;
            }
            set {
                _fypg_mx = value;
            }
        }
        /// <summary>
        /// Organization, OrganizationHospital and OrganizationDept are three independent strings.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zz")]
        public string Organization {
            get {
                return _zz;
            }
            set {
                _zz = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zz_yy")]
        public string OrganizationHospital {
            get {
                return _zz_yy;
            }
            set {
                _zz_yy = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zz_jgks")]
        public string OrganizationDept {
            get {
                return _zz_jgks;
            }
            set {
                _zz_jgks = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zdlr")]
        public string Referral {
            get {
                return _zdlr;
            }
            set {
                _zdlr = value;
            }
        }
        /// <summary>
        /// HasHealthRecord does not fill or clear jkda_gfid, HealthRecordType, HealthRecordName or
        /// HealthRecordAddress.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jkda_gf")]
        public bool HasHealthRecord {
            get {
                return _jkda_gf;
            }
            set {
                _jkda_gf = value;
            }
        }
        /// <summary>
        /// jkda_gfid has no Name, so its wire name is its property name; it is written after
        /// jkda_gf, which it extends.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string jkda_gfid {
            get {
                return _jkda_gfid;
            }
            set {
                _jkda_gfid = value;
            }
        }
        /// <summary>
        /// HealthRecordType is a byte, so a value outside 0 to 255 in incoming data cannot be read
        /// into it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jkda_sx")]
        public byte HealthRecordType {
            get {
                return _jkda_sx;
            }
            set {
                _jkda_sx = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jkda_sdmc")]
        public string HealthRecordName {
            get {
                return _jkda_sdmc;
            }
            set {
                _jkda_sdmc = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jkda_sd")]
        public string HealthRecordAddress {
            get {
                return _jkda_sd;
            }
            set {
                _jkda_sd = value;
            }
        }
        /// <summary>
        /// AuxBasValue and AuxBasRating are set independently, like the other value-and-rating
        /// pairs.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "fzjc_basajszym")]
        public decimal AuxBasValue {
            get {
                return _fzjc_basajszym;
            }
            set {
                _fzjc_basajszym = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "fzjc_basajszym_pj")]
        public string AuxBasRating {
            get {
                return _fzjc_basajszym_pj;
            }
            set {
                _fzjc_basajszym_pj = value;
            }
        }
        /// <summary>
        /// Year is text, so ordinal comparison matches numeric order only while all values have the
        /// same number of digits.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nf")]
        public string Year {
            get {
                return _nf;
            }
            set {
                _nf = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jj")]
        public string Basis {
            get {
                return _jj;
            }
            set {
                _jj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xq")]
        public string Community {
            get {
                return _xq;
            }
            set {
                _xq = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bjlb")]
        public string ArchiveCategory {
            get {
                return _bjlb;
            }
            set {
                _bjlb = value;
            }
        }
        /// <summary>
        /// BloodTestSummary is free text with no structure imposed here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hyjc_xcg")]
        public string BloodTestSummary {
            get {
                return _hyjc_xcg;
            }
            set {
                _hyjc_xcg = value;
            }
        }
        /// <summary>
        /// hyjc_wlys has no Name and serializes under its property name, while BloodTestOther next
        /// to it uses the explicit name hyjc_qt.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public bool hyjc_wlys {
            get {
                return _hyjc_wlys;
            }
            set {
                _hyjc_wlys = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hyjc_qt")]
        public bool BloodTestOther {
            get {
                return _hyjc_qt;
            }
            set {
                _hyjc_qt = value;
            }
        }
        /// <summary>
        /// BloodTestOtherDetail keeps its text when BloodTestOther is false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hyjc_qt_mx")]
        public string BloodTestOtherDetail {
            get {
                return _hyjc_qt_mx;
            }
            set {
                _hyjc_qt_mx = value;
            }
        }
        /// <summary>
        /// Symptoms and SymptomsOther are separate strings with no coupling.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ms")]
        public string Symptoms {
            get {
                return _ms;
            }
            set {
                _ms = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ms_qt")]
        public string SymptomsOther {
            get {
                return _ms_qt;
            }
            set {
                _ms_qt = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "pf_yc")]
        public string PathologyCheck {
            get {
                return _pf_yc;
            }
            set {
                _pf_yc = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_yan_ywg")]
        public string VisionOther {
            get {
                return _wg_yan_ywg;
            }
            set {
                _wg_yan_ywg = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_yan_slsc")]
        public string VisionMedical {
            get {
                return _wg_yan_slsc;
            }
            set {
                _wg_yan_slsc = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_er_ewg")]
        public string HearingOther {
            get {
                return _wg_er_ewg;
            }
            set {
                _wg_er_ewg = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_bi")]
        public string NoseCheck {
            get {
                return _wg_bi;
            }
            set {
                _wg_bi = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_bi_yc")]
        public string NoseCheckExtra {
            get {
                return _wg_bi_yc;
            }
            set {
                _wg_bi_yc = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_yanbtt")]
        public string EyeCheckOther {
            get {
                return _wg_yanbtt;
            }
            set {
                _wg_yanbtt = value;
            }
        }
        /// <summary>
        /// DiseaseCourse and DiseaseCourseDetail are separate; the detail is not cleared with the
        /// main value.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jbbk")]
        public string DiseaseCourse {
            get {
                return _jbbk;
            }
            set {
                _jbbk = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jbbk_mx")]
        public string DiseaseCourseDetail {
            get {
                return _jbbk_mx;
            }
            set {
                _jbbk_mx = value;
            }
        }
        /// <summary>
        /// nk_xing has no Name, so renaming the property would change its wire name, unlike
        /// neighbors such as InternalLungFunction.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string nk_xing {
            get {
                return _nk_xing;
            }
            set {
                _nk_xing = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nk_fei")]
        public string InternalLungFunction {
            get {
                return _nk_fei;
            }
            set {
                _nk_fei = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "nk_fb_yc")]
        public string InternalLungExtra {
            get {
                return _nk_fb_yc;
            }
            set {
                _nk_fb_yc = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jzsz_yc")]
        public string FamilyHistoryExtra {
            get {
                return _jzsz_yc;
            }
            set {
                _jzsz_yc = value;
            }
        }
        /// <summary>
        /// Problem and ProblemExtra are stored independently.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bt")]
        public string Problem {
            get {
                return _bt;
            }
            set {
                _bt = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bt_yc")]
        public string ProblemExtra {
            get {
                return _bt_yc;
            }
            set {
                _bt_yc = value;
            }
        }
        /// <summary>
        /// HipWaistRatio is stored exactly as assigned; nothing here divides any two fields to
        /// produce it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hwhd")]
        public decimal HipWaistRatio {
            get {
                return _hwhd;
            }
            set {
                _hwhd = value;
            }
        }
        /// <summary>
        /// ArchiveCode and ArchiveType are strings serialized as bjbm and bjlx.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bjbm")]
        public string ArchiveCode {
            get {
                return _bjbm;
            }
            set {
                _bjbm = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "bjlx")]
        public string ArchiveType {
            get {
                return _bjlx;
            }
            set {
                _bjlx = value;
            }
        }
        /// <summary>
        /// Mzh is serialized as mzh, differing only in case; XML element names are case-sensitive,
        /// so an element spelled Mzh would not bind to this property.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "mzh")]
        public string Mzh {
            get {
                return _mzh;
            }
            set {
                _mzh = value;
            }
        }
        /// <summary>
        /// LastAlertDate is not set by HasAlert; it holds whatever DateTime was last assigned.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gwe_lasj")]
        public System.DateTime LastAlertDate {
            get {
                return _gwe_lasj;
            }
            set {
                _gwe_lasj = value;
            }
        }
        /// <summary>
        /// gwe_laczy has no Name, so its wire name equals the property name, while
        /// CancelAlertOperator uses the explicit name gwe_qxlaczy.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string gwe_laczy {
            get {
                return _gwe_laczy;
            }
            set {
                _gwe_laczy = value;
            }
        }
        /// <summary>
        /// CancelAlertDate is not checked against LastAlertDate; any order of the two dates is
        /// accepted.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gwe_qxlasj")]
        public System.DateTime CancelAlertDate {
            get {
                return _gwe_qxlasj;
            }
            set {
                _gwe_qxlasj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gwe_qxlaczy")]
        public string CancelAlertOperator {
            get {
                return _gwe_qxlaczy;
            }
            set {
                _gwe_qxlaczy = value;
            }
        }
        /// <summary>
        /// VitaminD is a decimal and VitaminDResult a string; the result text is not derived from
        /// the number.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hyjc_vd")]
        public decimal VitaminD {
            get {
                return _hyjc_vd;
            }
            set {
                _hyjc_vd = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hyjc_vd_jg")]
        public string VitaminDResult {
            get {
                return _hyjc_vd_jg;
            }
            set {
                _hyjc_vd_jg = value;
            }
        }
        /// <summary>
        /// Recorder is plain text separate from OperatorName and CreatorName.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "lrr")]
        public string Recorder {
            get {
                return _lrr;
            }
            set {
                _lrr = value;
            }
        }
        /// <summary>
        /// IsOralTest is independent of DentalStatus, OralTreatment and OralOther.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "kq_tf")]
        public bool IsOralTest {
            get {
                return _kq_tf;
            }
            set {
                _kq_tf = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xlcp")]
        public string MentalHealth {
            get {
                return _xlcp;
            }
            set {
                _xlcp = value;
            }
        }
        /// <summary>
        /// PhoneNumber is a string, so leading zeros and symbols are preserved exactly; no format
        /// check is made.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "lxdh")]
        public string PhoneNumber {
            get {
                return _lxdh;
            }
            set {
                _lxdh = value;
            }
        }
        /// <summary>
        /// OralTreatment is a byte limited to 0 to 255.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_kq_zly")]
        public byte OralTreatment {
            get {
                return _wg_kq_zly;
            }
            set {
                _wg_kq_zly = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "wg_kq_qt")]
        public string OralOther {
            get {
                return _wg_kq_qt;
            }
            set {
                _wg_kq_qt = value;
            }
        }
        /// <summary>
        /// CdzValue and CdzRating are set independently; the rating is not recomputed from the
        /// value.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xqcdz")]
        public decimal CdzValue {
            get {
                return _xqcdz;
            }
            set {
                _xqcdz = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xqcdz_pj")]
        public string CdzRating {
            get {
                return _xqcdz_pj;
            }
            set {
                _xqcdz_pj = value;
            }
        }
        /// <summary>
        /// TongValue, XingValue, GaiValue, MeiValue and TieValue are decimals, each followed by a
        /// rating string.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tong")]
        public decimal TongValue {
            get {
                return _tong;
            }
            set {
                _tong = value;
            }
        }
        /// <summary>
        /// tong_pj and xing_pj serialize under their property names, while GaiRating, MeiRating and
        /// TieRating use explicit Names; either way the wire names match the backing fields.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public string tong_pj {
            get {
                return _tong_pj;
            }
            set {
                _tong_pj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xing")]
        public decimal XingValue {
            get {
                return _xing;
            }
            set {
                _xing = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute]
        public string xing_pj {
            get {
                return _xing_pj;
            }
            set {
                _xing_pj = value;
            }
        }
        /// <summary>
        /// GaiValue keeps the scale it was given, so 2.40m is written with both decimal places.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gai")]
        public decimal GaiValue {
            get {
                return _gai;
            }
            set {
                _gai = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gai_pj")]
        public string GaiRating {
            get {
                return _gai_pj;
            }
            set {
                _gai_pj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "mei")]
        public decimal MeiValue {
            get {
                return _mei;
            }
            set {
                _mei = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "mei_pj")]
        public string MeiRating {
            get {
                return _mei_pj;
            }
            set {
                _mei_pj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tie")]
        public decimal TieValue {
            get {
                return _tie;
            }
            set {
                _tie = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tie_pj")]
        public string TieRating {
            get {
                return _tie_pj;
            }
            set {
                _tie_pj = value;
            }
        }
        /// <summary>
        /// EmployeeKyAssessment and EmployeeKtAssessment are strings, not numbers, each paired with
        /// a separate rating string.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ygbmky")]
        public string EmployeeKyAssessment {
            get {
                return _ygbmky;
            }
            set {
                _ygbmky = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ygbmky_pj")]
        public string EmployeeKyRating {
            get {
                return _ygbmky_pj;
            }
            set {
                _ygbmky_pj = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ygbmkt")]
        public string EmployeeKtAssessment {
            get {
                return _ygbmkt;
            }
            set {
                _ygbmkt = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ygbmkt_pj")]
        public string EmployeeKtRating {
            get {
                return _ygbmkt_pj;
            }
            set {
                _ygbmkt_pj = value;
            }
        }
        /// <summary>
        /// AppointmentDate follows the same DateTimeKind rules as LogDate when serialized.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yyrq")]
        public System.DateTime AppointmentDate {
            get {
                return _yyrq;
            }
            set {
                _yyrq = value;
            }
        }
        /// <summary>
        /// Weekday is not computed from AppointmentDate; changing the date leaves this string as it
        /// was.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xinqi")]
        public string Weekday {
            get {
                return _xinqi;
            }
            set {
                // Stores the value without validation, like every other setter in this class.
                _xinqi = value;
            }
        }
    }
}
