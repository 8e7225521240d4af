/*
 * Defines three serializable record classes, ExamRecord2, ExamRecordDetail and ExamRecordItem,
 * that hold values for DataContractSerializer. Each class is a DataContract whose public
 * properties are all DataMembers, each mapped one-to-one onto a private backing field. No getter
 * or setter has logic, validation or cross-field checks. Backing fields start as string.Empty,
 * false or a constant from DefaultValue in eroStandComm, so a new instance holds those values
 * until they are set. The classes repeat several property names, such as UserId, BatchId, State,
 * UnitId, Version, DeletedDate and last_modified, but declare no shared base type, so each class
 * must be changed on its own.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database;

/// <summary>
/// Serialization is opt-in: only members marked DataMember are written. The private fields carry no
/// attribute, so they reach the wire only through their properties, under the property names,
/// inside a contract named after the class.
/// </summary>
[DataContract]
public class ExamRecord2
{
    /// <summary>
    /// Field initializers run when the class is created with new. DataContractSerializer creates
    /// instances without running them, so a member absent from incoming data leaves its field at
    /// null, 0, false or DateTime.MinValue, not the value given here.
    /// </summary>
    private string _yhid = string.Empty;

    private string _pcid = string.Empty;

    private string _etid = string.Empty;

    /// <summary>
    /// DateTime cannot hold null, so a new instance holds the DefaultValue.DefaultValueForNullDate
    /// constant here. Code that tests whether the date was filled in has to compare against that
    /// constant, and after deserialization without this member it finds DateTime.MinValue instead.
    /// </summary>
    private DateTime _pcsj = DefaultValue.DefaultValueForNullDate;

    /// <summary>
    /// Stored as a byte, so only 0 to 255 fits; Age exposes it unchanged.
    /// </summary>
    private byte _nl = DefaultValue.DefaultValueForByte;

    private int _yl = DefaultValue.DefaultValueForInt;

    private string _sznl = string.Empty;

    private string _bzbb = string.Empty;

    /// <summary>
    /// Set explicitly to false, which is also the CLR default. A constructed instance and one
    /// deserialized without this member therefore agree, unlike the fields seeded from
    /// DefaultValue.
    /// </summary>
    private bool _dtwb = false;

    /// <summary>
    /// From here to _zf_ysf the ints come in six pairs ending in _bzf and _ysf. The properties
    /// expose each _bzf as a ...StandardScore and each _ysf as an ...ActualScore, except the dlet
    /// pair, which keeps its field names.
    /// </summary>
    private int _qtgl_bzf = DefaultValue.DefaultValueForInt;

    private int _qtgl_ysf = DefaultValue.DefaultValueForInt;

    private int _cjfy_bzf = DefaultValue.DefaultValueForInt;

    private int _cjfy_ysf = DefaultValue.DefaultValueForInt;

    private int _btg_bzf = DefaultValue.DefaultValueForInt;

    private int _btg_ysf = DefaultValue.DefaultValueForInt;

    private int _xxnl_bzf = DefaultValue.DefaultValueForInt;

    private int _xxnl_ysf = DefaultValue.DefaultValueForInt;

    private int _dlet_bzf = DefaultValue.DefaultValueForInt;

    private int _dlet_ysf = DefaultValue.DefaultValueForInt;

    /// <summary>
    /// Nothing in this class computes the _zf pair from the other five pairs; it holds whatever a
    /// caller assigns.
    /// </summary>
    private int _zf_bzf = DefaultValue.DefaultValueForInt;

    private int _zf_ysf = DefaultValue.DefaultValueForInt;

    /// <summary>
    /// Five _pj_ strings share their middle part with the score pairs above; no code here links a
    /// string to its pair.
    /// </summary>
    private string _pj_qtgl = string.Empty;

    private string _pj_cjfy = string.Empty;

    private string _pj_btg = string.Empty;

    private string _pj_xxnl = string.Empty;

    private string _pj_dlet = string.Empty;

    private string _qt = string.Empty;

    private DateTime _yyrq = DefaultValue.DefaultValueForNullDate;

    private string _xinqi = string.Empty;

    private string _jcdwid = string.Empty;

    private string _jcdwmc = string.Empty;

    private string _jcysid = string.Empty;

    private string _jcys = string.Empty;

    private string _yszd = string.Empty;

    private string _bjzt = string.Empty;

    private byte _zt = DefaultValue.DefaultValueForByte;

    private string _dwid = string.Empty;

    /// <summary>
    /// Exposed as Version although it is a DateTime. Nothing here sets or advances it, so any
    /// stamping is left to callers.
    /// </summary>
    private DateTime _bbh = DefaultValue.DefaultValueForNullDate;

    private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;

    private string _cjczyxm = string.Empty;

    private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;

    private string _gxczyxm = string.Empty;

    private DateTime _scrq = DefaultValue.DefaultValueForNullDate;

    private string _scczyid = string.Empty;

    private string _scczyxm = string.Empty;

    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

    /// <summary>
    /// No Name is given, so the serialized member is called UserId. Renaming this property renames
    /// the element and breaks round-trips with data written under the old name.
    /// </summary>
    [DataMember]
    public string UserId
    {
        get
        {
            return _yhid;
        }
        // Like every setter in these classes, this stores the value without checks. Assigning null
        // makes the getter return null despite the string.Empty initializer.
        set
        {
            _yhid = value;
        }
    }

    [DataMember]
    public string BatchId
    {
        get
        {
            return _pcid;
        }
        set
        {
            _pcid = value;
        }
    }

    [DataMember]
    public string EntryId
    {
        get
        {
            return _etid;
        }
        set
        {
            _etid = value;
        }
    }

    [DataMember]
    public DateTime BatchTime
    {
        get
        {
            return _pcsj;
        }
        set
        {
            _pcsj = value;
        }
    }

    /// <summary>
    /// Callers holding an int must cast to byte. In the default unchecked context 300 wraps to 44
    /// (300 minus 256); in a checked context the cast throws OverflowException.
    /// </summary>
    [DataMember]
    public byte Age
    {
        get
        {
            return _nl;
        }
        set
        {
            _nl = value;
        }
    }

    /// <summary>
    /// Reading and ReadingText are stored separately; setting one does not update the other.
    /// </summary>
    [DataMember]
    public int Reading
    {
        get
        {
            return _yl;
        }
        set
        {
            _yl = value;
        }
    }

    [DataMember]
    public string ReadingText
    {
        get
        {
            return _sznl;
        }
        set
        {
            _sznl = value;
        }
    }

    [DataMember]
    public string StandardVersion
    {
        get
        {
            return _bzbb;
        }
        set
        {
            _bzbb = value;
        }
    }

    /// <summary>
    /// Backed by _dtwb; no member of this class reads or changes it.
    /// </summary>
    [DataMember]
    public bool IsPending
    {
        get
        {
            return _dtwb;
        }
        set
        {
            _dtwb = value;
        }
    }

    [DataMember]
    public int OtherStandardScore
    {
        get
        {
            return _qtgl_bzf;
        }
        set
        {
            _qtgl_bzf = value;
        }
    }

    [DataMember]
    public int OtherActualScore
    {
        get
        {
            return _qtgl_ysf;
        }
        set
        {
            _qtgl_ysf = value;
        }
    }

    [DataMember]
    public int AssessmentStandardScore
    {
        get
        {
            return _cjfy_bzf;
        }
        set
        {
            _cjfy_bzf = value;
        }
    }

    [DataMember]
    public int AssessmentActualScore
    {
        get
        {
            return _cjfy_ysf;
        }
        set
        {
            _cjfy_ysf = value;
        }
    }

    [DataMember]
    public int FailedStandardScore
    {
        get
        {
            return _btg_bzf;
        }
        set
        {
            _btg_bzf = value;
        }
    }

    [DataMember]
    public int FailedActualScore
    {
        get
        {
            return _btg_ysf;
        }
        set
        {
            _btg_ysf = value;
        }
    }

    [DataMember]
    public int LearningStandardScore
    {
        get
        {
            return _xxnl_bzf;
        }
        set
        {
            _xxnl_bzf = value;
        }
    }

    [DataMember]
    public int LearningActualScore
    {
        get
        {
            return _xxnl_ysf;
        }
        set
        {
            _xxnl_ysf = value;
        }
    }

    /// <summary>
    /// Keeps a lowercase, field-style name on the wire. With no Order set, DataContractSerializer
    /// writes members in ordinal name order, so all capitalized names come first. dlet_bzf,
    /// dlet_ysf, jcysid, last_modified and pj_dlet follow after Weekday.
    /// </summary>
    [DataMember]
    public int dlet_bzf
    {
        get
        {
            return _dlet_bzf;
        }
        set
        {
            _dlet_bzf = value;
        }
    }

    [DataMember]
    public int dlet_ysf
    {
        get
        {
            return _dlet_ysf;
        }
        set
        {
            _dlet_ysf = value;
        }
    }

    /// <summary>
    /// Assigned independently of the five category scores; changing them leaves this total as it
    /// was.
    /// </summary>
    [DataMember]
    public int TotalStandardScore
    {
        get
        {
            return _zf_bzf;
        }
        set
        {
            _zf_bzf = value;
        }
    }

    [DataMember]
    public int TotalActualScore
    {
        get
        {
            return _zf_ysf;
        }
        set
        {
            _zf_ysf = value;
        }
    }

    [DataMember]
    public string OtherRemark
    {
        get
        {
            return _pj_qtgl;
        }
        set
        {
            _pj_qtgl = value;
        }
    }

    [DataMember]
    public string AssessmentRemark
    {
        get
        {
            return _pj_cjfy;
        }
        set
        {
            _pj_cjfy = value;
        }
    }

    [DataMember]
    public string FailedRemark
    {
        get
        {
            return _pj_btg;
        }
        set
        {
            _pj_btg = value;
        }
    }

    [DataMember]
    public string LearningRemark
    {
        get
        {
            return _pj_xxnl;
        }
        set
        {
            _pj_xxnl = value;
        }
    }

    /// <summary>
    /// Keeps its raw name like dlet_bzf and dlet_ysf, so it serializes as pj_dlet.
    /// </summary>
    [DataMember]
    public string pj_dlet
    {
        get
        {
            return _pj_dlet;
        }
        set
        {
            _pj_dlet = value;
        }
    }

    [DataMember]
    public string Other
    {
        get
        {
            return _qt;
        }
        set
        {
            _qt = value;
        }
    }

    [DataMember]
    public DateTime ReservationDate
    {
        get
        {
            return _yyrq;
        }
        set
        {
            _yyrq = value;
        }
    }

    /// <summary>
    /// Stored as free text next to ReservationDate and never derived from it, so the weekday and
    /// the date can disagree.
    /// </summary>
    [DataMember]
    public string Weekday
    {
        get
        {
            return _xinqi;
        }
        set
        {
            _xinqi = value;
        }
    }

    [DataMember]
    public string InspectionUnitId
    {
        get
        {
            return _jcdwid;
        }
        set
        {
            _jcdwid = value;
        }
    }

    [DataMember]
    public string InspectionUnitName
    {
        get
        {
            return _jcdwmc;
        }
        set
        {
            _jcdwmc = value;
        }
    }

    /// <summary>
    /// jcysid and Inspector are stored separately; the class does not keep them consistent.
    /// </summary>
    [DataMember]
    public string jcysid
    {
        get
        {
            return _jcysid;
        }
        set
        {
            _jcysid = value;
        }
    }

    [DataMember]
    public string Inspector
    {
        get
        {
            return _jcys;
        }
        set
        {
            _jcys = value;
        }
    }

    [DataMember]
    public string Diagnosis
    {
        get
        {
            return _yszd;
        }
        set
        {
            _yszd = value;
        }
    }

    /// <summary>
    /// ExamStatus is a string and State is a byte. They are separate fields, and no code here maps
    /// one to the other.
    /// </summary>
    [DataMember]
    public string ExamStatus
    {
        get
        {
            return _bjzt;
        }
        set
        {
            _bjzt = value;
        }
    }

    [DataMember]
    public byte State
    {
        get
        {
            return _zt;
        }
        set
        {
            _zt = value;
        }
    }

    [DataMember]
    public string UnitId
    {
        get
        {
            return _dwid;
        }
        set
        {
            _dwid = value;
        }
    }

    [DataMember]
    public DateTime Version
    {
        get
        {
            return _bbh;
        }
        set
        {
            _bbh = value;
        }
    }

    /// <summary>
    /// The created, updated and deleted stamps are plain fields. No member fills them in, so dates
    /// and names must be set by whatever code writes or removes the record.
    /// </summary>
    [DataMember]
    public DateTime CreatedDate
    {
        get
        {
            return _cjrq;
        }
        set
        {
            _cjrq = value;
        }
    }

    [DataMember]
    public string CreatedByName
    {
        get
        {
            return _cjczyxm;
        }
        set
        {
            _cjczyxm = value;
        }
    }

    [DataMember]
    public DateTime UpdatedDate
    {
        get
        {
            return _gxrq;
        }
        set
        {
            _gxrq = value;
        }
    }

    [DataMember]
    public string UpdatedByName
    {
        get
        {
            return _gxczyxm;
        }
        set
        {
            _gxczyxm = value;
        }
    }

    /// <summary>
    /// DeletedDate, DeletedById and DeletedByName are set one by one; giving one does not fill the
    /// others.
    /// </summary>
    [DataMember]
    public DateTime DeletedDate
    {
        get
        {
            return _scrq;
        }
        set
        {
            _scrq = value;
        }
    }

    [DataMember]
    public string DeletedById
    {
        get
        {
            return _scczyid;
        }
        set
        {
            _scczyid = value;
        }
    }

    [DataMember]
    public string DeletedByName
    {
        get
        {
            return _scczyxm;
        }
        set
        {
            _scczyxm = value;
        }
    }

    /// <summary>
    /// EmitDefaultValue is left at true, so this and every other member is written even while it
    /// still holds its initial value.
    /// </summary>
    [DataMember]
    public DateTime last_modified
    {
        get
        {
            return _last_modified;
        }
        set
        {
            _last_modified = value;
        }
    }
}

/// <summary>
/// Same pattern as ExamRecord2 with fewer members. UserId, BatchId, State, UnitId, Version,
/// DeletedDate, DeletedByName and last_modified mirror members there, and DataId, BatchCode,
/// SerialNo and a decimal Score are added.
/// </summary>
[DataContract]
public class ExamRecordDetail
{
    private string _yhid = string.Empty;

    private string _sjid = string.Empty;

    private string _pcid = string.Empty;

    private string _pcdm = string.Empty;

    /// <summary>
    /// SerialNo starts at the DefaultValueForInt constant; the class enforces neither uniqueness
    /// nor ordering among instances.
    /// </summary>
    private int _xh = DefaultValue.DefaultValueForInt;

    private string _mc = string.Empty;

    /// <summary>
    /// Backs IsReviewed and starts explicitly false, matching its CLR default, so constructed and
    /// deserialized instances agree.
    /// </summary>
    private bool _ypc = false;

    private string _jg = string.Empty;

    private string _jl = string.Empty;

    private string _bz = string.Empty;

    private byte _zt = DefaultValue.DefaultValueForByte;

    private string _dwid = string.Empty;

    private DateTime _bbh = DefaultValue.DefaultValueForNullDate;

    private DateTime _scrq = DefaultValue.DefaultValueForNullDate;

    private string _scczyxm = string.Empty;

    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

    /// <summary>
    /// A decimal keeps base-10 fractions exact, so 0.1 plus 0.2 stored here is exactly 0.3, unlike
    /// with double. A new instance starts at DefaultValueForDecimal, but a deserialized instance
    /// lacking Score holds 0.
    /// </summary>
    private decimal _pf = DefaultValue.DefaultValueForDecimal;

    [DataMember]
    public string UserId
    {
        get
        {
            return _yhid;
        }
        set
        {
            _yhid = value;
        }
    }

    [DataMember]
    public string DataId
    {
        get
        {
            return _sjid;
        }
        set
        {
            _sjid = value;
        }
    }

    [DataMember]
    public string BatchId
    {
        get
        {
            return _pcid;
        }
        set
        {
            _pcid = value;
        }
    }

    [DataMember]
    public string BatchCode
    {
        get
        {
            return _pcdm;
        }
        set
        {
            _pcdm = value;
        }
    }

    [DataMember]
    public int SerialNo
    {
        get
        {
            return _xh;
        }
        set
        {
            _xh = value;
        }
    }

    [DataMember]
    public string Name
    {
        get
        {
            return _mc;
        }
        set
        {
            _mc = value;
        }
    }

    [DataMember]
    public bool IsReviewed
    {
        get
        {
            return _ypc;
        }
        set
        {
            _ypc = value;
        }
    }

    /// <summary>
    /// Result, Measure and Remark are independent strings with no length or content checks.
    /// </summary>
    [DataMember]
    public string Result
    {
        get
        {
            return _jg;
        }
        set
        {
            _jg = value;
        }
    }

    [DataMember]
    public string Measure
    {
        get
        {
            return _jl;
        }
        set
        {
            _jl = value;
        }
    }

    [DataMember]
    public string Remark
    {
        get
        {
            return _bz;
        }
        set
        {
            _bz = value;
        }
    }

    [DataMember]
    public byte State
    {
        get
        {
            return _zt;
        }
        set
        {
            _zt = value;
        }
    }

    [DataMember]
    public string UnitId
    {
        get
        {
            return _dwid;
        }
        set
        {
            _dwid = value;
        }
    }

    [DataMember]
    public DateTime Version
    {
        get
        {
            return _bbh;
        }
        set
        {
            _bbh = value;
        }
    }

    /// <summary>
    /// DeletedDate and DeletedByName are set separately; giving one does not fill the other.
    /// </summary>
    [DataMember]
    public DateTime DeletedDate
    {
        get
        {
            return _scrq;
        }
        set
        {
            _scrq = value;
        }
    }

    [DataMember]
    public string DeletedByName
    {
        get
        {
            return _scczyxm;
        }
        set
        {
            _scczyxm = value;
        }
    }

    [DataMember]
    public DateTime last_modified
    {
        get
        {
            return _last_modified;
        }
        set
        {
            _last_modified = value;
        }
    }

    /// <summary>
    /// Declared last in source, but the wire order is still by ordinal name. Score falls between
    /// Result and SerialNo, and last_modified comes after every capitalized member.
    /// </summary>
    [DataMember]
    public decimal Score
    {
        get
        {
            return _pf;
        }
        set
        {
            _pf = value;
        }
    }
}

/// <summary>
/// Repeats ExamRecord2's UserId, BatchId, EntryId, Age, Reading and ReadingText and adds its own
/// batch, reservation and fee members. The two classes are unrelated types, so one cannot be
/// assigned to the other, and a copy needs a member-by-member mapping.
/// </summary>
[DataContract]
public class ExamRecordItem
{
    private string _yhid = string.Empty;

    private string _pcid = string.Empty;

    private string _etid = string.Empty;

    private string _tjid = string.Empty;

    private DateTime _rq = DefaultValue.DefaultValueForNullDate;

    private byte _nl = DefaultValue.DefaultValueForByte;

    private int _yl = DefaultValue.DefaultValueForInt;

    private string _sznl = string.Empty;

    /// <summary>
    /// _nl_jztl_yl and _nl_jztl_sznl, exposed as AgeTestReading and AgeTestText, are stored apart
    /// from Reading and ReadingText and from each other.
    /// </summary>
    private int _nl_jztl_yl = DefaultValue.DefaultValueForInt;

    private string _nl_jztl_sznl = string.Empty;

    private string _pcdm = string.Empty;

    private string _pcmc = string.Empty;

    private string _pcjl = string.Empty;

    private string _zdjy = string.Empty;

    private string _pcjg = string.Empty;

    private string _ycqk = string.Empty;

    private string _pcdwid = string.Empty;

    private string _pcdw = string.Empty;

    private string _pcys = string.Empty;

    private string _bz = string.Empty;

    private byte _zt = DefaultValue.DefaultValueForByte;

    private string _dwid = string.Empty;

    private DateTime _bbh = DefaultValue.DefaultValueForNullDate;

    private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;

    private string _cjczyxm = string.Empty;

    private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;

    private string _gxczyxm = string.Empty;

    private DateTime _scrq = DefaultValue.DefaultValueForNullDate;

    private string _scczyxm = string.Empty;

    private string _jqid = string.Empty;

    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

    /// <summary>
    /// A decimal backing FinalFee, so amounts keep exact decimal places; its starting value is the
    /// DefaultValueForDecimal constant.
    /// </summary>
    private decimal _zjf = DefaultValue.DefaultValueForDecimal;

    private DateTime _yyrq = DefaultValue.DefaultValueForNullDate;

    private string _yyys = string.Empty;

    [DataMember]
    public string UserId
    {
        get
        {
            return _yhid;
        }
        set
        {
            _yhid = value;
        }
    }

    [DataMember]
    public string BatchId
    {
        get
        {
            return _pcid;
        }
        set
        {
            _pcid = value;
        }
    }

    [DataMember]
    public string EntryId
    {
        get
        {
            return _etid;
        }
        set
        {
            _etid = value;
        }
    }

    [DataMember]
    public string ConditionId
    {
        get
        {
            return _tjid;
        }
        set
        {
            _tjid = value;
        }
    }

    /// <summary>
    /// A DateTime starting at the null-date constant. Its time part is kept as assigned; nothing
    /// here truncates it to a day.
    /// </summary>
    [DataMember]
    public DateTime Date
    {
        get
        {
            return _rq;
        }
        set
        {
            _rq = value;
        }
    }

    /// <summary>
    /// Age, Reading and ReadingText match ExamRecord2's members in name and type, so a member-wise
    /// copy between the two needs no conversion.
    /// </summary>
    [DataMember]
    public byte Age
    {
        get
        {
            return _nl;
        }
        set
        {
            _nl = value;
        }
    }

    [DataMember]
    public int Reading
    {
        get
        {
            return _yl;
        }
        set
        {
            _yl = value;
        }
    }

    [DataMember]
    public string ReadingText
    {
        get
        {
            return _sznl;
        }
        set
        {
            _sznl = value;
        }
    }

    [DataMember]
    public int AgeTestReading
    {
        get
        {
            return _nl_jztl_yl;
        }
        set
        {
            _nl_jztl_yl = value;
        }
    }

    [DataMember]
    public string AgeTestText
    {
        get
        {
            return _nl_jztl_sznl;
        }
        set
        {
            _nl_jztl_sznl = value;
        }
    }

    [DataMember]
    public string BatchCode
    {
        get
        {
            return _pcdm;
        }
        set
        {
            _pcdm = value;
        }
    }

    [DataMember]
    public string BatchName
    {
        get
        {
            return _pcmc;
        }
        set
        {
            _pcmc = value;
        }
    }

    [DataMember]
    public string BatchMeasure
    {
        get
        {
            return _pcjl;
        }
        set
        {
            _pcjl = value;
        }
    }

    [DataMember]
    public string Advice
    {
        get
        {
            return _zdjy;
        }
        set
        {
            _zdjy = value;
        }
    }

    [DataMember]
    public string BatchResult
    {
        get
        {
            return _pcjg;
        }
        set
        {
            _pcjg = value;
        }
    }

    [DataMember]
    public string AbnormalCase
    {
        get
        {
            return _ycqk;
        }
        set
        {
            _ycqk = value;
        }
    }

    [DataMember]
    public string BatchUnitId
    {
        get
        {
            return _pcdwid;
        }
        set
        {
            _pcdwid = value;
        }
    }

    [DataMember]
    public string BatchUnit
    {
        get
        {
            return _pcdw;
        }
        set
        {
            _pcdw = value;
        }
    }

    [DataMember]
    public string BatchOfficer
    {
        get
        {
            return _pcys;
        }
        set
        {
            _pcys = value;
        }
    }

    [DataMember]
    public string Remark
    {
        get
        {
            return _bz;
        }
        set
        {
            _bz = value;
        }
    }

    /// <summary>
    /// A byte, as in the other two classes; any value from 0 to 255 is accepted.
    /// </summary>
    [DataMember]
    public byte State
    {
        get
        {
            return _zt;
        }
        set
        {
            _zt = value;
        }
    }

    [DataMember]
    public string UnitId
    {
        get
        {
            return _dwid;
        }
        set
        {
            _dwid = value;
        }
    }

    [DataMember]
    public DateTime Version
    {
        get
        {
            return _bbh;
        }
        set
        {
            _bbh = value;
        }
    }

    [DataMember]
    public DateTime CreatedDate
    {
        get
        {
            return _cjrq;
        }
        set
        {
            _cjrq = value;
        }
    }

    [DataMember]
    public string CreatedByName
    {
        get
        {
            return _cjczyxm;
        }
        set
        {
            _cjczyxm = value;
        }
    }

    [DataMember]
    public DateTime UpdatedDate
    {
        get
        {
            return _gxrq;
        }
        set
        {
            _gxrq = value;
        }
    }

    [DataMember]
    public string UpdatedByName
    {
        get
        {
            return _gxczyxm;
        }
        set
        {
            _gxczyxm = value;
        }
    }

    [DataMember]
    public DateTime DeletedDate
    {
        get
        {
            return _scrq;
        }
        set
        {
            _scrq = value;
        }
    }

    [DataMember]
    public string DeletedByName
    {
        get
        {
            return _scczyxm;
        }
        set
        {
            _scczyxm = value;
        }
    }

    /// <summary>
    /// Backed by _jqid and, like every string here, it starts as string.Empty; a caller can replace
    /// that with null.
    /// </summary>
    [DataMember]
    public string ProcessId
    {
        get
        {
            return _jqid;
        }
        set
        {
            _jqid = value;
        }
    }

    [DataMember]
    public DateTime last_modified
    {
        get
        {
            return _last_modified;
        }
        set
        {
            _last_modified = value;
        }
    }

    /// <summary>
    /// No range check, so negative or zero amounts are stored as given.
    /// </summary>
    [DataMember]
    public decimal FinalFee
    {
        get
        {
            return _zjf;
        }
        set
        {
            _zjf = value;
        }
    }

    /// <summary>
    /// ReservationDate and ReservationDoctor are independent; setting a date does not require a
    /// doctor, or the reverse.
    /// </summary>
    [DataMember]
    public DateTime ReservationDate
    {
        get
        {
            return _yyrq;
        }
        set
        {
            _yyrq = value;
        }
    }

    [DataMember]
    public string ReservationDoctor
    {
        get
        {
            return _yyys;
        }
        set
        {
            _yyys = value;
        }
    }
}
