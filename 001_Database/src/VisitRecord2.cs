/*
 * Holds one visit record as a flat data contract for WCF-style serialization. Each private field
 * gets a starting value from its initializer and is read and written through a public property
 * marked [DataMember], so a DataContractSerializer moves the record through those properties under
 * their property names. No logic links the members: every getter returns its field and every
 * setter stores the value unchecked. Related values, such as an area id and its name, or a size
 * held both as text and as two decimals, are never kept in step. A constructed instance starts
 * with empty strings, false flags and the DefaultValue constants, while a deserialized one holds
 * only what the payload carried.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The attribute sets no Name or Namespace, so the contract name is the class name and the
    /// contract namespace is derived from the CLR namespace. Renaming the class or moving it to
    /// another namespace changes what remote peers must send and expect.
    /// </summary>
    [DataContract]
    public class VisitRecord2
    {
        /// <summary>
        /// String fields start as string.Empty, so a newly constructed record returns "" rather
        /// than null until a caller assigns null. DataContractSerializer does not run constructors
        /// or field initializers when it deserializes. A string member missing from incoming data
        /// is therefore null, not "".
        /// </summary>
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _grid = string.Empty;
        private string _etid = string.Empty;
        /// <summary>
        /// DateTime is a value type, so an unset date cannot be null. It holds whatever
        /// DefaultValue.DefaultValueForNullDate is, and code that needs to know whether a date was
        /// filled in has to compare against that same constant. After deserialization, a missing
        /// date is default(DateTime) instead.
        /// </summary>
        private DateTime _fsrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Byte fields start from DefaultValue.DefaultValueForByte. Because the setters do no
        /// checking, any value from 0 to 255 can be stored.
        /// </summary>
        private byte _csts = DefaultValue.DefaultValueForByte;
        private string _tlsc = string.Empty;
        private string _jbsc = string.Empty;
        /// <summary>
        /// Decimal measurement fields start from DefaultValue.DefaultValueForDecimal. A member
        /// absent from a deserialized payload is default(decimal), which may differ from that
        /// constant.
        /// </summary>
        private decimal _tz = DefaultValue.DefaultValueForDecimal;
        private string _tz_lcpj1 = string.Empty;
        private string _tz_lcpj2 = string.Empty;
        private decimal _sc = DefaultValue.DefaultValueForDecimal;
        private string _sc_lcpj1 = string.Empty;
        private string _sc_lcpj2 = string.Empty;
        private string _sgtz_lcpj1 = string.Empty;
        private string _sgtz_lcpj2 = string.Empty;
        private decimal _touw = DefaultValue.DefaultValueForDecimal;
        private string _touw_pj = string.Empty;
        private string _wyfs = string.Empty;
        /// <summary>
        /// Int fields start from DefaultValue.DefaultValueForInt. Negative values are accepted,
        /// since no setter checks a range.
        /// </summary>
        private int _cnl = DefaultValue.DefaultValueForInt;
        private byte _cncs = DefaultValue.DefaultValueForByte;
        private string _ot = string.Empty;
        private string _db = string.Empty;
        private byte _dbcs = DefaultValue.DefaultValueForByte;
        private decimal _tw = DefaultValue.DefaultValueForDecimal;
        private int _ml = DefaultValue.DefaultValueForInt;
        private int _hxpl = DefaultValue.DefaultValueForInt;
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
        private DateTime _yy_rq = DefaultValue.DefaultValueForNullDate;
        private string _yy_dd = string.Empty;
        private string _yy_xinq = string.Empty;
        private string _yy_ys = string.Empty;
        private string _hkdz_dqid = string.Empty;
        private string _hkdz_arrdqid = string.Empty;
        private string _hkdz_dqfhmc = string.Empty;
        private string _jtzz_dqid = string.Empty;
        private string _jtzz_arrdqid = string.Empty;
        private string _jtzz_dqfhmc = string.Empty;
        private string _jtzz_mx = string.Empty;
        private string _gsd_dqid = string.Empty;
        private string _gsd_arrdqid = string.Empty;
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
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _jqid = string.Empty;
        /// <summary>
        /// Bool fields start false, the same as default(bool). For these members, a fresh instance
        /// and a deserialized one with the member missing hold the same value.
        /// </summary>
        private bool _tb_ysc = false;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private string _fsjg = string.Empty;
        private string _cjczyid = string.Empty;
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
        /// These two decimals sit beside the string _qx_dx. None of the three is derived from or
        /// copied into the others.
        /// </summary>
        private decimal _qx_dx1 = DefaultValue.DefaultValueForDecimal;
        private decimal _qx_dx2 = DefaultValue.DefaultValueForDecimal;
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
        /// The body is empty. All starting state comes from the field initializers above, which run
        /// before the constructor body.
        /// </summary>
        public VisitRecord2()
        {
        }

        /// <summary>
        /// Each [DataMember] here has no Name or Order. The property name is the wire name, and
        /// DataContractSerializer writes the members in alphabetical order of those names. Renaming
        /// a property therefore renames and reorders its element for every peer. EmitDefaultValue
        /// keeps its default of true, so empty and default values are still written out.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// The setter stores any string, including null or "". Nothing in this class enforces that
        /// the id is present or unique.
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        public string GroupId
        {
            get { return _grid; }
            set { _grid = value; }
        }
        [DataMember]
        public string EntryId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        /// <summary>
        /// The setter stores the DateTime exactly as given, with no time-zone conversion and no
        /// check against the other dates in the record.
        /// </summary>
        [DataMember]
        public DateTime SendDate
        {
            get { return _fsrq; }
            set { _fsrq = value; }
        }
        /// <summary>
        /// This property exposes a raw byte code with no enum or lookup in this class. Any byte is
        /// stored, and its meaning is left to callers.
        /// </summary>
        [DataMember]
        public byte CheckStatus
        {
            get { return _csts; }
            set { _csts = value; }
        }
        [DataMember]
        public string ExamFindings
        {
            get { return _tlsc; }
            set { _tlsc = value; }
        }
        [DataMember]
        public string PhysicalFindings
        {
            get { return _jbsc; }
            set { _jbsc = value; }
        }
        /// <summary>
        /// The weight is stored as given with no range check, so zero or negative values pass.
        /// Changing it does not recompute WeightEvalOne, WeightEvalTwo or WeightEvalSix.
        /// </summary>
        [DataMember]
        public decimal BodyWeight
        {
            get { return _tz; }
            set { _tz = value; }
        }
        /// <summary>
        /// The weight, height and weight-height evaluations (One, Two and Six) are independent
        /// strings. They are not derived from BodyWeight or BodyHeight and are not updated when
        /// those change.
        /// </summary>
        [DataMember]
        public string WeightEvalOne
        {
            get { return _tz_lcpj1; }
            set { _tz_lcpj1 = value; }
        }
        [DataMember]
        public string WeightEvalTwo
        {
            get { return _tz_lcpj2; }
            set { _tz_lcpj2 = value; }
        }
        /// <summary>
        /// The height is stored unchecked, like BodyWeight. The height evaluations are separate
        /// strings that this class never refreshes.
        /// </summary>
        [DataMember]
        public decimal BodyHeight
        {
            get { return _sc; }
            set { _sc = value; }
        }
        [DataMember]
        public string HeightEvalOne
        {
            get { return _sc_lcpj1; }
            set { _sc_lcpj1 = value; }
        }
        [DataMember]
        public string HeightEvalTwo
        {
            get { return _sc_lcpj2; }
            set { _sc_lcpj2 = value; }
        }
        [DataMember]
        public string WeightHeightEvalOne
        {
            get { return _sgtz_lcpj1; }
            set { _sgtz_lcpj1 = value; }
        }
        [DataMember]
        public string WeightHeightEvalTwo
        {
            get { return _sgtz_lcpj2; }
            set { _sgtz_lcpj2 = value; }
        }
        /// <summary>
        /// The head circumference decimal and its evaluation string are stored separately. Setting
        /// one leaves the other unchanged.
        /// </summary>
        [DataMember]
        public decimal HeadCircumference
        {
            get { return _touw; }
            set { _touw = value; }
        }
        [DataMember]
        public string HeadCircumferenceEval
        {
            get { return _touw_pj; }
            set { _touw_pj = value; }
        }
        [DataMember]
        public string FeedingMethod
        {
            get { return _wyfs; }
            set { _wyfs = value; }
        }
        /// <summary>
        /// The count is an int with no lower or upper bound enforced. ToothStatus is a separate
        /// byte and is not recomputed from this count.
        /// </summary>
        [DataMember]
        public int ToothCount
        {
            get { return _cnl; }
            set { _cnl = value; }
        }
        [DataMember]
        public byte ToothStatus
        {
            get { return _cncs; }
            set { _cncs = value; }
        }
        [DataMember]
        public string Observation
        {
            get { return _ot; }
            set { _ot = value; }
        }
        [DataMember]
        public string DevelopmentStatus
        {
            get { return _db; }
            set { _db = value; }
        }
        /// <summary>
        /// DevelopmentCode is a byte kept apart from the DevelopmentStatus string. Both are written
        /// as given, with no mapping between them.
        /// </summary>
        [DataMember]
        public byte DevelopmentCode
        {
            get { return _dbcs; }
            set { _dbcs = value; }
        }
        /// <summary>
        /// Temperature is stored as a decimal, while PulseRate and RespirationRate are ints. None
        /// of them is range-checked.
        /// </summary>
        [DataMember]
        public decimal BodyTemperature
        {
            get { return _tw; }
            set { _tw = value; }
        }
        [DataMember]
        public int PulseRate
        {
            get { return _ml; }
            set { _ml = value; }
        }
        [DataMember]
        public int RespirationRate
        {
            get { return _hxpl; }
            set { _hxpl = value; }
        }
        /// <summary>
        /// The main findings text and its companion "Other" text are separate members. Clearing one
        /// does not clear the other.
        /// </summary>
        [DataMember]
        public string ComplexionFindings
        {
            get { return _ms; }
            set { _ms = value; }
        }
        [DataMember]
        public string ComplexionOther
        {
            get { return _ms_qt; }
            set { _ms_qt = value; }
        }
        [DataMember]
        public string ActivityLevel
        {
            get { return _hd; }
            set { _hd = value; }
        }
        [DataMember]
        public string FontanelleFindings
        {
            get { return _qx; }
            set { _qx = value; }
        }
        [DataMember]
        public string FontanelleOther
        {
            get { return _qx_qt; }
            set { _qx_qt = value; }
        }
        /// <summary>
        /// This string size is independent of FontanelleSizeOne and FontanelleSizeTwo. Callers that
        /// set one form must set the other themselves if both are meant to agree.
        /// </summary>
        [DataMember]
        public string FontanelleSize
        {
            get { return _qx_dx; }
            set { _qx_dx = value; }
        }
        /// <summary>
        /// Each body-area finding has a paired Abnormal string. The class does not clear the
        /// abnormal text when the finding changes, and does not require it when one is set.
        /// </summary>
        [DataMember]
        public string EyeFindings
        {
            get { return _ywg; }
            set { _ywg = value; }
        }
        [DataMember]
        public string EyeAbnormal
        {
            get { return _ywg_yc; }
            set { _ywg_yc = value; }
        }
        [DataMember]
        public string MouthFindings
        {
            get { return _szhdd; }
            set { _szhdd = value; }
        }
        [DataMember]
        public string MouthAbnormal
        {
            get { return _szhdd_yc; }
            set { _szhdd_yc = value; }
        }
        [DataMember]
        public string EarFindings
        {
            get { return _ewg; }
            set { _ewg = value; }
        }
        [DataMember]
        public string EarAbnormal
        {
            get { return _ewg_yc; }
            set { _ewg_yc = value; }
        }
        [DataMember]
        public string NeckFindings
        {
            get { return _jbbk; }
            set { _jbbk = value; }
        }
        [DataMember]
        public string NeckAbnormal
        {
            get { return _jbbk_yc; }
            set { _jbbk_yc = value; }
        }
        [DataMember]
        public string NoseFindings
        {
            get { return _bi; }
            set { _bi = value; }
        }
        [DataMember]
        public string NoseAbnormal
        {
            get { return _bi_yc; }
            set { _bi_yc = value; }
        }
        [DataMember]
        public string SkinFindings
        {
            get { return _ph; }
            set { _ph = value; }
        }
        [DataMember]
        public string SkinAbnormal
        {
            get { return _ph_yc; }
            set { _ph_yc = value; }
        }
        [DataMember]
        public string OralFindings
        {
            get { return _kq; }
            set { _kq = value; }
        }
        [DataMember]
        public string OralAbnormal
        {
            get { return _kq_yc; }
            set { _kq_yc = value; }
        }
        [DataMember]
        public string BoneFindings
        {
            get { return _gm; }
            set { _gm = value; }
        }
        [DataMember]
        public string BoneAbnormal
        {
            get { return _gm_yc; }
            set { _gm_yc = value; }
        }
        /// <summary>
        /// This property keeps a lowercase name, and that name is exactly what appears on the wire.
        /// Renaming it to match the other properties would break compatibility with serialized data
        /// and peers.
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
        public string GenitalFindings
        {
            get { return _wszq; }
            set { _wszq = value; }
        }
        [DataMember]
        public string GenitalAbnormal
        {
            get { return _wszq_yc; }
            set { _wszq_yc = value; }
        }
        [DataMember]
        public string AbdomenFindings
        {
            get { return _fbcz; }
            set { _fbcz = value; }
        }
        [DataMember]
        public string AbdomenAbnormal
        {
            get { return _fbcz_yc; }
            set { _fbcz_yc = value; }
        }
        [DataMember]
        public string SpineFindings
        {
            get { return _jz; }
            set { _jz = value; }
        }
        [DataMember]
        public string SpineAbnormal
        {
            get { return _jz_yc; }
            set { _jz_yc = value; }
        }
        [DataMember]
        public string JointFindings
        {
            get { return _jd; }
            set { _jd = value; }
        }
        [DataMember]
        public string JointAbnormal
        {
            get { return _jd_yc; }
            set { _jd_yc = value; }
        }
        /// <summary>
        /// The assessment is a single free string with no paired abnormal member.
        /// </summary>
        [DataMember]
        public string NeuroAssessment
        {
            get { return _sjxwpd; }
            set { _sjxwpd = value; }
        }
        /// <summary>
        /// The limb findings carry two extra note strings. All three are stored independently.
        /// </summary>
        [DataMember]
        public string LimbFindings
        {
            get { return _zz; }
            set { _zz = value; }
        }
        [DataMember]
        public string LimbOtherNote
        {
            get { return _zz_yy; }
            set { _zz_yy = value; }
        }
        [DataMember]
        public string LimbOrthopedicNote
        {
            get { return _zz_jgks; }
            set { _zz_jgks = value; }
        }
        [DataMember]
        public string ZoneFindings
        {
            get { return _zd; }
            set { _zd = value; }
        }
        /// <summary>
        /// The appointment date, place, request and doctor are four unrelated fields. Setting the
        /// date does not validate or fill in the others.
        /// </summary>
        [DataMember]
        public DateTime AppointmentDate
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
        public string AppointmentDoctor
        {
            get { return _yy_ys; }
            set { _yy_ys = value; }
        }
        /// <summary>
        /// Each address group (registered, residence and work) holds an area id, a child id and a
        /// display name. They are stored separately, so setting an id does not look up or refresh
        /// its name.
        /// </summary>
        [DataMember]
        public string RegisteredAreaId
        {
            get { return _hkdz_dqid; }
            set { _hkdz_dqid = value; }
        }
        [DataMember]
        public string RegisteredAreaChildId
        {
            get { return _hkdz_arrdqid; }
            set { _hkdz_arrdqid = value; }
        }
        [DataMember]
        public string RegisteredAreaName
        {
            get { return _hkdz_dqfhmc; }
            set { _hkdz_dqfhmc = value; }
        }
        [DataMember]
        public string ResidenceAreaId
        {
            get { return _jtzz_dqid; }
            set { _jtzz_dqid = value; }
        }
        [DataMember]
        public string ResidenceAreaChildId
        {
            get { return _jtzz_arrdqid; }
            set { _jtzz_arrdqid = value; }
        }
        [DataMember]
        public string ResidenceAreaName
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value; }
        }
        /// <summary>
        /// The free-text residence detail is not combined with the residence area members by this
        /// class.
        /// </summary>
        [DataMember]
        public string ResidenceDetail
        {
            get { return _jtzz_mx; }
            set { _jtzz_mx = value; }
        }
        [DataMember]
        public string WorkAreaId
        {
            get { return _gsd_dqid; }
            set { _gsd_dqid = value; }
        }
        [DataMember]
        public string WorkAreaChildId
        {
            get { return _gsd_arrdqid; }
            set { _gsd_arrdqid = value; }
        }
        [DataMember]
        public string WorkAreaName
        {
            get { return _gsd_dqfhmc; }
            set { _gsd_dqfhmc = value; }
        }
        /// <summary>
        /// The unit id and unit name are independent strings. A mismatched pair is stored without
        /// complaint.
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
        /// <summary>
        /// The send unit id, unit name, sender name and address are plain strings, none derived
        /// from another.
        /// </summary>
        [DataMember]
        public string SendUnitId
        {
            get { return _fsdwid; }
            set { _fsdwid = value; }
        }
        [DataMember]
        public string SendUnitName
        {
            get { return _fsdwmc; }
            set { _fsdwmc = value; }
        }
        [DataMember]
        public string SenderName
        {
            get { return _fsys; }
            set { _fsys = value; }
        }
        [DataMember]
        public string SendAddress
        {
            get { return _fsdd; }
            set { _fsdd = value; }
        }
        /// <summary>
        /// This lowercase name is the wire name. Unlike its neighbour EntryUnitName, it was not
        /// given a different property name, so any rename changes the contract.
        /// </summary>
        [DataMember]
        public string lrdwid
        {
            get { return _lrdwid; }
            set { _lrdwid = value; }
        }
        [DataMember]
        public string EntryUnitName
        {
            get { return _lrdwmc; }
            set { _lrdwmc = value; }
        }
        [DataMember]
        public string EntryStaffName
        {
            get { return _lrys; }
            set { _lrys = value; }
        }
        /// <summary>
        /// RecordState is a raw byte like CheckStatus. Nothing here restricts it to particular
        /// values or ties it to DeletedDate.
        /// </summary>
        [DataMember]
        public byte RecordState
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
        /// <summary>
        /// This DateTime defaults to the same DefaultValue date constant as the other dates.
        /// </summary>
        [DataMember]
        public DateTime ReportVersionDate
        {
            get { return _bbh; }
            set { _bbh = value; }
        }
        /// <summary>
        /// The created, updated and deleted audit members are never filled in by this class.
        /// Callers must set both the date and the operator id or name themselves.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value; }
        }
        [DataMember]
        public string CreatedByName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _gxrq; }
            set { _gxrq = value; }
        }
        [DataMember]
        public string UpdatedByName
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
        }
        /// <summary>
        /// Setting DeletedDate changes no other member, including RecordState and ReportedFlag.
        /// </summary>
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _scrq; }
            set { _scrq = value; }
        }
        [DataMember]
        public string DeletedById
        {
            get { return _scczyid; }
            set { _scczyid = value; }
        }
        [DataMember]
        public string DeletedByName
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
        /// <summary>
        /// The batch id is a plain string, stored unchecked.
        /// </summary>
        [DataMember]
        public string BatchId
        {
            get { return _jqid; }
            set { _jqid = value; }
        }
        /// <summary>
        /// This flag starts false and is not set automatically when any other member changes.
        /// </summary>
        [DataMember]
        public bool ReportedFlag
        {
            get { return _tb_ysc; }
            set { _tb_ysc = value; }
        }
        /// <summary>
        /// This property keeps its lowercase wire name. It is not updated by any setter in the
        /// class, so changing other properties leaves it at its previous value.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        /// <summary>
        /// The send result is free text, separate from SendMethodCode and SendMethodName.
        /// </summary>
        [DataMember]
        public string SendResult
        {
            get { return _fsjg; }
            set { _fsjg = value; }
        }
        [DataMember]
        public string CreatedById
        {
            get { return _cjczyid; }
            set { _cjczyid = value; }
        }
        /// <summary>
        /// The immunization flags are independent bools. ImmunizationOtherDetail is stored whether
        /// or not ImmunizationOther is true.
        /// </summary>
        [DataMember]
        public bool ImmunizationW
        {
            get { return _yqhb_w; }
            set { _yqhb_w = value; }
        }
        [DataMember]
        public bool ImmunizationTnb
        {
            get { return _yqhb_tnb; }
            set { _yqhb_tnb = value; }
        }
        [DataMember]
        public bool ImmunizationRgz
        {
            get { return _yqhb_rgz; }
            set { _yqhb_rgz = value; }
        }
        [DataMember]
        public bool ImmunizationOther
        {
            get { return _yqhb_qt; }
            set { _yqhb_qt = value; }
        }
        [DataMember]
        public string ImmunizationOtherDetail
        {
            get { return _yqhb_qt_mx; }
            set { _yqhb_qt_mx = value; }
        }
        /// <summary>
        /// Likewise, the condition flags are separate bools, and ConditionOtherDetail is not
        /// cleared when ConditionOther is false.
        /// </summary>
        [DataMember]
        public bool ConditionSc
        {
            get { return _csqk_sc; }
            set { _csqk_sc = value; }
        }
        [DataMember]
        public bool ConditionTx
        {
            get { return _csqk_tx; }
            set { _csqk_tx = value; }
        }
        [DataMember]
        public bool ConditionCq
        {
            get { return _csqk_cq; }
            set { _csqk_cq = value; }
        }
        [DataMember]
        public bool ConditionPgc
        {
            get { return _csqk_pgc; }
            set { _csqk_pgc = value; }
        }
        [DataMember]
        public bool ConditionSdt
        {
            get { return _csqk_sdt; }
            set { _csqk_sdt = value; }
        }
        [DataMember]
        public bool ConditionTw
        {
            get { return _csqk_tw; }
            set { _csqk_tw = value; }
        }
        [DataMember]
        public bool ConditionOther
        {
            get { return _csqk_qt; }
            set { _csqk_qt = value; }
        }
        [DataMember]
        public string ConditionOtherDetail
        {
            get { return _csqk_qt_mx; }
            set { _csqk_qt_mx = value; }
        }
        /// <summary>
        /// These activity bools are unrelated to the ActivityLevel string. Setting a flag does not
        /// change that text.
        /// </summary>
        [DataMember]
        public bool ActivityW
        {
            get { return _hd_w; }
            set { _hd_w = value; }
        }
        [DataMember]
        public bool ActivityMb
        {
            get { return _hd_mb; }
            set { _hd_mb = value; }
        }
        [DataMember]
        public bool ActivityQg
        {
            get { return _hd_qg; }
            set { _hd_qg = value; }
        }
        [DataMember]
        public bool ActivitySz
        {
            get { return _hd_sz; }
            set { _hd_sz = value; }
        }
        /// <summary>
        /// hd_souz keeps its lowercase wire name. Renaming it to match the other Activity flags
        /// would change the contract.
        /// </summary>
        [DataMember]
        public bool hd_souz
        {
            get { return _hd_souz; }
            set { _hd_souz = value; }
        }
        /// <summary>
        /// FontanelleSizeOne and FontanelleSizeTwo are decimals independent of the FontanelleSize
        /// string. No conversion between them happens here.
        /// </summary>
        [DataMember]
        public decimal FontanelleSizeOne
        {
            get { return _qx_dx1; }
            set { _qx_dx1 = value; }
        }
        [DataMember]
        public decimal FontanelleSizeTwo
        {
            get { return _qx_dx2; }
            set { _qx_dx2 = value; }
        }
        /// <summary>
        /// The "Six" evaluations form a third set beside One and Two. They are stored unchecked and
        /// not derived from the measurements.
        /// </summary>
        [DataMember]
        public string WeightEvalSix
        {
            get { return _tz_lcpj6; }
            set { _tz_lcpj6 = value; }
        }
        [DataMember]
        public string HeightEvalSix
        {
            get { return _sc_lcpj6; }
            set { _sc_lcpj6 = value; }
        }
        [DataMember]
        public string WeightHeightEvalSix
        {
            get { return _sgtz_lcpj6; }
            set { _sgtz_lcpj6 = value; }
        }
        /// <summary>
        /// The flag defaults to false and is written even when false, since EmitDefaultValue is not
        /// turned off.
        /// </summary>
        [DataMember]
        public bool HasInsurance
        {
            get { return _aspf_bx; }
            set { _aspf_bx = value; }
        }
        /// <summary>
        /// xiong and xiong_yc keep their lowercase names as wire names. They follow the same
        /// findings and abnormal pairing as the other body areas.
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
        /// <summary>
        /// This flag is separate from ReportedFlag, and each is set only by callers.
        /// </summary>
        [DataMember]
        public bool TransportReportedFlag
        {
            get { return _jw_jtfs_ysc; }
            set { _jw_jtfs_ysc = value; }
        }
        /// <summary>
        /// The send method code and name are separate strings. Setting the code does not look up or
        /// update the name.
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
    }
}
