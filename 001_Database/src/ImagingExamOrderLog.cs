/*
 * Defines two serializable log-entry types for imaging exams, one for exam orders and one for exam
 * types. Each is a bag of private fields, and every field is exposed through exactly one
 * [DataMember] property with an unchecked get and set. Both types begin with the same seven
 * members, LogId through UserId, but share no base class or interface. Code that handles both must
 * therefore address each type on its own. Fields take their initial values only when the
 * constructor runs, not when DataContractSerializer materializes an instance.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
  /// <summary>
  /// The contract name is taken from the class name and CLR namespace, so renaming either breaks
  /// existing serialized data.
  /// </summary>
  [DataContract()]
  public class ImagingExamOrderLog
  {
    /// <summary>
    /// Deserialization bypasses this constructor. Members absent from the payload come back as
    /// null, DateTime.MinValue, 0 or false instead of the initialized defaults.
    /// </summary>
    public ImagingExamOrderLog()
    { }
    #region Model
    /// <summary>
    /// String fields start as string.Empty so a freshly built entry never returns null. The setters
    /// still accept null.
    /// </summary>
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    /// <summary>
    /// ExamId, OrderId and VisitId are free strings. Nothing here checks that they refer to each
    /// other or to existing records.
    /// </summary>
    private string _yxid = string.Empty;
    private string _yzid = string.Empty;
    private string _jzid = string.Empty;
    private string _jcbw = string.Empty;
    private string _yxlr = string.Empty;
    private string _yxjl = string.Empty;
    /// <summary>
    /// The doctor id and doctor name are stored in separate fields. Changing one never updates the
    /// other, so callers must keep each pair in step.
    /// </summary>
    private string _zxysid = string.Empty;
    private string _zxys = string.Empty;
    private DateTime _zxsj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private string _shysid = string.Empty;
    private string _shys = string.Empty;
    private DateTime _shsj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// The sequence number starts from a shared default constant rather than 0. Sorting or
    /// numbering code should not assume unset entries read as 0.
    /// </summary>
    private int _xh = dorrevanStandComm.DefaultValue.DefaultValueForInt;
    /// <summary>
    /// Here _img is a bool backing HasImage. In ImagingExamTypeLog below, the same field name is a
    /// string, so a copy keyed on field names would fail on the type.
    /// </summary>
    private bool _img = false;
    private string _jglx = string.Empty;
    private string _yxjg = string.Empty;
    private string _yqmc = string.Empty;
    private string _dwid = string.Empty;
    private byte _zt = dorrevanStandComm.DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// The DataMember has no Name, so the serialized name is the property name. Members are written
    /// in alphabetical order because no Order is given.
    /// </summary>
    [DataMember]
    public string LogId
    {
      set { _rzid = value; }
      get { return _rzid; }
    }

    /// <summary>
    /// 操作员ID
    /// </summary>
    [DataMember]
    public string OperatorId
    {
      set { _czyid = value; }
      get { return _czyid; }
    }

    /// <summary>
    /// 操作员
    /// </summary>
    [DataMember]
    public string OperatorName
    {
      set { _czyxm = value; }
      get { return _czyxm; }
    }

    /// <summary>
    /// 日期
    /// </summary>
    [DataMember]
    public DateTime Date
    {
      set { _rq = value; }
      get { return _rq; }
    }

    /// <summary>
    /// 操作类型
    /// </summary>
    [DataMember]
    public string status
    {
      // The lowercase name is the serialized name and is matched case-sensitively.
      set { _status = value; }
      get { return _status; }
    }

    /// <summary>
    /// 备注
    /// </summary>
    [DataMember]
    public string LogRemark
    {
      set { _rzbz = value; }
      get { return _rzbz; }
    }

    /// <summary>
    /// 用户ID
    /// </summary>
    [DataMember]
    public string UserId
    {
      set { _yhid = value; }
      get { return _yhid; }
    }

    [DataMember]
    public string ExamId
    {
      set { _yxid = value; }
      get { return _yxid; }
    }
    [DataMember]
    public string OrderId
    {
      set { _yzid = value; }
      get { return _yzid; }
    }
    [DataMember]
    public string VisitId
    {
      set { _jzid = value; }
      get { return _jzid; }
    }
    [DataMember]
    public string ExamBodyPart
    {
      set { _jcbw = value; }
      get { return _jcbw; }
    }
    [DataMember]
    public string ExamEntry
    {
      set { _yxlr = value; }
      get { return _yxlr; }
    }
    [DataMember]
    public string ExamConclusion
    {
      set { _yxjl = value; }
      get { return _yxjl; }
    }
    [DataMember]
    public string zxysid
    {
      set { _zxysid = value; }
      get { return _zxysid; }
    }
    [DataMember]
    public string PerformingDoctorName
    {
      set { _zxys = value; }
      get { return _zxys; }
    }
    [DataMember]
    public DateTime PerformedTime
    {
      set { _zxsj = value; }
      get { return _zxsj; }
    }
    [DataMember]
    public string shysid
    {
      set { _shysid = value; }
      get { return _shysid; }
    }
    [DataMember]
    public string ReviewingDoctorName
    {
      set { _shys = value; }
      get { return _shys; }
    }
    [DataMember]
    public DateTime ReviewedTime
    {
      set { _shsj = value; }
      get { return _shsj; }
    }
    /// <summary>
    /// 序号
    /// </summary>
    [DataMember]
    public int SequenceNumber
    {
      set { _xh = value; }
      get { return _xh; }
    }
    /// <summary>
    /// 是否包含图像
    /// </summary>
    [DataMember]
    public bool HasImage
    {
      // A false value is ambiguous: it may mean "no image" or a value that was never set, since
      // false is also the initial value.
      set { _img = value; }
      get { return _img; }
    }
    [DataMember]
    public string InstitutionType
    {
      set { _jglx = value; }
      get { return _jglx; }
    }
    [DataMember]
    public string ExamResult
    {
      set { _yxjg = value; }
      get { return _yxjg; }
    }
    [DataMember]
    public string EquipmentName
    {
      set { _yqmc = value; }
      get { return _yqmc; }
    }
    /// <summary>
    /// 单位ID
    /// </summary>
    [DataMember]
    public string UnitId
    {
      set { _dwid = value; }
      get { return _dwid; }
    }
    /// <summary>
    /// 状态
    /// </summary>
    [DataMember]
    public byte State
    {
      set { _zt = value; }
      get { return _zt; }
    }
    /// <summary>
    /// 最后更新时间
    /// </summary>
    [DataMember]
    public DateTime last_modified
    {
      set { _last_modified = value; }
      get { return _last_modified; }
    }

    #endregion Model

  }


  /// <summary>
  /// Unlike ImagingExamOrderLog, this type has no UnitId member. Code that filters log entries by
  /// unit cannot apply that filter to this type.
  /// </summary>
  [DataContract()]
  public class ImagingExamTypeLog
  {
    /// <summary>
    /// Deserialized instances skip this constructor and its field initializers, as with the class
    /// above.
    /// </summary>
    public ImagingExamTypeLog()
    { }
    #region Model
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    private string _sjid = string.Empty;
    private string _yxid = string.Empty;
    private string _jzid = string.Empty;
    private string _yzid = string.Empty;
    private string _yxlx = string.Empty;
    /// <summary>
    /// This string backs ImageReference, while ImagingExamOrderLog uses the same field name for a
    /// bool.
    /// </summary>
    private string _img = string.Empty;
    private byte _zt = dorrevanStandComm.DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// The property names form the data contract. Renaming any of them breaks compatibility with
    /// data already serialized.
    /// </summary>
    [DataMember]
    public string LogId
    {
      set { _rzid = value; }
      get { return _rzid; }
    }

    /// <summary>
    /// 操作员ID
    /// </summary>
    [DataMember]
    public string OperatorId
    {
      set { _czyid = value; }
      get { return _czyid; }
    }

    /// <summary>
    /// 操作员
    /// </summary>
    [DataMember]
    public string OperatorName
    {
      set { _czyxm = value; }
      get { return _czyxm; }
    }

    /// <summary>
    /// 日期
    /// </summary>
    [DataMember]
    public DateTime Date
    {
      set { _rq = value; }
      get { return _rq; }
    }

    /// <summary>
    /// 操作类型
    /// </summary>
    [DataMember]
    public string status
    {
      set { _status = value; }
      get { return _status; }
    }

    /// <summary>
    /// 备注
    /// </summary>
    [DataMember]
    public string LogRemark
    {
      set { _rzbz = value; }
      get { return _rzbz; }
    }

    /// <summary>
    /// 用户ID
    /// </summary>
    [DataMember]
    public string UserId
    {
      set { _yhid = value; }
      get { return _yhid; }
    }
    [DataMember]
    public string DataId
    {
      set { _sjid = value; }
      get { return _sjid; }
    }
    [DataMember]
    public string ExamId
    {
      set { _yxid = value; }
      get { return _yxid; }
    }
    [DataMember]
    public string VisitId
    {
      set { _jzid = value; }
      get { return _jzid; }
    }
    [DataMember]
    public string OrderId
    {
      set { _yzid = value; }
      get { return _yzid; }
    }
    [DataMember]
    public string ExamType
    {
      set { _yxlx = value; }
      get { return _yxlx; }
    }
    [DataMember]
    public string ImageReference
    {
      set { _img = value; }
      get { return _img; }
    }

    /// <summary>
    /// 状态
    /// </summary>
    [DataMember]
    public byte State
    {
      // The setter accepts any byte value with no check.
      set { _zt = value; }
      get { return _zt; }
    }
    /// <summary>
    /// 最后更新时间
    /// </summary>
    [DataMember]
    public DateTime last_modified
    {
      // The setter never runs automatically when other members change, so the caller has to set
      // this timestamp.
      set { _last_modified = value; }
      get { return _last_modified; }
    }

    #endregion Model

  }
}
