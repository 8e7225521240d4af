/*
 * Four plain serializable records with no behaviour, marked [DataContract] so that
 * DataContractSerializer-based code can move them as data. Each class has private backing fields
 * with defaults set where they are declared, and a [DataMember] get/set property for each field.
 * No property validates, converts or derives anything. UserId, RegistrationId, UnitId, Status and
 * last_modified appear in all four classes, so rows of the different types can be lined up on
 * those values. The defaults come from the DefaultValue constants in the imported eroStandComm
 * namespace, or from string.Empty and false.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;
namespace Database
{
    /// <summary>
    /// [DataContract] is set without Name or Namespace, so the contract name on the wire is the
    /// class name. Renaming the class or moving it out of the Database namespace changes the
    /// contract that peers must match. The record holds two parallel groups of ten fields, one with
    /// the l_ prefix and one with the r_ prefix, followed by shared fields.
    /// </summary>
    [DataContract]
    public class sj_lasc_rxa_rxmb
    {
        /// <summary>
        /// The empty constructor runs only when code calls new. DataContractSerializer builds
        /// objects without calling constructors or running field initializers. Members missing from
        /// a payload therefore come back as null strings and zero numbers, not as the defaults
        /// declared below.
        /// </summary>
        public sj_lasc_rxa_rxmb()
        { }

        /// <summary>
        /// Strings start as string.Empty so that newly constructed objects can be concatenated or
        /// compared without a null check. The setters store whatever they are given, though, so
        /// null can still replace these defaults.
        /// </summary>
        string _yhid = string.Empty;
        string _djid = string.Empty;
        string _l_fl = string.Empty;
        string _l_zk = string.Empty;
        string _l_zk_dx = string.Empty;
        string _l_zk_bw = string.Empty;
        /// <summary>
        /// A byte holds only 0 to 255. Storing an int requires a cast, and in an unchecked context
        /// a value such as 300 wraps to 44 instead of failing.
        /// </summary>
        byte _l_zk_bw_sz = DefaultValue.DefaultValueForByte;
        decimal _l_zk_bw_sz_jl = DefaultValue.DefaultValueForDecimal;
        string _l_zk_kygh = string.Empty;
        string _l_zk_jgwl = string.Empty;
        string _l_zk_qt = string.Empty;
        string _r_fl = string.Empty;
        string _r_zk = string.Empty;
        string _r_zk_dx = string.Empty;
        string _r_zk_bw = string.Empty;
        byte _r_zk_bw_sz = DefaultValue.DefaultValueForByte;
        decimal _r_zk_bw_sz_jl = DefaultValue.DefaultValueForDecimal;
        string _r_zk_kygh = string.Empty;
        string _r_zk_jgwl = string.Empty;
        string _r_zk_qt = string.Empty;
        string _clyj = string.Empty;
        string _bz = string.Empty;
        string _jcdh = string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot be null. An unset report date holds
        /// DefaultValue.DefaultValueForNullDate, so code that checks for "not set" must compare
        /// with that same constant.
        /// </summary>
        DateTime _bgrq = DefaultValue.DefaultValueForNullDate;
        string _bgr = string.Empty;
        string _bgrid = string.Empty;
        string _jcdwid = string.Empty;
        string _jcdwmc = string.Empty;
        string _dwid = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Every property follows this pattern: the getter returns its field and the setter
        /// overwrites it, with no checks. Without a Name argument, [DataMember] serializes each
        /// member under its property name, not its field name. Without Order, members are written
        /// alphabetically, so renaming a property changes both its wire name and its position.
        /// </summary>
        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string RegistrationId { get { return _djid; } set { _djid = value; } }
        [DataMember]
        public string LeftClassification { get { return _l_fl; } set { _l_fl = value; } }
        [DataMember]
        public string LeftCondition { get { return _l_zk; } set { _l_zk = value; } }
        [DataMember]
        public string LeftConditionDetail { get { return _l_zk_dx; } set { _l_zk_dx = value; } }
        /// <summary>
        /// LeftConditionSite, LeftConditionSiteSize and LeftConditionSiteSizeMeasurement are stored
        /// separately: a byte and a decimal sit next to the string. Nothing here keeps the three
        /// consistent with each other.
        /// </summary>
        [DataMember]
        public string LeftConditionSite { get { return _l_zk_bw; } set { _l_zk_bw = value; } }
        [DataMember]
        public byte LeftConditionSiteSize { get { return _l_zk_bw_sz; } set { _l_zk_bw_sz = value; } }
        [DataMember]
        public decimal LeftConditionSiteSizeMeasurement { get { return _l_zk_bw_sz_jl; } set { _l_zk_bw_sz_jl = value; } }
        [DataMember]
        public string LeftConditionReference { get { return _l_zk_kygh; } set { _l_zk_kygh = value; } }
        [DataMember]
        public string LeftConditionStructure { get { return _l_zk_jgwl; } set { _l_zk_jgwl = value; } }
        [DataMember]
        public string LeftConditionOther { get { return _l_zk_qt; } set { _l_zk_qt = value; } }
        /// <summary>
        /// The right-hand group mirrors the left-hand group field for field, with the same types
        /// and defaults. A field added to one side needs its counterpart added to the other to keep
        /// the two symmetric.
        /// </summary>
        [DataMember]
        public string RightClassification { get { return _r_fl; } set { _r_fl = value; } }
        [DataMember]
        public string RightCondition { get { return _r_zk; } set { _r_zk = value; } }
        [DataMember]
        public string RightConditionDetail { get { return _r_zk_dx; } set { _r_zk_dx = value; } }
        [DataMember]
        public string RightConditionSite { get { return _r_zk_bw; } set { _r_zk_bw = value; } }
        [DataMember]
        public byte RightConditionSiteSize { get { return _r_zk_bw_sz; } set { _r_zk_bw_sz = value; } }
        [DataMember]
        public decimal RightConditionSiteSizeMeasurement { get { return _r_zk_bw_sz_jl; } set { _r_zk_bw_sz_jl = value; } }
        [DataMember]
        public string RightConditionReference { get { return _r_zk_kygh; } set { _r_zk_kygh = value; } }
        [DataMember]
        public string RightConditionStructure { get { return _r_zk_jgwl; } set { _r_zk_jgwl = value; } }
        [DataMember]
        public string RightConditionOther { get { return _r_zk_qt; } set { _r_zk_qt = value; } }
        [DataMember]
        public string TreatmentOpinion { get { return _clyj; } set { _clyj = value; } }
        [DataMember]
        public string Remarks { get { return _bz; } set { _bz = value; } }
        [DataMember]
        public string ExaminationNumber { get { return _jcdh; } set { _jcdh = value; } }
        [DataMember]
        public DateTime ReportDate { get { return _bgrq; } set { _bgrq = value; } }
        [DataMember]
        public string Reporter { get { return _bgr; } set { _bgr = value; } }
        /// <summary>
        /// This property keeps its raw name bgrid, while its neighbours are spelled out. Because
        /// the member name is the wire name, renaming it would break peers that expect bgrid.
        /// </summary>
        [DataMember]
        public string bgrid { get { return _bgrid; } set { _bgrid = value; } }
        [DataMember]
        public string ExaminingUnitId { get { return _jcdwid; } set { _jcdwid = value; } }
        [DataMember]
        public string ExaminingUnitName { get { return _jcdwmc; } set { _jcdwmc = value; } }
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        /// <summary>
        /// Status is a byte with no enumeration attached. Its meaning is decided entirely by the
        /// code that reads and writes it.
        /// </summary>
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        /// <summary>
        /// last_modified is an ordinary settable property. Nothing in this class updates it when
        /// other properties change, so callers must set it themselves.
        /// </summary>
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// This diagnosis record is keyed by the same UserId and RegistrationId pair as the other
    /// classes. Its fields cover a pathology block, two staging blocks and a diagnosis block.
    /// </summary>
    [DataContract]
    public class sj_lasc_rxa_zdjl
    {
        public sj_lasc_rxa_zdjl()
        { }

        string _yhid = string.Empty;
        string _djid = string.Empty;
        string _zfqk = string.Empty;
        string _bljc = string.Empty;
        string _bljcdwid = string.Empty;
        string _bljcdwmc = string.Empty;
        string _blzdr = string.Empty;
        string _blzdrid = string.Empty;
        /// <summary>
        /// Like every DateTime in this file, PathologyExamDate starts at
        /// DefaultValue.DefaultValueForNullDate, not at default(DateTime).
        /// </summary>
        DateTime _bljcrq = DefaultValue.DefaultValueForNullDate;
        string _ctnm = string.Empty;
        string _ctnm_t = string.Empty;
        string _ctnm_n = string.Empty;
        string _ctnm_m = string.Empty;
        string _ctnm_fq = string.Empty;
        string _ptnm = string.Empty;
        string _ptnm_t = string.Empty;
        string _ptnm_n = string.Empty;
        string _ptnm_m = string.Empty;
        string _ptnm_fq = string.Empty;
        string _zdjl = string.Empty;
        string _zdjl_mx = string.Empty;
        DateTime _zdrq = DefaultValue.DefaultValueForNullDate;
        string _zdjgid = string.Empty;
        string _zdjgmc = string.Empty;
        string _zdr = string.Empty;
        string _zdrid = string.Empty;
        string _zlqk = string.Empty;
        string _bz = string.Empty;
        string _dwid = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string RegistrationId { get { return _djid; } set { _djid = value; } }
        [DataMember]
        public string FollowUpStatus { get { return _zfqk; } set { _zfqk = value; } }
        [DataMember]
        public string PathologyExamination { get { return _bljc; } set { _bljc = value; } }
        [DataMember]
        public string PathologyExamUnitId { get { return _bljcdwid; } set { _bljcdwid = value; } }
        [DataMember]
        public string PathologyExamUnitName { get { return _bljcdwmc; } set { _bljcdwmc = value; } }
        [DataMember]
        public string PathologyRecorder { get { return _blzdr; } set { _blzdr = value; } }
        [DataMember]
        public string blzdrid { get { return _blzdrid; } set { _blzdrid = value; } }
        [DataMember]
        public DateTime PathologyExamDate { get { return _bljcrq; } set { _bljcrq = value; } }
        /// <summary>
        /// CtStaging and its four companions CtT, CtN, CtM and CtStage are independent strings. No
        /// code here builds the combined value from the parts or splits it back, so each must be
        /// set on its own.
        /// </summary>
        [DataMember]
        public string CtStaging { get { return _ctnm; } set { _ctnm = value; } }
        [DataMember]
        public string CtT { get { return _ctnm_t; } set { _ctnm_t = value; } }
        [DataMember]
        public string CtN { get { return _ctnm_n; } set { _ctnm_n = value; } }
        [DataMember]
        public string CtM { get { return _ctnm_m; } set { _ctnm_m = value; } }
        [DataMember]
        public string CtStage { get { return _ctnm_fq; } set { _ctnm_fq = value; } }
        /// <summary>
        /// The Pt block has the same five-field shape as the Ct block and is just as independent;
        /// changing one block never touches the other.
        /// </summary>
        [DataMember]
        public string PtStaging { get { return _ptnm; } set { _ptnm = value; } }
        [DataMember]
        public string PtT { get { return _ptnm_t; } set { _ptnm_t = value; } }
        [DataMember]
        public string PtN { get { return _ptnm_n; } set { _ptnm_n = value; } }
        [DataMember]
        public string PtM { get { return _ptnm_m; } set { _ptnm_m = value; } }
        [DataMember]
        public string PtStage { get { return _ptnm_fq; } set { _ptnm_fq = value; } }
        [DataMember]
        public string DiagnosisRecord { get { return _zdjl; } set { _zdjl = value; } }
        [DataMember]
        public string DiagnosisRecordDetail { get { return _zdjl_mx; } set { _zdjl_mx = value; } }
        [DataMember]
        public DateTime DiagnosisDate { get { return _zdrq; } set { _zdrq = value; } }
        [DataMember]
        public string DiagnosingInstitutionId { get { return _zdjgid; } set { _zdjgid = value; } }
        [DataMember]
        public string DiagnosingInstitutionName { get { return _zdjgmc; } set { _zdjgmc = value; } }
        [DataMember]
        public string Diagnostician { get { return _zdr; } set { _zdr = value; } }
        /// <summary>
        /// zdrid keeps its raw name, in the same way as bgrid, blzdrid and djrid elsewhere in this
        /// file. Each sits beside a spelled-out name property such as Diagnostician, and the two
        /// are never linked by code.
        /// </summary>
        [DataMember]
        public string zdrid { get { return _zdrid; } set { _zdrid = value; } }
        [DataMember]
        public string TreatmentStatus { get { return _zlqk; } set { _zlqk = value; } }
        [DataMember]
        public string Remarks { get { return _bz; } set { _bz = value; } }
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// This registration record is the largest of the four classes. It mixes string, byte, decimal,
    /// bool and DateTime fields, and is the only class here that has boolean fields.
    /// </summary>
    [DataContract]
    public class sj_lasc_scdj
    {
        public sj_lasc_scdj()
        { }

        string _yhid = string.Empty;
        string _djid = string.Empty;
        string _grid = string.Empty;
        string _sclx = string.Empty;
        string _groupid = string.Empty;
        string _scbh = string.Empty;
        string _lxdh = string.Empty;
        string _hyzk = string.Empty;
        /// <summary>
        /// The field behind Age is a byte, so valid values run from 0 to 255. The same byte type is
        /// used for PermanentResident.
        /// </summary>
        byte _jhnl = DefaultValue.DefaultValueForByte;
        byte _czrk = DefaultValue.DefaultValueForByte;
        string _jtsr = string.Empty;
        string _zy = string.Empty;
        string _zy_mx = string.Empty;
        string _larztj = string.Empty;
        string _zxqs_ha = string.Empty;
        string _zxqs_ha_gx = string.Empty;
        string _zxqs_ha_mc = string.Empty;
        string _ylfyly = string.Empty;
        /// <summary>
        /// ScreeningHeight and ScreeningWeight are decimal. They start from
        /// DefaultValue.DefaultValueForDecimal, but a deserialized object missing these members
        /// holds 0m instead.
        /// </summary>
        decimal _tgcl_sg = DefaultValue.DefaultValueForDecimal;
        decimal _tgcl_tz = DefaultValue.DefaultValueForDecimal;
        string _rylx = string.Empty;
        string _zxzxqk = string.Empty;
        string _wjqk = string.Empty;
        /// <summary>
        /// The bool initializers equal the CLR default. Unlike the strings, these fields read false
        /// whether the object was constructed with new or produced by a serializer that skips
        /// initializers.
        /// </summary>
        bool _gzs = false;
        bool _lasc = false;
        bool _lasc_rxa = false;
        bool _lasc_gja = false;
        DateTime _lasc_rq = DefaultValue.DefaultValueForNullDate;
        bool _lasc_rxa_finish = false;
        bool _lasc_gja_finish = false;
        string _lasc_sm = string.Empty;
        string _lasc_process = string.Empty;
        string _lasc_scdwid = string.Empty;
        string _lasc_scdwmc = string.Empty;
        DateTime _djrq = DefaultValue.DefaultValueForNullDate;
        string _djjgid = string.Empty;
        string _djjgmc = string.Empty;
        string _djr = string.Empty;
        string _djrid = string.Empty;
        string _dwid = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string RegistrationId { get { return _djid; } set { _djid = value; } }
        [DataMember]
        public string PersonId { get { return _grid; } set { _grid = value; } }
        [DataMember]
        public string ScreeningType { get { return _sclx; } set { _sclx = value; } }
        /// <summary>
        /// groupid keeps its lower-case raw name. It serializes as groupid, and the name sorts
        /// after the capitalized members under ordinal ordering.
        /// </summary>
        [DataMember]
        public string groupid { get { return _groupid; } set { _groupid = value; } }
        [DataMember]
        public string ScreeningNumber { get { return _scbh; } set { _scbh = value; } }
        [DataMember]
        public string PhoneNumber { get { return _lxdh; } set { _lxdh = value; } }
        [DataMember]
        public string MaritalStatus { get { return _hyzk; } set { _hyzk = value; } }
        [DataMember]
        public byte Age { get { return _jhnl; } set { _jhnl = value; } }
        [DataMember]
        public byte PermanentResident { get { return _czrk; } set { _czrk = value; } }
        [DataMember]
        public string HouseholdIncome { get { return _jtsr; } set { _jtsr = value; } }
        [DataMember]
        public string Occupation { get { return _zy; } set { _zy = value; } }
        [DataMember]
        public string OccupationDetail { get { return _zy_mx; } set { _zy_mx = value; } }
        [DataMember]
        public string SmokingHistory { get { return _larztj; } set { _larztj = value; } }
        [DataMember]
        public string ExposureHistory { get { return _zxqs_ha; } set { _zxqs_ha = value; } }
        [DataMember]
        public string ExposureHistoryRelation { get { return _zxqs_ha_gx; } set { _zxqs_ha_gx = value; } }
        [DataMember]
        public string ExposureHistoryName { get { return _zxqs_ha_mc; } set { _zxqs_ha_mc = value; } }
        [DataMember]
        public string ExposureSource { get { return _ylfyly; } set { _ylfyly = value; } }
        [DataMember]
        public decimal ScreeningHeight { get { return _tgcl_sg; } set { _tgcl_sg = value; } }
        [DataMember]
        public decimal ScreeningWeight { get { return _tgcl_tz; } set { _tgcl_tz = value; } }
        [DataMember]
        public string PersonType { get { return _rylx; } set { _rylx = value; } }
        [DataMember]
        public string CurrentTreatmentStatus { get { return _zxzxqk; } set { _zxzxqk = value; } }
        [DataMember]
        public string QuestionnaireStatus { get { return _wjqk; } set { _wjqk = value; } }
        /// <summary>
        /// IsHighRisk and IsScreened are stored independently. No rule here stops IsScreened from
        /// being true while IsHighRisk is false, or ties either one to the lasc_ flags that follow.
        /// </summary>
        [DataMember]
        public bool IsHighRisk { get { return _gzs; } set { _gzs = value; } }
        [DataMember]
        public bool IsScreened { get { return _lasc; } set { _lasc = value; } }
        /// <summary>
        /// lasc_rxa and lasc_gja each pair with a _finish flag further down. The setters do not
        /// check that a finish flag is true only when its matching flag is also true.
        /// </summary>
        [DataMember]
        public bool lasc_rxa { get { return _lasc_rxa; } set { _lasc_rxa = value; } }
        [DataMember]
        public bool lasc_gja { get { return _lasc_gja; } set { _lasc_gja = value; } }
        /// <summary>
        /// lasc_rq is the only date in the lasc_ group and follows the same unset-date rule as the
        /// other DateTime fields.
        /// </summary>
        [DataMember]
        public DateTime lasc_rq { get { return _lasc_rq; } set { _lasc_rq = value; } }
        [DataMember]
        public bool lasc_rxa_finish { get { return _lasc_rxa_finish; } set { _lasc_rxa_finish = value; } }
        [DataMember]
        public bool lasc_gja_finish { get { return _lasc_gja_finish; } set { _lasc_gja_finish = value; } }
        [DataMember]
        public string lasc_sm { get { return _lasc_sm; } set { _lasc_sm = value; } }
        [DataMember]
        public string lasc_process { get { return _lasc_process; } set { _lasc_process = value; } }
        [DataMember]
        public string lasc_scdwid { get { return _lasc_scdwid; } set { _lasc_scdwid = value; } }
        [DataMember]
        public string lasc_scdwmc { get { return _lasc_scdwmc; } set { _lasc_scdwmc = value; } }
        [DataMember]
        public DateTime RegistrationDate { get { return _djrq; } set { _djrq = value; } }
        [DataMember]
        public string RegistrationInstitutionId { get { return _djjgid; } set { _djjgid = value; } }
        [DataMember]
        public string RegistrationInstitutionName { get { return _djjgmc; } set { _djjgmc = value; } }
        [DataMember]
        public string Registrar { get { return _djr; } set { _djr = value; } }
        [DataMember]
        public string djrid { get { return _djrid; } set { _djrid = value; } }
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// This small companion record to the registration holds visit and department data. It carries
    /// the same key, UnitId, Status and last_modified members as the other three classes. The type
    /// itself does not enforce the link to a matching sj_lasc_scdj, such as an equal
    /// RegistrationId; that is left to the code that uses both.
    /// </summary>
    [DataContract]
    public class sj_lasc_scdj_extend
    {
        public sj_lasc_scdj_extend()
        { }

        string _yhid = string.Empty;
        string _djid = string.Empty;
        /// <summary>
        /// VisitDate starts at the shared unset-date constant. A deserialized object without this
        /// member holds default(DateTime) instead.
        /// </summary>
        DateTime _ghrq = DefaultValue.DefaultValueForNullDate;
        string _ghid = string.Empty;
        string _patientid = string.Empty;
        string _ksid = string.Empty;
        string _ksmc = string.Empty;
        string _dwid = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        string _bz = string.Empty;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string RegistrationId { get { return _djid; } set { _djid = value; } }
        [DataMember]
        public DateTime VisitDate { get { return _ghrq; } set { _ghrq = value; } }
        [DataMember]
        public string VisitId { get { return _ghid; } set { _ghid = value; } }
        /// <summary>
        /// patientid keeps its lower-case name on the wire. Nothing here relates it to the PersonId
        /// held on the registration record.
        /// </summary>
        [DataMember]
        public string patientid { get { return _patientid; } set { _patientid = value; } }
        [DataMember]
        public string DepartmentId { get { return _ksid; } set { _ksid = value; } }
        [DataMember]
        public string DepartmentName { get { return _ksmc; } set { _ksmc = value; } }
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        /// <summary>
        /// Remarks here sits between Status and last_modified in the class body. Its serialized
        /// position, though, is set by alphabetical member order, not by the order of declaration.
        /// </summary>
        [DataMember]
        public string Remarks { get { return _bz; } set { _bz = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
