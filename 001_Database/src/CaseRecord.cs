/*
 * Holds one case record as a flat set of typed fields, each exposed through a property whose
 * getter and setter only read and write its own backing field. There is no validation, no
 * conversion and no link between members, so any consistency among related flags, texts, dates and
 * counts must be kept by the callers. Field initializers give a newly constructed instance empty
 * strings, false flags and the DefaultValue constants for dates and numbers. The contract
 * attributes map every property to an element name for data-contract serialization, so instances
 * can be written to and read from serialized messages.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract Name and Namespace given here, not the class name or its CLR namespace,
    /// identify this type in serialized data. Renaming the class leaves the wire format unchanged.
    /// Altering either string stops payloads that use the old values from matching this type.
    /// </summary>
    [DataContract(Name = "rz_sj_etbj_za_gwe", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class CaseRecord
    {
        /// <summary>
        /// String fields start as string.Empty, so a record built with new returns no null from its
        /// getters. That holds only until a setter receives null, and not for instances made by the
        /// data-contract serializer. The serializer creates objects without running field
        /// initializers or the constructor, so a string whose element is absent from incoming data
        /// stays null.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so an unset date holds DefaultValue.DefaultValueForNullDate.
        /// Code that asks whether a date was entered should compare against that constant rather
        /// than a literal date. Every date field in this class uses the same sentinel.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        /// <summary>
        /// The identifier and text fields in this block are independent strings; setting one never
        /// fills or clears another, even where their stems match.
        /// </summary>
        private string _yhid = string.Empty;
        private string _zaid = string.Empty;
        private string _etid = string.Empty;
        private string _zabh = string.Empty;
        private DateTime _jdrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// A byte holds only 0 to 255. The start value comes from DefaultValue.DefaultValueForByte,
        /// and the setter stores any byte it is given.
        /// </summary>
        private byte _nl = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Int16 holds -32768 to 32767, so wider integers have to be narrowed and range-checked by
        /// the caller before assignment.
        /// </summary>
        private Int16 _yl = DefaultValue.DefaultValueForInt16;
        private string _sznl = string.Empty;
        /// <summary>
        /// Flags start false, so after construction an unset flag and one set to false on purpose
        /// cannot be told apart.
        /// </summary>
        private bool _zdpd = false;
        private string _jddwid = string.Empty;
        private string _jddwmc = string.Empty;
        private string _jdys = string.Empty;
        /// <summary>
        /// These three flags are separate bools with no exclusivity rule here; all, some or none
        /// may be true at once.
        /// </summary>
        private bool _gwfl_te = false;
        private bool _gwfl_xse = false;
        private bool _gwfl_yye = false;
        /// <summary>
        /// The byte level and the name string below it are stored separately; setting the level
        /// does not look up or change the name.
        /// </summary>
        private byte _gwfj_jb = DefaultValue.DefaultValueForByte;
        private string _gwfj_mc = string.Empty;
        private string _bscsr = string.Empty;
        private DateTime _scsj = DefaultValue.DefaultValueForNullDate;
        private string _sc_sznl = string.Empty;
        private string _scdwid = string.Empty;
        private string _scdwmc = string.Empty;
        private string _scys = string.Empty;
        /// <summary>
        /// Each flag in this run has companion dates and texts further down, but no setter ties
        /// them together.
        /// </summary>
        private bool _gwejd = false;
        private bool _zg = false;
        private DateTime _zgrq = DefaultValue.DefaultValueForNullDate;
        private string _zgyy = string.Empty;
        private string _zgdwmc = string.Empty;
        private string _zgys = string.Empty;
        private bool _ja = false;
        private DateTime _jarq = DefaultValue.DefaultValueForNullDate;
        private string _jayy = string.Empty;
        private string _jadwmc = string.Empty;
        private string _jays = string.Empty;
        private bool _blxhd = false;
        /// <summary>
        /// The three counts are stored independently and start at DefaultValue.DefaultValueForInt.
        /// Nothing here sums the first two into _hd_zts or checks that the values agree, and
        /// negative numbers are accepted.
        /// </summary>
        private int _hd_shts = DefaultValue.DefaultValueForInt;
        private int _hd_jsts = DefaultValue.DefaultValueForInt;
        private int _hd_zts = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Ten independent flags follow, ending with _zqyc_qt; each defaults to false and is set
        /// only by its own property.
        /// </summary>
        private bool _zqyc_prkl = false;
        private bool _zqyc_zfyds = false;
        private bool _zqyc_ztycyl = false;
        private bool _zqyc_xdt = false;
        private bool _zqyc_jnfz = false;
        private bool _zqyc_45ybzw = false;
        private bool _zqyc_6ybxt = false;
        private bool _zqyc_yczssm = false;
        private bool _zqyc_smyc = false;
        private bool _zqyc_qt = false;
        /// <summary>
        /// This detail text is not tied to the _zqyc_qt flag above: either can be set without the
        /// other, and clearing the flag leaves the text in place.
        /// </summary>
        private string _zqyc_qt_mx = string.Empty;
        private string _gwys_cq = string.Empty;
        private string _gwys_cs = string.Empty;
        private string _gwys_ch = string.Empty;
        private string _gwys_qt = string.Empty;
        /// <summary>
        /// The free-text fields in this and the following blocks carry no length limit or format
        /// check here, so whatever string a caller assigns is stored and serialized as given.
        /// </summary>
        private string _zkjc_ysfs_wc = string.Empty;
        private string _zkjc_ysfs_moro = string.Empty;
        private string _zkjc_ysfs_atnr = string.Empty;
        private string _zkjc_ysfs_tlr = string.Empty;
        private string _zkjc_ysfs_cw = string.Empty;
        private string _zkjc_lzfs_jlz = string.Empty;
        private string _zkjc_lzfs_qglz = string.Empty;
        private string _zkjc_lzfs_jls = string.Empty;
        private string _zkjc_zwpmfs_qf = string.Empty;
        private string _zkjc_zwpmfs_cf = string.Empty;
        private string _zkjc_zwpmfs_hf = string.Empty;
        private string _ydfy_st = string.Empty;
        private string _ydfy_tqtt = string.Empty;
        private string _ydfy_tt = string.Empty;
        private string _ydfy_fwzc = string.Empty;
        private string _ydfy_fs = string.Empty;
        private string _ydfy_zw = string.Empty;
        private string _ydfy_px = string.Empty;
        private string _ydfy_gwbc = string.Empty;
        private string _ydfy_zhan = string.Empty;
        private string _ydfy_xing = string.Empty;
        private string _ydfy_jxdz = string.Empty;
        private string _zsjc_yww = string.Empty;
        /// <summary>
        /// The string just above and the seven flags starting here share the _zsjc_ stem but are
        /// stored separately; the string does not summarise the flags.
        /// </summary>
        private bool _zsjc_jgfz = false;
        private bool _zsjc_szhs = false;
        private bool _zsjc_mzns = false;
        private bool _zsjc_jwq = false;
        private bool _zsjc_xzjdc = false;
        private bool _zsjc_jznf = false;
        private bool _zsjc_zwf = false;
        /// <summary>
        /// _vozsfs_yc and the eight flags under it are all independent; setting _vozsfs_yc to false
        /// leaves the sub-flags as they were.
        /// </summary>
        private bool _vozsfs_yc = false;
        private bool _vozsfs_yc_lq = false;
        private bool _vozsfs_yc_lwxc = false;
        private bool _vozsfs_yc_fwwxc = false;
        private bool _vozsfs_yc_clxc = false;
        private bool _vozsfs_yc_collsp = false;
        private bool _vozsfs_yc_cwxc = false;
        private bool _vozsfs_yc_collcz = false;
        private bool _vozsfs_yc_qt = false;
        /// <summary>
        /// As with the earlier detail text, this string is independent of the _vozsfs_yc_qt flag
        /// and survives when that flag is cleared.
        /// </summary>
        private string _vozsfs_yc_qt_mx = string.Empty;
        private bool _vozsfs_qtzc = false;
        private string _jzl = string.Empty;
        private string _jzl_yc = string.Empty;
        private string _jzl_wjz = string.Empty;
        private string _jzl_bw = string.Empty;
        private string _jl = string.Empty;
        private string _jl_yc = string.Empty;
        /// <summary>
        /// Each _yc string here sits next to the string of the same stem, but the two are separate
        /// members; writing one leaves the other unchanged.
        /// </summary>
        private string _gjhdd_nsjj = string.Empty;
        private string _gjhdd_nsjj_yc = string.Empty;
        private string _gjhdd_gwj = string.Empty;
        private string _gjhdd_gwj_yc = string.Empty;
        private string _gjhdd_zbqj = string.Empty;
        private string _gjhdd_zbqj_yc_z = string.Empty;
        private string _gjhdd_zbqj_yc_y = string.Empty;
        private string _gjhdd_gesy = string.Empty;
        private string _fzjc = string.Empty;
        private string _zd = string.Empty;
        private string _jy = string.Empty;
        /// <summary>
        /// _zt is a byte state code with no named values in this class, so any meaning of its
        /// numbers is defined elsewhere.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        /// <summary>
        /// No setter in this class updates _last_modified, so it changes only when a caller assigns
        /// it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private string _jqid = string.Empty;
        private string _zhg = string.Empty;
        private string _bblx = string.Empty;
        /// <summary>
        /// This Int16 has the same range limits as _yl and is not linked to it.
        /// </summary>
        private Int16 _jztl_yl = DefaultValue.DefaultValueForInt16;
        private string _jztl_sznl = string.Empty;
        private string _lybsc_zz = string.Empty;
        private string _lybsc_stjc_sfy = string.Empty;
        private string _lybsc_stjc_tfy = string.Empty;
        private string _lybsc_stjc_rlfy = string.Empty;
        private string _lybsc_yww_lqtt = string.Empty;
        private string _lybsc_fww_tt = string.Empty;
        private string _lybsc_fww_szzc = string.Empty;
        private string _lybsc_jzl_zsz = string.Empty;
        private string _lybsc_jzl_ysz = string.Empty;
        private string _lybsc_jzl_zxz = string.Empty;
        private string _lybsc_jzl_yxz = string.Empty;
        private string _lybsc_yczs = string.Empty;
        private string _lybsc_qt = string.Empty;
        private string _lybsc_qt_mx = string.Empty;
        private string _lybsc_cl = string.Empty;
        /// <summary>
        /// Each of these flags matches a string field of the same stem in the _lybsc_ group above,
        /// yet neither member is derived from the other.
        /// </summary>
        private bool _lybsc_stjc_sfy_yc = false;
        private bool _lybsc_stjc_tfy_yc = false;
        private bool _lybsc_stjc_rlfy_yc = false;
        private bool _lybsc_yww_lqtt_yc = false;
        private bool _lybsc_fww_tt_yc = false;
        private bool _lybsc_fww_szzc_yc = false;
        private bool _lybsc_jzl_zsz_yc = false;
        private bool _lybsc_jzl_ysz_yc = false;
        private bool _lybsc_jzl_zxz_yc = false;
        private bool _lybsc_jzl_yxz_yc = false;
        private bool _lybsc_yczs_yc = false;
        /// <summary>
        /// The constructor adds nothing beyond the field initializers, so a new record holds
        /// exactly the defaults listed above. Deserialization bypasses it, so setup code placed
        /// here would not run for records read from a message.
        /// </summary>
        public CaseRecord() { }
        /// <summary>
        /// Name fixes the element name in serialized data apart from the property name. The C#
        /// property here can be renamed freely, but changing the Name string breaks compatibility
        /// with data that uses the old element name.
        /// </summary>
        [DataMember(Name = "rzid")]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        [DataMember(Name = "czyid")]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        [DataMember(Name = "czyxm")]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        /// <summary>
        /// DataMember leaves IsRequired false, so a message without this element still
        /// deserializes. The field then keeps default(DateTime), DateTime.MinValue, not the
        /// DefaultValue sentinel a new record starts with, because initializers are skipped.
        /// </summary>
        [DataMember(Name = "rq")]
        public DateTime RecordDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        /// <summary>
        /// With no Name given, the element takes the property name itself, status. Renaming this
        /// property therefore changes the wire format, and the same holds for every other member in
        /// this class whose DataMember omits Name.
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember(Name = "rzbz")]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        [DataMember(Name = "yhid")]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember(Name = "zaid")]
        public string CaseId
        {
            get { return _zaid; }
            set { _zaid = value; }
        }
        [DataMember(Name = "etid")]
        public string EventTypeId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        [DataMember(Name = "zabh")]
        public string CaseNumber
        {
            get { return _zabh; }
            set { _zabh = value; }
        }
        [DataMember(Name = "jdrq")]
        public DateTime ReportDate
        {
            get { return _jdrq; }
            set { _jdrq = value; }
        }
        /// <summary>
        /// Because the backing type is byte, an unchecked cast from int wraps silently: (byte)300
        /// stores 44, since 300 - 256 = 44. In a checked context the same cast throws
        /// OverflowException instead.
        /// </summary>
        [DataMember(Name = "nl")]
        public byte Age
        {
            get { return _nl; }
            set { _nl = value; }
        }
        /// <summary>
        /// Stored as Int16, so in an unchecked context (short)40000 becomes -25536, which is 40000
        /// - 65536.
        /// </summary>
        [DataMember(Name = "yl")]
        public Int16 Level
        {
            get { return _yl; }
            set { _yl = value; }
        }
        [DataMember(Name = "sznl")]
        public string UnitYears
        {
            get { return _sznl; }
            set { _sznl = value; }
        }
        [DataMember(Name = "zdpd")]
        public bool IsDetermined
        {
            get { return _zdpd; }
            set { _zdpd = value; }
        }
        /// <summary>
        /// Like status, this member has no Name, so its element is jddwid. The name field after it
        /// does carry a Name, so renaming these two properties affects the wire format for this one
        /// only.
        /// </summary>
        [DataMember]
        public string jddwid
        {
            get { return _jddwid; }
            set { _jddwid = value; }
        }
        [DataMember(Name = "jddwmc")]
        public string ReportUnitName
        {
            get { return _jddwmc; }
            set { _jddwmc = value; }
        }
        [DataMember(Name = "jdys")]
        public string ReportOfficer
        {
            get { return _jdys; }
            set { _jdys = value; }
        }
        [DataMember(Name = "gwfl_te")]
        public bool PostClassSpecial
        {
            get { return _gwfl_te; }
            set { _gwfl_te = value; }
        }
        [DataMember(Name = "gwfl_xse")]
        public bool PostClassMinor
        {
            get { return _gwfl_xse; }
            set { _gwfl_xse = value; }
        }
        [DataMember(Name = "gwfl_yye")]
        public bool PostClassMajor
        {
            get { return _gwfl_yye; }
            set { _gwfl_yye = value; }
        }
        /// <summary>
        /// A byte, so the level is limited to 0 through 255; the name below is not looked up from
        /// it.
        /// </summary>
        [DataMember(Name = "gwfj_jb")]
        public byte PostRankLevel
        {
            get { return _gwfj_jb; }
            set { _gwfj_jb = value; }
        }
        [DataMember(Name = "gwfj_mc")]
        public string PostRankName
        {
            get { return _gwfj_mc; }
            set { _gwfj_mc = value; }
        }
        [DataMember(Name = "bscsr")]
        public string ProcessorName
        {
            get { return _bscsr; }
            set { _bscsr = value; }
        }
        /// <summary>
        /// No ordering is checked between this date and the other dates, so a removal date earlier
        /// than _jdrq is stored as given.
        /// </summary>
        [DataMember(Name = "scsj")]
        public DateTime RemovalDate
        {
            get { return _scsj; }
            set { _scsj = value; }
        }
        [DataMember(Name = "sc_sznl")]
        public string RemovalUnitYears
        {
            get { return _sc_sznl; }
            set { _sc_sznl = value; }
        }
        /// <summary>
        /// Another member without a Name: its element is scdwid and follows the property name.
        /// </summary>
        [DataMember]
        public string scdwid
        {
            get { return _scdwid; }
            set { _scdwid = value; }
        }
        [DataMember(Name = "scdwmc")]
        public string RemovalUnitName
        {
            get { return _scdwmc; }
            set { _scdwmc = value; }
        }
        [DataMember(Name = "scys")]
        public string RemovalOfficer
        {
            get { return _scys; }
            set { _scys = value; }
        }
        [DataMember(Name = "gwejd")]
        public bool PostSecondLevel
        {
            get { return _gwejd; }
            set { _gwejd = value; }
        }
        /// <summary>
        /// The flag and the date, reason, unit and officer after it are set separately. Setting the
        /// flag to true leaves the date at the sentinel until a caller assigns one.
        /// </summary>
        [DataMember(Name = "zg")]
        public bool IsRectified
        {
            get { return _zg; }
            set { _zg = value; }
        }
        [DataMember(Name = "zgrq")]
        public DateTime RectifyDate
        {
            get { return _zgrq; }
            set { _zgrq = value; }
        }
        [DataMember(Name = "zgyy")]
        public string RectifyReason
        {
            get { return _zgyy; }
            set { _zgyy = value; }
        }
        [DataMember(Name = "zgdwmc")]
        public string RectifyUnitName
        {
            get { return _zgdwmc; }
            set { _zgdwmc = value; }
        }
        [DataMember(Name = "zgys")]
        public string RectifyOfficer
        {
            get { return _zgys; }
            set { _zgys = value; }
        }
        /// <summary>
        /// The closing flag follows the same pattern as the rectification group: it does not fill
        /// or check its date, reason, unit or officer.
        /// </summary>
        [DataMember(Name = "ja")]
        public bool IsClosed
        {
            get { return _ja; }
            set { _ja = value; }
        }
        [DataMember(Name = "jarq")]
        public DateTime CloseDate
        {
            get { return _jarq; }
            set { _jarq = value; }
        }
        [DataMember(Name = "jayy")]
        public string CloseReason
        {
            get { return _jayy; }
            set { _jayy = value; }
        }
        [DataMember(Name = "jadwmc")]
        public string CloseUnitName
        {
            get { return _jadwmc; }
            set { _jadwmc = value; }
        }
        [DataMember(Name = "jays")]
        public string CloseOfficer
        {
            get { return _jays; }
            set { _jays = value; }
        }
        [DataMember(Name = "blxhd")]
        public bool IsBlacklisted
        {
            get { return _blxhd; }
            set { _blxhd = value; }
        }
        [DataMember(Name = "hd_shts")]
        public int MeetingCount
        {
            get { return _hd_shts; }
            set { _hd_shts = value; }
        }
        [DataMember(Name = "hd_jsts")]
        public int InterviewCount
        {
            get { return _hd_jsts; }
            set { _hd_jsts = value; }
        }
        /// <summary>
        /// The getter returns the stored field, not a sum. With 2 in _hd_shts and 3 in _hd_jsts,
        /// this still reads DefaultValue.DefaultValueForInt until it is assigned.
        /// </summary>
        [DataMember(Name = "hd_zts")]
        public int TotalMeetings
        {
            get { return _hd_zts; }
            set { _hd_zts = value; }
        }
        [DataMember(Name = "zqyc_prkl")]
        public bool AbnormalEntry
        {
            get { return _zqyc_prkl; }
            set { _zqyc_prkl = value; }
        }
        [DataMember(Name = "zqyc_zfyds")]
        public bool AbnormalPoliceDuty
        {
            get { return _zqyc_zfyds; }
            set { _zqyc_zfyds = value; }
        }
        [DataMember(Name = "zqyc_ztycyl")]
        public bool AbnormalConsumption
        {
            get { return _zqyc_ztycyl; }
            set { _zqyc_ztycyl = value; }
        }
        [DataMember(Name = "zqyc_xdt")]
        public bool AbnormalCredit
        {
            get { return _zqyc_xdt; }
            set { _zqyc_xdt = value; }
        }
        [DataMember(Name = "zqyc_jnfz")]
        public bool AbnormalFunds
        {
            get { return _zqyc_jnfz; }
            set { _zqyc_jnfz = value; }
        }
        /// <summary>
        /// This element name contains digits after its first letter, which XML element names allow;
        /// only a leading digit would be invalid.
        /// </summary>
        [DataMember(Name = "zqyc_45ybzw")]
        public bool AbnormalFourFive
        {
            get { return _zqyc_45ybzw; }
            set { _zqyc_45ybzw = value; }
        }
        [DataMember(Name = "zqyc_6ybxt")]
        public bool AbnormalSixSystem
        {
            get { return _zqyc_6ybxt; }
            set { _zqyc_6ybxt = value; }
        }
        [DataMember(Name = "zqyc_yczssm")]
        public bool AbnormalExplain
        {
            get { return _zqyc_yczssm; }
            set { _zqyc_yczssm = value; }
        }
        [DataMember(Name = "zqyc_smyc")]
        public bool AbnormalSelfReport
        {
            get { return _zqyc_smyc; }
            set { _zqyc_smyc = value; }
        }
        [DataMember(Name = "zqyc_qt")]
        public bool AbnormalOther
        {
            get { return _zqyc_qt; }
            set { _zqyc_qt = value; }
        }
        [DataMember(Name = "zqyc_qt_mx")]
        public string AbnormalOtherDetail
        {
            get { return _zqyc_qt_mx; }
            set { _zqyc_qt_mx = value; }
        }
        [DataMember(Name = "gwys_cq")]
        public string DutyCq
        {
            get { return _gwys_cq; }
            set { _gwys_cq = value; }
        }
        [DataMember(Name = "gwys_cs")]
        public string DutyCs
        {
            get { return _gwys_cs; }
            set { _gwys_cs = value; }
        }
        [DataMember(Name = "gwys_ch")]
        public string DutyCh
        {
            get { return _gwys_ch; }
            set { _gwys_ch = value; }
        }
        [DataMember(Name = "gwys_qt")]
        public string DutyOther
        {
            get { return _gwys_qt; }
            set { _gwys_qt = value; }
        }
        [DataMember(Name = "zkjc_ysfs_wc")]
        public string ControlWc
        {
            get { return _zkjc_ysfs_wc; }
            set { _zkjc_ysfs_wc = value; }
        }
        /// <summary>
        /// With no Name, this element is zkjc_ysfs_moro; the other _zkjc_ members around it give
        /// explicit Names.
        /// </summary>
        [DataMember]
        public string zkjc_ysfs_moro
        {
            get { return _zkjc_ysfs_moro; }
            set { _zkjc_ysfs_moro = value; }
        }
        [DataMember(Name = "zkjc_ysfs_atnr")]
        public string ControlAtnr
        {
            get { return _zkjc_ysfs_atnr; }
            set { _zkjc_ysfs_atnr = value; }
        }
        [DataMember(Name = "zkjc_ysfs_tlr")]
        public string ControlTlr
        {
            get { return _zkjc_ysfs_tlr; }
            set { _zkjc_ysfs_tlr = value; }
        }
        [DataMember(Name = "zkjc_ysfs_cw")]
        public string ControlCw
        {
            get { return _zkjc_ysfs_cw; }
            set { _zkjc_ysfs_cw = value; }
        }
        [DataMember(Name = "zkjc_lzfs_jlz")]
        public string SeizureDetained
        {
            get { return _zkjc_lzfs_jlz; }
            set { _zkjc_lzfs_jlz = value; }
        }
        [DataMember(Name = "zkjc_lzfs_qglz")]
        public string SeizureQglz
        {
            get { return _zkjc_lzfs_qglz; }
            set { _zkjc_lzfs_qglz = value; }
        }
        [DataMember(Name = "zkjc_lzfs_jls")]
        public string SeizureJls
        {
            get { return _zkjc_lzfs_jls; }
            set { _zkjc_lzfs_jls = value; }
        }
        [DataMember(Name = "zkjc_zwpmfs_qf")]
        public string RankingQf
        {
            get { return _zkjc_zwpmfs_qf; }
            set { _zkjc_zwpmfs_qf = value; }
        }
        [DataMember(Name = "zkjc_zwpmfs_cf")]
        public string RankingCf
        {
            get { return _zkjc_zwpmfs_cf; }
            set { _zkjc_zwpmfs_cf = value; }
        }
        [DataMember(Name = "zkjc_zwpmfs_hf")]
        public string RankingHf
        {
            get { return _zkjc_zwpmfs_hf; }
            set { _zkjc_zwpmfs_hf = value; }
        }
        [DataMember(Name = "ydfy_st")]
        public string TravelSt
        {
            get { return _ydfy_st; }
            set { _ydfy_st = value; }
        }
        [DataMember(Name = "ydfy_tqtt")]
        public string TravelTqtt
        {
            get { return _ydfy_tqtt; }
            set { _ydfy_tqtt = value; }
        }
        [DataMember(Name = "ydfy_tt")]
        public string TravelTt
        {
            get { return _ydfy_tt; }
            set { _ydfy_tt = value; }
        }
        [DataMember(Name = "ydfy_fwzc")]
        public string TravelFwzc
        {
            get { return _ydfy_fwzc; }
            set { _ydfy_fwzc = value; }
        }
        [DataMember(Name = "ydfy_fs")]
        public string TravelFs
        {
            get { return _ydfy_fs; }
            set { _ydfy_fs = value; }
        }
        [DataMember(Name = "ydfy_zw")]
        public string TravelZw
        {
            get { return _ydfy_zw; }
            set { _ydfy_zw = value; }
        }
        [DataMember(Name = "ydfy_px")]
        public string TravelPx
        {
            get { return _ydfy_px; }
            set { _ydfy_px = value; }
        }
        [DataMember(Name = "ydfy_gwbc")]
        public string TravelGwbc
        {
            get { return _ydfy_gwbc; }
            set { _ydfy_gwbc = value; }
        }
        /// <summary>
        /// This member and the next one omit Name, so their elements are ydfy_zhan and ydfy_xing;
        /// the other _ydfy_ members are named explicitly.
        /// </summary>
        [DataMember]
        public string ydfy_zhan
        {
            get { return _ydfy_zhan; }
            set { _ydfy_zhan = value; }
        }
        [DataMember]
        public string ydfy_xing
        {
            get { return _ydfy_xing; }
            set { _ydfy_xing = value; }
        }
        [DataMember(Name = "ydfy_jxdz")]
        public string TravelJxdz
        {
            get { return _ydfy_jxdz; }
            set { _ydfy_jxdz = value; }
        }
        [DataMember(Name = "zsjc_yww")]
        public string ViolationYww
        {
            get { return _zsjc_yww; }
            set { _zsjc_yww = value; }
        }
        [DataMember(Name = "zsjc_jgfz")]
        public bool ViolationJgfz
        {
            get { return _zsjc_jgfz; }
            set { _zsjc_jgfz = value; }
        }
        [DataMember(Name = "zsjc_szhs")]
        public bool ViolationSzhs
        {
            get { return _zsjc_szhs; }
            set { _zsjc_szhs = value; }
        }
        [DataMember(Name = "zsjc_mzns")]
        public bool ViolationMzns
        {
            get { return _zsjc_mzns; }
            set { _zsjc_mzns = value; }
        }
        [DataMember(Name = "zsjc_jwq")]
        public bool ViolationJwq
        {
            get { return _zsjc_jwq; }
            set { _zsjc_jwq = value; }
        }
        [DataMember(Name = "zsjc_xzjdc")]
        public bool ViolationXzjdc
        {
            get { return _zsjc_xzjdc; }
            set { _zsjc_xzjdc = value; }
        }
        [DataMember(Name = "zsjc_jznf")]
        public bool ViolationJznf
        {
            get { return _zsjc_jznf; }
            set { _zsjc_jznf = value; }
        }
        [DataMember(Name = "zsjc_zwf")]
        public bool ViolationZwf
        {
            get { return _zsjc_zwf; }
            set { _zsjc_zwf = value; }
        }
        /// <summary>
        /// These nine voice flags are independent bools with no rule enforced between the first and
        /// the eight after it.
        /// </summary>
        [DataMember(Name = "vozsfs_yc")]
        public bool VoiceMethodYc
        {
            get { return _vozsfs_yc; }
            set { _vozsfs_yc = value; }
        }
        [DataMember(Name = "vozsfs_yc_lq")]
        public bool VoiceMethodLq
        {
            get { return _vozsfs_yc_lq; }
            set { _vozsfs_yc_lq = value; }
        }
        [DataMember(Name = "vozsfs_yc_lwxc")]
        public bool VoiceLwxc
        {
            get { return _vozsfs_yc_lwxc; }
            set { _vozsfs_yc_lwxc = value; }
        }
        [DataMember(Name = "vozsfs_yc_fwwxc")]
        public bool VoiceFwwxc
        {
            get { return _vozsfs_yc_fwwxc; }
            set { _vozsfs_yc_fwwxc = value; }
        }
        [DataMember(Name = "vozsfs_yc_clxc")]
        public bool VoiceClxc
        {
            get { return _vozsfs_yc_clxc; }
            set { _vozsfs_yc_clxc = value; }
        }
        /// <summary>
        /// Of the _vozsfs_yc_ sub-flags, this is the only one that omits Name, so it alone changes
        /// on the wire if the property is renamed.
        /// </summary>
        [DataMember]
        public bool vozsfs_yc_collsp
        {
            get { return _vozsfs_yc_collsp; }
            set { _vozsfs_yc_collsp = value; }
        }
        [DataMember(Name = "vozsfs_yc_cwxc")]
        public bool VoiceCwxc
        {
            get { return _vozsfs_yc_cwxc; }
            set { _vozsfs_yc_cwxc = value; }
        }
        [DataMember(Name = "vozsfs_yc_collcz")]
        public bool VoiceCollcz
        {
            get { return _vozsfs_yc_collcz; }
            set { _vozsfs_yc_collcz = value; }
        }
        [DataMember(Name = "vozsfs_yc_qt")]
        public bool VoiceOther
        {
            get { return _vozsfs_yc_qt; }
            set { _vozsfs_yc_qt = value; }
        }
        [DataMember(Name = "vozsfs_yc_qt_mx")]
        public string VoiceOtherDetail
        {
            get { return _vozsfs_yc_qt_mx; }
            set { _vozsfs_yc_qt_mx = value; }
        }
        [DataMember(Name = "vozsfs_qtzc")]
        public bool VoiceOtherAssist
        {
            get { return _vozsfs_qtzc; }
            set { _vozsfs_qtzc = value; }
        }
        /// <summary>
        /// Each exception string after this one is separate from this value and is not cleared when
        /// it is emptied.
        /// </summary>
        [DataMember(Name = "jzl")]
        public string Custody
        {
            get { return _jzl; }
            set { _jzl = value; }
        }
        [DataMember(Name = "jzl_yc")]
        public string CustodyException
        {
            get { return _jzl_yc; }
            set { _jzl_yc = value; }
        }
        [DataMember(Name = "jzl_wjz")]
        public string CustodyUnfinished
        {
            get { return _jzl_wjz; }
            set { _jzl_wjz = value; }
        }
        [DataMember(Name = "jzl_bw")]
        public string CustodyGuard
        {
            get { return _jzl_bw; }
            set { _jzl_bw = value; }
        }
        [DataMember(Name = "jl")]
        public string Detention
        {
            get { return _jl; }
            set { _jl = value; }
        }
        [DataMember(Name = "jl_yc")]
        public string DetentionException
        {
            get { return _jl_yc; }
            set { _jl_yc = value; }
        }
        [DataMember(Name = "gjhdd_nsjj")]
        public string TalkNsjj
        {
            get { return _gjhdd_nsjj; }
            set { _gjhdd_nsjj = value; }
        }
        [DataMember(Name = "gjhdd_nsjj_yc")]
        public string TalkNsjjException
        {
            get { return _gjhdd_nsjj_yc; }
            set { _gjhdd_nsjj_yc = value; }
        }
        [DataMember(Name = "gjhdd_gwj")]
        public string TalkGwj
        {
            get { return _gjhdd_gwj; }
            set { _gjhdd_gwj = value; }
        }
        [DataMember(Name = "gjhdd_gwj_yc")]
        public string TalkGwjException
        {
            get { return _gjhdd_gwj_yc; }
            set { _gjhdd_gwj_yc = value; }
        }
        [DataMember(Name = "gjhdd_zbqj")]
        public string TalkZbqj
        {
            get { return _gjhdd_zbqj; }
            set { _gjhdd_zbqj = value; }
        }
        [DataMember(Name = "gjhdd_zbqj_yc_z")]
        public string TalkZbqjExceptionZ
        {
            get { return _gjhdd_zbqj_yc_z; }
            set { _gjhdd_zbqj_yc_z = value; }
        }
        [DataMember(Name = "gjhdd_zbqj_yc_y")]
        public string TalkZbqjExceptionY
        {
            get { return _gjhdd_zbqj_yc_y; }
            set { _gjhdd_zbqj_yc_y = value; }
        }
        /// <summary>
        /// No Name here, so the element is gjhdd_gesy; the _gjhdd_ members before it give explicit
        /// Names.
        /// </summary>
        [DataMember]
        public string gjhdd_gesy
        {
            get { return _gjhdd_gesy; }
            set { _gjhdd_gesy = value; }
        }
        [DataMember(Name = "fzjc")]
        public string Supervision
        {
            get { return _fzjc; }
            set { _fzjc = value; }
        }
        [DataMember(Name = "zd")]
        public string KeyPoint
        {
            get { return _zd; }
            set { _zd = value; }
        }
        [DataMember(Name = "jy")]
        public string Opinion
        {
            get { return _jy; }
            set { _jy = value; }
        }
        /// <summary>
        /// Accepts any byte from 0 to 255; no set of allowed states is checked here.
        /// </summary>
        [DataMember(Name = "zt")]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember(Name = "dwid")]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// EmitDefaultValue is left at true, so this member and all the others are written even
        /// when they still hold their start values. An unassigned last_modified goes out as the
        /// sentinel date rather than being left out.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        [DataMember(Name = "jqid")]
        public string CaseEventId
        {
            get { return _jqid; }
            set { _jqid = value; }
        }
        [DataMember(Name = "zhg")]
        public string Comprehensive
        {
            get { return _zhg; }
            set { _zhg = value; }
        }
        [DataMember(Name = "bblx")]
        public string ReportType
        {
            get { return _bblx; }
            set { _bblx = value; }
        }
        /// <summary>
        /// Same Int16 range as Level, and stored separately from it.
        /// </summary>
        [DataMember(Name = "jztl_yl")]
        public Int16 DetentionGrade
        {
            get { return _jztl_yl; }
            set { _jztl_yl = value; }
        }
        [DataMember(Name = "jztl_sznl")]
        public string DetentionUnitYears
        {
            get { return _jztl_sznl; }
            set { _jztl_sznl = value; }
        }
        /// <summary>
        /// From here most _lybsc_ members omit Name, while RetentionYwwLqtt and the jzl and yczs
        /// members give one. In both cases the element names match the field stems, so only the
        /// unnamed ones change if their properties are renamed.
        /// </summary>
        [DataMember]
        public string lybsc_zz
        {
            get { return _lybsc_zz; }
            set { _lybsc_zz = value; }
        }
        [DataMember]
        public string lybsc_stjc_sfy
        {
            get { return _lybsc_stjc_sfy; }
            set { _lybsc_stjc_sfy = value; }
        }
        [DataMember]
        public string lybsc_stjc_tfy
        {
            get { return _lybsc_stjc_tfy; }
            set { _lybsc_stjc_tfy = value; }
        }
        [DataMember]
        public string lybsc_stjc_rlfy
        {
            get { return _lybsc_stjc_rlfy; }
            set { _lybsc_stjc_rlfy = value; }
        }
        [DataMember(Name = "lybsc_yww_lqtt")]
        public string RetentionYwwLqtt
        {
            get { return _lybsc_yww_lqtt; }
            set { _lybsc_yww_lqtt = value; }
        }
        [DataMember]
        public string lybsc_fww_tt
        {
            get { return _lybsc_fww_tt; }
            set { _lybsc_fww_tt = value; }
        }
        [DataMember]
        public string lybsc_fww_szzc
        {
            get { return _lybsc_fww_szzc; }
            set { _lybsc_fww_szzc = value; }
        }
        [DataMember(Name = "lybsc_jzl_zsz")]
        public string RetentionJzlZsz
        {
            get { return _lybsc_jzl_zsz; }
            set { _lybsc_jzl_zsz = value; }
        }
        [DataMember(Name = "lybsc_jzl_ysz")]
        public string RetentionJzlYsz
        {
            get { return _lybsc_jzl_ysz; }
            set { _lybsc_jzl_ysz = value; }
        }
        [DataMember(Name = "lybsc_jzl_zxz")]
        public string RetentionJzlZxz
        {
            get { return _lybsc_jzl_zxz; }
            set { _lybsc_jzl_zxz = value; }
        }
        [DataMember(Name = "lybsc_jzl_yxz")]
        public string RetentionJzlYxz
        {
            get { return _lybsc_jzl_yxz; }
            set { _lybsc_jzl_yxz = value; }
        }
        [DataMember(Name = "lybsc_yczs")]
        public string RetentionYczs
        {
            get { return _lybsc_yczs; }
            set { _lybsc_yczs = value; }
        }
        [DataMember]
        public string lybsc_qt
        {
            get { return _lybsc_qt; }
            set { _lybsc_qt = value; }
        }
        [DataMember]
        public string lybsc_qt_mx
        {
            get { return _lybsc_qt_mx; }
            set { _lybsc_qt_mx = value; }
        }
        [DataMember]
        public string lybsc_cl
        {
            get { return _lybsc_cl; }
            set { _lybsc_cl = value; }
        }
        /// <summary>
        /// This flag and the next two have no Name, so their elements are the property names; the
        /// flags are not set from the matching strings above.
        /// </summary>
        [DataMember]
        public bool lybsc_stjc_sfy_yc
        {
            get { return _lybsc_stjc_sfy_yc; }
            set { _lybsc_stjc_sfy_yc = value; }
        }
        [DataMember]
        public bool lybsc_stjc_tfy_yc
        {
            get { return _lybsc_stjc_tfy_yc; }
            set { _lybsc_stjc_tfy_yc = value; }
        }
        [DataMember]
        public bool lybsc_stjc_rlfy_yc
        {
            get { return _lybsc_stjc_rlfy_yc; }
            set { _lybsc_stjc_rlfy_yc = value; }
        }
        [DataMember(Name = "lybsc_yww_lqtt_yc")]
        public bool RetentionYwwLqttException
        {
            get { return _lybsc_yww_lqtt_yc; }
            set { _lybsc_yww_lqtt_yc = value; }
        }
        [DataMember]
        public bool lybsc_fww_tt_yc
        {
            get { return _lybsc_fww_tt_yc; }
            set { _lybsc_fww_tt_yc = value; }
        }
        [DataMember]
        public bool lybsc_fww_szzc_yc
        {
            get { return _lybsc_fww_szzc_yc; }
            set { _lybsc_fww_szzc_yc = value; }
        }
        [DataMember(Name = "lybsc_jzl_zsz_yc")]
        public bool RetentionJzlZszException
        {
            get { return _lybsc_jzl_zsz_yc; }
            set { _lybsc_jzl_zsz_yc = value; }
        }
        [DataMember(Name = "lybsc_jzl_ysz_yc")]
        public bool RetentionJzlYszException
        {
            get { return _lybsc_jzl_ysz_yc; }
            set { _lybsc_jzl_ysz_yc = value; }
        }
        [DataMember(Name = "lybsc_jzl_zxz_yc")]
        public bool RetentionJzlZxzException
        {
            get { return _lybsc_jzl_zxz_yc; }
            set { _lybsc_jzl_zxz_yc = value; }
        }
        [DataMember(Name = "lybsc_jzl_yxz_yc")]
        public bool RetentionJzlYxzException
        {
            get { return _lybsc_jzl_yxz_yc; }
            set { _lybsc_jzl_yxz_yc = value; }
        }
        /// <summary>
        /// No DataMember sets Order, so members are written in ordinal order of their element
        /// names, not in declaration order. For example, bblx comes before blxhd, which comes
        /// before bscsr. A payload built by hand should follow that sorted sequence to be read back
        /// as intended.
        /// </summary>
        [DataMember(Name = "lybsc_yczs_yc")]
        public bool RetentionYczsException
        {
            get { return _lybsc_yczs_yc; }
            set { _lybsc_yczs_yc = value; }
        }
    }
}
