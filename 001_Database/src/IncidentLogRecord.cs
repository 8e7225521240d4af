/*
 * Holds one log record as a flat bag of values that data contract serialization can carry between
 * processes or layers. Each private field starts from a neutral value: empty strings, false for
 * flags, and shared placeholders from eroStandComm.DefaultValue for numbers, bytes and dates. Each
 * public property reads and writes exactly one of those fields, with no validation, conversion or
 * side effect. No member touches another's field, so there is no shared state and no call order to
 * keep: callers set whatever properties they need and pass the object to a serializer or to
 * data-access code.
 */
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Data contracts are opt-in, so only the properties marked DataMember go on the wire; the
    /// private fields are not serialized by themselves. The contract namespace comes from the CLR
    /// namespace Database when none is given, so moving this class to another namespace changes the
    /// contract and can stop peers that expect the old one from reading it.
    /// </summary>
    [DataContract]
    public class IncidentLogRecord
    {
        /// <summary>
        /// String fields start as empty strings, so an object created with new never returns null
        /// from a string property until a caller assigns null, which every setter accepts as is.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// Dates start at the shared null-date placeholder rather than a value of their own; code
        /// that tests whether a date was filled in compares with that same DefaultValue member,
        /// because this class keeps no separate "is set" flag.
        /// </summary>
        private System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _grid = string.Empty;
        private string _etid = string.Empty;
        private System.DateTime _fsrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Integer counts start at the shared int placeholder, so a freshly built record does not
        /// show zero unless that placeholder is zero; readers should not treat any particular
        /// number as "missing" without checking DefaultValue.
        /// </summary>
        private int _csts = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _tlsc = string.Empty;
        private string _jbsc = string.Empty;       
        /// <summary>
        /// Decimal amounts use the shared decimal placeholder in the same way as the int and date
        /// fields above.
        /// </summary>
        private decimal _tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _tz_lcpj1 = string.Empty;
        private string _tz_lcpj2 = string.Empty;
        private decimal _sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _sc_lcpj1 = string.Empty;
        private string _sc_lcpj2 = string.Empty;
        private string _sgtz_lcpj1 = string.Empty;
        private string _sgtz_lcpj2 = string.Empty;
        private decimal _touw = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _touw_pj = string.Empty;
        private string _wyfs = string.Empty;
        private int _cnl = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Byte fields hold 0 to 255 only; assigning an int or a larger value needs an explicit
        /// cast, which in an unchecked context keeps just the low eight bits, so 256 would be
        /// stored as 0.
        /// </summary>
        private byte _cncs = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _ot = string.Empty;
        private string _db = string.Empty;
        private byte _dbcs = eroStandComm.DefaultValue.DefaultValueForByte;
        private decimal _tw = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private int _ml = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _hxpl = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _ms = string.Empty;
        private string _ms_qt = string.Empty;
        private string _hd = string.Empty;
        private string _qx = string.Empty;
        private string _qx_qt = string.Empty;
        private string _qx_dx = string.Empty;
        private string _ywg = string.Empty;
        private string _ywg_yc = string.Empty;
        private string _szhdd = string.Empty;
        private string _szhdd_yc = string.Empty;
        private string _ewg = string.Empty;
        private string _ewg_yc = string.Empty;
        private string _jbbk = string.Empty;
        private string _jbbk_yc = string.Empty;
        private string _bi = string.Empty;
        private string _bi_yc = string.Empty;
        private string _ph = string.Empty;
        private string _ph_yc = string.Empty;
        private string _kq = string.Empty;
        private string _kq_yc = string.Empty;
        private string _gm = string.Empty;
        private string _gm_yc = string.Empty;
        private string _xinfei = string.Empty;
        private string _xinfei_yc = string.Empty;
        private string _wszq = string.Empty;
        private string _wszq_yc = string.Empty;
        private string _fbcz = string.Empty;
        private string _fbcz_yc = string.Empty;
        private string _jz = string.Empty;
        private string _jz_yc = string.Empty;
        private string _jd = string.Empty;
        private string _jd_yc = string.Empty;
        private string _sjxwpd = string.Empty;
        private string _zz = string.Empty;
        private string _zz_yy = string.Empty;
        private string _zz_jgks = string.Empty;
        private string _zd = string.Empty;
        private System.DateTime _yy_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yy_dd = string.Empty;
        private string _yy_xinq = string.Empty;
        private string _yy_ys = string.Empty;
        private string _hkdz_dqid = string.Empty;
        private string _hkdz_dqfhmc = string.Empty;
        private string _jtzz_dqid = string.Empty;
        private string _jtzz_dqfhmc = string.Empty;
        private string _jtzz_mx = string.Empty;
        private string _gsd_dqid = string.Empty;
        private string _gsd_dqfhmc = string.Empty;
        private string _gsdwid = string.Empty;
        private string _gsdwmc = string.Empty;
        private string _fsdwid = string.Empty;
        private string _fsdwmc = string.Empty;
        private string _fsys = string.Empty;
        private string _fsdd = string.Empty;
        private string _lrdwid = string.Empty;
        private string _lrdwmc = string.Empty;
        private string _lrys = string.Empty;
        private string _fsjg = string.Empty;
        private string _cjczyid = string.Empty;
        /// <summary>
        /// Flags are set to false explicitly, which matches the CLR default, so a flag left out of
        /// an incoming payload reads the same as one built with new.
        /// </summary>
        private bool _yqhb_w = false;
        private bool _yqhb_tnb = false;
        private bool _yqhb_rgz = false;
        private bool _yqhb_qt = false;
        private string _yqhb_qt_mx = string.Empty;
        private bool _csqk_sc = false;
        private bool _csqk_tx = false;
        private bool _csqk_cq = false;
        private bool _csqk_pgc = false;
        private bool _csqk_sdt = false;
        private bool _csqk_tw = false;
        private bool _csqk_qt = false;
        private string _csqk_qt_mx = string.Empty;
        private bool _hd_w = false;
        private bool _hd_mb = false;
        private bool _hd_qg = false;
        private bool _hd_sz = false;
        private bool _hd_souz = false;
        /// <summary>
        /// Two decimal companions to the string _qx_dx field; they are independent storage, and
        /// nothing here keeps the string and the two numbers in step.
        /// </summary>
        private decimal _qx_dx1 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _qx_dx2 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _tz_lcpj6 = string.Empty;
        private string _sc_lcpj6 = string.Empty;
        private string _sgtz_lcpj6 = string.Empty;
        private bool _aspf_bx = false;
        private string _xiong = string.Empty;
        private string _xiong_yc = string.Empty;
        private bool _jw_jtfs_ysc = false;
        private string _fsfs_dm = string.Empty;
        private string _fsfs_mc = string.Empty;
        /// <summary>
        /// Another byte field, with the same 0 to 255 range and the same cast rule as _cncs and
        /// _dbcs.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private string _jqid = string.Empty;
        /// <summary>
        /// Starts at the null-date placeholder like the other dates; no setter in this class
        /// updates it, so it changes only when a caller assigns it.
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Runs nothing beyond the field initialisers. When the data contract serializer reads an
        /// instance, it creates the object without calling this constructor or the initialisers, so
        /// any member missing from the payload keeps the CLR default: null for strings, 0 for
        /// numbers and DateTime.MinValue for dates, not the placeholders set above.
        /// </summary>
        public IncidentLogRecord()
        {
        }

        /// <summary>
        /// No Name is given on any DataMember, so each wire name is the property name exactly as
        /// written, including case. Renaming a property renames the serialized element and breaks
        /// callers that still send or expect the old name. Without Order values, members are
        /// written in alphabetical order of those names, not in the order they are declared here.
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }

        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }

        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }

        /// <summary>
        /// The DateTime is passed through untouched: its Kind (local, UTC or unspecified) is
        /// whatever the caller assigned, and the serializer writes it as such, so mixed kinds
        /// across records stay mixed.
        /// </summary>
        [DataMember]
        public System.DateTime Date
        {
            get { return _rq; }
            set { _rq = value; }
        }

        /// <summary>
        /// Lowercase wire name "status", because the property name is used as it stands; callers
        /// matching element names must use the same case.
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string ItemId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }

        [DataMember]
        public string GridId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        [DataMember]
        public string EventTypeId
        {
            get { return _etid; }
            set { _etid = value; }
        }

        [DataMember]
        public System.DateTime SendDate
        {
            get { return _fsrq; }
            set { _fsrq = value; }
        }

        /// <summary>
        /// Plain int with no range check; negative values and the placeholder are stored and
        /// serialized like any other number.
        /// </summary>
        [DataMember]
        public int CaseCount
        {
            get { return _csts; }
            set { _csts = value; }
        }

        [DataMember]
        public string ReviewDuration
        {
            get { return _tlsc; }
            set { _tlsc = value; }
        }

        [DataMember]
        public string BasicDuration
        {
            get { return _jbsc; }
            set { _jbsc = value; }
        }

        /// <summary>
        /// Decimal values are stored and serialized with their full precision; no rounding happens
        /// in this class.
        /// </summary>
        [DataMember]
        public decimal Investment
        {
            get { return _tz; }
            set { _tz = value; }
        }

        /// <summary>
        /// Each numeric member such as Investment has string companions ending in One, Two and,
        /// further down, Six; these are separate fields, and setting the number does not fill or
        /// clear them.
        /// </summary>
        [DataMember]
        public string InvestmentEvalOne
        {
            get { return _tz_lcpj1; }
            set { _tz_lcpj1 = value; }
        }

        [DataMember]
        public string InvestmentEvalTwo
        {
            get { return _tz_lcpj2; }
            set { _tz_lcpj2 = value; }
        }

        [DataMember]
        public decimal Scale
        {
            get { return _sc; }
            set { _sc = value; }
        }

        [DataMember]
        public string ScaleEvalOne
        {
            get { return _sc_lcpj1; }
            set { _sc_lcpj1 = value; }
        }

        [DataMember]
        public string ScaleEvalTwo
        {
            get { return _sc_lcpj2; }
            set { _sc_lcpj2 = value; }
        }

        [DataMember]
        public string PreInvestEvalOne
        {
            get { return _sgtz_lcpj1; }
            set { _sgtz_lcpj1 = value; }
        }

        [DataMember]
        public string PreInvestEvalTwo
        {
            get { return _sgtz_lcpj2; }
            set { _sgtz_lcpj2 = value; }
        }

        /// <summary>
        /// Same pattern: a decimal with a separate string companion that the setter does not derive
        /// or update.
        /// </summary>
        [DataMember]
        public decimal Input
        {
            get { return _touw; }
            set { _touw = value; }
        }

        [DataMember]
        public string InputAverage
        {
            get { return _touw_pj; }
            set { _touw_pj = value; }
        }

        [DataMember]
        public string ProcessingMode
        {
            get { return _wyfs; }
            set { _wyfs = value; }
        }

        [DataMember]
        public int ChannelCount
        {
            get { return _cnl; }
            set { _cnl = value; }
        }

        /// <summary>
        /// Byte-typed, so the 0 to 255 limit of _cncs applies to whatever count the caller stores
        /// here.
        /// </summary>
        [DataMember]
        public byte ChannelTimes
        {
            get { return _cncs; }
            set { _cncs = value; }
        }

        [DataMember]
        public string OtherText
        {
            get { return _ot; }
            set { _ot = value; }
        }

        [DataMember]
        public string DbRef
        {
            get { return _db; }
            set { _db = value; }
        }

        /// <summary>
        /// Byte-typed counterpart of DbRef, with the same range limit; nothing links the two
        /// values.
        /// </summary>
        [DataMember]
        public byte DbTimes
        {
            get { return _dbcs; }
            set { _dbcs = value; }
        }

        /// <summary>
        /// Another decimal with no range or sign check.
        /// </summary>
        [DataMember]
        public decimal Weight
        {
            get { return _tw; }
            set { _tw = value; }
        }

        [DataMember]
        public int Quantity
        {
            get { return _ml; }
            set { _ml = value; }
        }

        [DataMember]
        public int CoreFrequency
        {
            get { return _hxpl; }
            set { _hxpl = value; }
        }

        [DataMember]
        public string Mode
        {
            get { return _ms; }
            set { _ms = value; }
        }

        [DataMember]
        public string ModeOther
        {
            get { return _ms_qt; }
            set { _ms_qt = value; }
        }

        [DataMember]
        public string Activity
        {
            get { return _hd; }
            set { _hd = value; }
        }

        [DataMember]
        public string Scope
        {
            get { return _qx; }
            set { _qx = value; }
        }

        [DataMember]
        public string ScopeOther
        {
            get { return _qx_qt; }
            set { _qx_qt = value; }
        }

        [DataMember]
        public string ScopeTarget
        {
            get { return _qx_dx; }
            set { _qx_dx = value; }
        }

        /// <summary>
        /// From here on most string members come in pairs, a value followed by a property ending in
        /// Remark that maps to the matching field with the _yc suffix. The pair is two independent
        /// fields, so clearing the value leaves its remark in place unless the caller clears both.
        /// </summary>
        [DataMember]
        public string BusinessGroup
        {
            get { return _ywg; }
            set { _ywg = value; }
        }

        [DataMember]
        public string BusinessGroupRemark
        {
            get { return _ywg_yc; }
            set { _ywg_yc = value; }
        }

        [DataMember]
        public string ReceiptPlace
        {
            get { return _szhdd; }
            set { _szhdd = value; }
        }

        [DataMember]
        public string ReceiptPlaceRemark
        {
            get { return _szhdd_yc; }
            set { _szhdd_yc = value; }
        }

        [DataMember]
        public string SecondaryGroup
        {
            get { return _ewg; }
            set { _ewg = value; }
        }

        [DataMember]
        public string SecondaryGroupRemark
        {
            get { return _ewg_yc; }
            set { _ewg_yc = value; }
        }

        [DataMember]
        public string BasicDisclosure
        {
            get { return _jbbk; }
            set { _jbbk = value; }
        }

        [DataMember]
        public string BasicDisclosureRemark
        {
            get { return _jbbk_yc; }
            set { _jbbk_yc = value; }
        }

        [DataMember]
        public string Ratio
        {
            get { return _bi; }
            set { _bi = value; }
        }

        [DataMember]
        public string RatioRemark
        {
            get { return _bi_yc; }
            set { _bi_yc = value; }
        }

        [DataMember]
        public string Batch
        {
            get { return _ph; }
            set { _ph = value; }
        }

        [DataMember]
        public string BatchRemark
        {
            get { return _ph_yc; }
            set { _ph_yc = value; }
        }

        [DataMember]
        public string Attendance
        {
            get { return _kq; }
            set { _kq = value; }
        }

        [DataMember]
        public string AttendanceRemark
        {
            get { return _kq_yc; }
            set { _kq_yc = value; }
        }

        [DataMember]
        public string Purchase
        {
            get { return _gm; }
            set { _gm = value; }
        }

        [DataMember]
        public string PurchaseRemark
        {
            get { return _gm_yc; }
            set { _gm_yc = value; }
        }

        /// <summary>
        /// Lowercase wire names "xinfei" and "xinfei_yc" come straight from the property names and
        /// follow the same value-plus-_yc pairing as the Remark properties.
        /// </summary>
        [DataMember]
        public string xinfei
        {
            get { return _xinfei; }
            set { _xinfei = value; }
        }

        [DataMember]
        public string xinfei_yc
        {
            get { return _xinfei_yc; }
            set { _xinfei_yc = value; }
        }

        [DataMember]
        public string WarrantyPeriod
        {
            get { return _wszq; }
            set { _wszq = value; }
        }

        [DataMember]
        public string WarrantyPeriodRemark
        {
            get { return _wszq_yc; }
            set { _wszq_yc = value; }
        }

        [DataMember]
        public string PublishOperation
        {
            get { return _fbcz; }
            set { _fbcz = value; }
        }

        [DataMember]
        public string PublishOperationRemark
        {
            get { return _fbcz_yc; }
            set { _fbcz_yc = value; }
        }

        [DataMember]
        public string Balance
        {
            get { return _jz; }
            set { _jz = value; }
        }

        [DataMember]
        public string BalanceRemark
        {
            get { return _jz_yc; }
            set { _jz_yc = value; }
        }

        [DataMember]
        public string Progress
        {
            get { return _jd; }
            set { _jd = value; }
        }

        [DataMember]
        public string ProgressRemark
        {
            get { return _jd_yc; }
            set { _jd_yc = value; }
        }

        [DataMember]
        public string IncidentJudgement
        {
            get { return _sjxwpd; }
            set { _sjxwpd = value; }
        }

        /// <summary>
        /// A value with two companion strings, _zz_yy and _zz_jgks; as with the other groups, each
        /// is set on its own.
        /// </summary>
        [DataMember]
        public string Residence
        {
            get { return _zz; }
            set { _zz = value; }
        }

        [DataMember]
        public string ResidenceReason
        {
            get { return _zz_yy; }
            set { _zz_yy = value; }
        }

        [DataMember]
        public string ResidenceDepartment
        {
            get { return _zz_jgks; }
            set { _zz_jgks = value; }
        }

        [DataMember]
        public string Checklist
        {
            get { return _zd; }
            set { _zd = value; }
        }

        /// <summary>
        /// Uses the same null-date placeholder as Date and SendDate, so an unset appointment reads
        /// as that placeholder on a new object but as DateTime.MinValue on one read from a payload
        /// that omitted it.
        /// </summary>
        [DataMember]
        public System.DateTime AppointmentDate
        {
            get { return _yy_rq; }
            set { _yy_rq = value; }
        }
        
        [DataMember]
        public string AppointmentPlace
        {
            get { return _yy_dd; }
            set { _yy_dd = value; }
        }

        [DataMember]
        public string AppointmentRequest
        {
            get { return _yy_xinq; }
            set { _yy_xinq = value; }
        }

        [DataMember]
        public string AppointmentStaff
        {
            get { return _yy_ys; }
            set { _yy_ys = value; }
        }

        /// <summary>
        /// Area members come as an id plus a name, for hukou, family residence and workplace. The
        /// class does not look one up from the other, so callers that change an id also need to set
        /// the matching name, or the two will disagree.
        /// </summary>
        [DataMember]
        public string HukouAreaId
        {
            get { return _hkdz_dqid; }
            set { _hkdz_dqid = value; }
        }

        [DataMember]
        public string HukouAreaName
        {
            get { return _hkdz_dqfhmc; }
            set { _hkdz_dqfhmc = value; }
        }

        [DataMember]
        public string FamilyResidenceAreaId
        {
            get { return _jtzz_dqid; }
            set { _jtzz_dqid = value; }
        }

        [DataMember]
        public string FamilyResidenceAreaName
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value; }
        }

        [DataMember]
        public string FamilyResidenceDetail
        {
            get { return _jtzz_mx; }
            set { _jtzz_mx = value; }
        }

        [DataMember]
        public string WorkplaceAreaId
        {
            get { return _gsd_dqid; }
            set { _gsd_dqid = value; }
        }

        [DataMember]
        public string WorkplaceAreaName
        {
            get { return _gsd_dqfhmc; }
            set { _gsd_dqfhmc = value; }
        }

        /// <summary>
        /// Unit members follow the same id-and-name pairing for the work, sender and recorder
        /// units, again with no lookup or consistency check.
        /// </summary>
        [DataMember]
        public string WorkUnitId
        {
            get { return _gsdwid; }
            set { _gsdwid = value; }
        }

        [DataMember]
        public string WorkUnitName
        {
            get { return _gsdwmc; }
            set { _gsdwmc = value; }
        }

        [DataMember]
        public string SenderUnitId
        {
            get { return _fsdwid; }
            set { _fsdwid = value; }
        }

        [DataMember]
        public string SenderUnitName
        {
            get { return _fsdwmc; }
            set { _fsdwmc = value; }
        }

        [DataMember]
        public string SenderStaff
        {
            get { return _fsys; }
            set { _fsys = value; }
        }

        [DataMember]
        public string SendPlace
        {
            get { return _fsdd; }
            set { _fsdd = value; }
        }

        /// <summary>
        /// Wire name is the lowercase "lrdwid" while its partner below is RecorderUnitName; the two
        /// are serialized under these different naming styles and sort apart in the alphabetical
        /// member order.
        /// </summary>
        [DataMember]
        public string lrdwid
        {
            get { return _lrdwid; }
            set { _lrdwid = value; }
        }

        [DataMember]
        public string RecorderUnitName
        {
            get { return _lrdwmc; }
            set { _lrdwmc = value; }
        }

        [DataMember]
        public string RecorderStaff
        {
            get { return _lrys; }
            set { _lrys = value; }
        }

        [DataMember]
        public string SendResult
        {
            get { return _fsjg; }
            set { _fsjg = value; }
        }

        [DataMember]
        public string CreatorOperatorId
        {
            get { return _cjczyid; }
            set { _cjczyid = value; }
        }

        /// <summary>
        /// Boolean flags serialize as true or false; because their field default is false, a
        /// missing flag and an explicit false cannot be told apart once the object is read.
        /// </summary>
        [DataMember]
        public bool IsWorker
        {
            get { return _yqhb_w; }
            set { _yqhb_w = value; }
        }

        [DataMember]
        public bool IsTnb
        {
            get { return _yqhb_tnb; }
            set { _yqhb_tnb = value; }
        }

        [DataMember]
        public bool IsRgz
        {
            get { return _yqhb_rgz; }
            set { _yqhb_rgz = value; }
        }

        [DataMember]
        public bool IsOtherHazard
        {
            get { return _yqhb_qt; }
            set { _yqhb_qt = value; }
        }

        /// <summary>
        /// Free-text detail for the IsOtherHazard flag; nothing here requires it to be filled when
        /// the flag is true or empty when it is false.
        /// </summary>
        [DataMember]
        public string OtherHazardDetail
        {
            get { return _yqhb_qt_mx; }
            set { _yqhb_qt_mx = value; }
        }

        [DataMember]
        public bool IsCircumstanceSc
        {
            get { return _csqk_sc; }
            set { _csqk_sc = value; }
        }

        [DataMember]
        public bool IsCircumstanceTx
        {
            get { return _csqk_tx; }
            set { _csqk_tx = value; }
        }

        [DataMember]
        public bool IsCircumstanceCq
        {
            get { return _csqk_cq; }
            set { _csqk_cq = value; }
        }

        [DataMember]
        public bool IsCircumstancePgc
        {
            get { return _csqk_pgc; }
            set { _csqk_pgc = value; }
        }

        [DataMember]
        public bool IsCircumstanceSdt
        {
            get { return _csqk_sdt; }
            set { _csqk_sdt = value; }
        }

        [DataMember]
        public bool IsCircumstanceTw
        {
            get { return _csqk_tw; }
            set { _csqk_tw = value; }
        }

        [DataMember]
        public bool IsCircumstanceOther
        {
            get { return _csqk_qt; }
            set { _csqk_qt = value; }
        }

        /// <summary>
        /// Detail text for IsCircumstanceOther, with the same lack of coupling to its flag.
        /// </summary>
        [DataMember]
        public string CircumstanceOtherDetail
        {
            get { return _csqk_qt_mx; }
            set { _csqk_qt_mx = value; }
        }

        [DataMember]
        public bool IsActivityW
        {
            get { return _hd_w; }
            set { _hd_w = value; }
        }

        [DataMember]
        public bool IsActivityMb
        {
            get { return _hd_mb; }
            set { _hd_mb = value; }
        }

        [DataMember]
        public bool IsActivityQg
        {
            get { return _hd_qg; }
            set { _hd_qg = value; }
        }

        [DataMember]
        public bool IsActivitySz
        {
            get { return _hd_sz; }
            set { _hd_sz = value; }
        }

        /// <summary>
        /// Wire name "hd_souz" keeps its lowercase and underscore, unlike the IsActivity members
        /// above it, so consumers need that exact spelling.
        /// </summary>
        [DataMember]
        public bool hd_souz
        {
            get { return _hd_souz; }
            set { _hd_souz = value; }
        }

        /// <summary>
        /// ScopeTargetOne and ScopeTargetTwo are decimals stored beside the string ScopeTarget; a
        /// caller parsing one into the others has to do it outside this class.
        /// </summary>
        [DataMember]
        public decimal ScopeTargetOne
        {
            get { return _qx_dx1; }
            set { _qx_dx1 = value; }
        }

        [DataMember]
        public decimal ScopeTargetTwo
        {
            get { return _qx_dx2; }
            set { _qx_dx2 = value; }
        }

        /// <summary>
        /// The Six companions extend the One and Two strings for Investment, Scale and PreInvest;
        /// each is another independent field.
        /// </summary>
        [DataMember]
        public string InvestmentEvalSix
        {
            get { return _tz_lcpj6; }
            set { _tz_lcpj6 = value; }
        }

        [DataMember]
        public string ScaleEvalSix
        {
            get { return _sc_lcpj6; }
            set { _sc_lcpj6 = value; }
        }

        [DataMember]
        public string PreInvestEvalSix
        {
            get { return _sgtz_lcpj6; }
            set { _sgtz_lcpj6 = value; }
        }

        [DataMember]
        public bool IsAspfInsured
        {
            get { return _aspf_bx; }
            set { _aspf_bx = value; }
        }

        /// <summary>
        /// Lowercase wire names "xiong" and "xiong_yc", a value-and-remark pair like the others.
        /// </summary>
        [DataMember]
        public string xiong
        {
            get { return _xiong; }
            set { _xiong = value; }
        }

        [DataMember]
        public string xiong_yc
        {
            get { return _xiong_yc; }
            set { _xiong_yc = value; }
        }

        [DataMember]
        public bool IsTransportFlagged
        {
            get { return _jw_jtfs_ysc; }
            set { _jw_jtfs_ysc = value; }
        }

        /// <summary>
        /// Code and name for the send method are stored separately, with no lookup between them.
        /// </summary>
        [DataMember]
        public string SendMethodCode
        {
            get { return _fsfs_dm; }
            set { _fsfs_dm = value; }
        }

        [DataMember]
        public string SendMethodName
        {
            get { return _fsfs_mc; }
            set { _fsfs_mc = value; }
        }

        /// <summary>
        /// Byte-typed status value, distinct from the string property named status; the two are
        /// separate fields and do not update each other.
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        [DataMember]
        public string CaseId
        {
            get { return _jqid; }
            set { _jqid = value; }
        }

        /// <summary>
        /// Serialized under the lowercase name "last_modified". Nothing in this class stamps it
        /// when other properties change, so it holds only what the caller or data layer last
        /// assigned, or DateTime.MinValue if a payload left it out.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
