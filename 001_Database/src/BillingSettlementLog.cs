/*
 * Holds one billing settlement log entry as a plain data object with no behaviour. Each private
 * field backs exactly one [DataMember] property with an unchecked get and set. A caller creates it
 * with new, fills the properties and passes it to DataContractSerializer or a WCF contract, which
 * reads and writes it through the properties by name. The field initializers only run when the
 * constructor runs, so instances built by the serializer do not get them.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
  /// <summary>
  /// No Name or Namespace is set, so the contract name comes from the class name and the CLR
  /// namespace. Renaming either changes what serialized data this type matches.
  /// </summary>
  [DataContract()]
  public class BillingSettlementLog
  {
    /// <summary>
    /// DataContractSerializer creates objects without calling this constructor. Members missing
    /// from incoming data therefore keep CLR defaults (null, DateTime.MinValue, 0, false), not the
    /// initializers below.
    /// </summary>
    public BillingSettlementLog()
    { }
    #region Model
    /// <summary>
    /// Strings start as string.Empty, so a new, unfilled object returns "" rather than null. The
    /// setters accept null, so a caller can still store null.
    /// </summary>
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    /// <summary>
    /// DateTime is not nullable here, so "no date" can only be a sentinel value. Code testing for
    /// an unset date must compare against this same constant.
    /// </summary>
    private DateTime _rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    private string _sjid = string.Empty;
    private string _dyb = string.Empty;
    private string _dybid = string.Empty;
    private string _type = string.Empty;
    private DateTime _czsj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private string _czjgid = string.Empty;
    private string _czjgmc = string.Empty;
    private string _czr = string.Empty;
    private string _czrid = string.Empty;
    private string _czsm = string.Empty;
    private string _js_dwid = string.Empty;
    private string _js_dwmc = string.Empty;
    /// <summary>
    /// Both flags start false, so an unset flag cannot be told apart from one explicitly set to
    /// false.
    /// </summary>
    private bool _js_qr = false;
    private string _js_qrr = string.Empty;
    private string _js_qrrid = string.Empty;
    private DateTime _js_qrsj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private bool _js_success = false;
    private string _js_sm = string.Empty;
    private string _bzsm = string.Empty;
    private string _dwid = string.Empty;
    private byte _zt = dorrevanStandComm.DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// With no Name or Order on DataMember, the serialized element name is the property name
    /// exactly. DataContractSerializer writes the members in alphabetical order, not source order.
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
      // The lowercase property name is the serialized name. Member names are matched
      // case-sensitively, so data carrying "Status" will not bind here.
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
    public string PrintTemplate
    {
      set { _dyb = value; }
      get { return _dyb; }
    }
    [DataMember]
    public string dybid
    {
      set { _dybid = value; }
      get { return _dybid; }
    }
    [DataMember]
    public string RecordType
    {
      set { _type = value; }
      get { return _type; }
    }
    [DataMember]
    public DateTime OperationTime
    {
      set { _czsj = value; }
      get { return _czsj; }
    }
    [DataMember]
    public string OperatingUnitId
    {
      set { _czjgid = value; }
      get { return _czjgid; }
    }
    [DataMember]
    public string OperatingUnitName
    {
      set { _czjgmc = value; }
      get { return _czjgmc; }
    }
    [DataMember]
    public string Handler
    {
      set { _czr = value; }
      get { return _czr; }
    }
    [DataMember]
    public string czrid
    {
      set { _czrid = value; }
      get { return _czrid; }
    }
    [DataMember]
    public string OperationNote
    {
      set { _czsm = value; }
      get { return _czsm; }
    }
    [DataMember]
    public string js_dwid
    {
      set { _js_dwid = value; }
      get { return _js_dwid; }
    }
    [DataMember]
    public string SettlementUnitName
    {
      set { _js_dwmc = value; }
      get { return _js_dwmc; }
    }
    [DataMember]
    public bool SettlementConfirmed
    {
      // Nothing in this class links SettlementConfirmed to ConfirmedBy, js_qrrid, ConfirmedTime or
      // js_success. Setting one leaves the others unchanged, so the caller must fill them
      // consistently.
      set { _js_qr = value; }
      get { return _js_qr; }
    }
    [DataMember]
    public string ConfirmedBy
    {
      set { _js_qrr = value; }
      get { return _js_qrr; }
    }
    [DataMember]
    public string js_qrrid
    {
      set { _js_qrrid = value; }
      get { return _js_qrrid; }
    }
    [DataMember]
    public DateTime ConfirmedTime
    {
      set { _js_qrsj = value; }
      get { return _js_qrsj; }
    }
    [DataMember]
    public bool js_success
    {
      set { _js_success = value; }
      get { return _js_success; }
    }
    [DataMember]
    public string SettlementNote
    {
      set { _js_sm = value; }
      get { return _js_sm; }
    }
    [DataMember]
    public string RemarkNote
    {
      set { _bzsm = value; }
      get { return _bzsm; }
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
      // Accepts any byte from 0 to 255; no set of allowed states is enforced here.
      set { _zt = value; }
      get { return _zt; }
    }
    /// <summary>
    /// 最后更新时间
    /// </summary>
    [DataMember]
    public DateTime last_modified
    {
      // The setter is plain, so changing other properties never updates this timestamp. It only
      // changes when a caller sets it.
      set { _last_modified = value; }
      get { return _last_modified; }
    }

    #endregion Model

  }
}
