/*
 * Holds one referral log entry, carrying patient, applicant, settlement and referral details
 * together in a single serializable object. Each private field backs exactly one [DataMember]
 * property whose get and set store and return the value unchecked. The type has no methods, so any
 * consistency between related groups of values is up to the code that fills it. When created with
 * new, fields start from string.Empty, false or the dorrevanStandComm.DefaultValue constants. When
 * created by DataContractSerializer, fields the payload omits stay at CLR defaults.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
  /// <summary>
  /// The default contract name comes from the class and namespace names. Renaming either changes
  /// which serialized data this type reads.
  /// </summary>
  [DataContract()]
  public class ReferralLog
  {
    /// <summary>
    /// DataContractSerializer does not call this constructor, so none of the initializers below
    /// apply to deserialized objects.
    /// </summary>
    public ReferralLog()
    { }
    #region Model
    /// <summary>
    /// Strings start as string.Empty so an unfilled entry returns "" rather than null.
    /// </summary>
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    private string _sjid = string.Empty;
    private string _mkid = string.Empty;
    private string _jzkh = string.Empty;
    private string _patientid = string.Empty;
    private string _grid = string.Empty;
    private string _daid = string.Empty;
    /// <summary>
    /// Phone numbers, here and for the contact, are plain strings with no format check.
    /// </summary>
    private string _lxdh = string.Empty;
    private string _hyqk = string.Empty;
    private string _sq_ksmc = string.Empty;
    private string _sq_ksid = string.Empty;
    private string _sq_ys = string.Empty;
    private string _sq_ysid = string.Empty;
    /// <summary>
    /// The application date, settlement date and referral date each use the same sentinel default.
    /// An unset date should be detected by comparing with that constant.
    /// </summary>
    private DateTime _sq_rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private string _sq_yszd = string.Empty;
    private string _sq_wjqk = string.Empty;
    private string _sq_brly = string.Empty;
    /// <summary>
    /// The estimated amount starts from a shared default constant. The decimal type keeps the exact
    /// value a caller stores, with no rounding applied here.
    /// </summary>
    private decimal _yjje = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
    /// <summary>
    /// _js backs Settled. Settled and the settlement fields below are independent, so setting
    /// Settled does not fill or clear them.
    /// </summary>
    private bool _js = false;
    private string _dyb = string.Empty;
    private string _dybid = string.Empty;
    private string _zyh = string.Empty;
    private string _js_ksmc = string.Empty;
    private string _js_ksid = string.Empty;
    private string _js_bcid = string.Empty;
    private string _js_bfh = string.Empty;
    private string _js_bch = string.Empty;
    private DateTime _js_rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private string _js_jsys = string.Empty;
    private string _js_jsysid = string.Empty;
    private string _zffs = string.Empty;
    private string _lxr_xm = string.Empty;
    private string _lxr_gx = string.Empty;
    private string _lxr_lxdh = string.Empty;
    /// <summary>
    /// _zz and _zz_cy back Referred and ReferralAccompanied. Both are separate flags, and nothing
    /// stops ReferralAccompanied being true while Referred is false.
    /// </summary>
    private bool _zz = false;
    private bool _zz_cy = false;
    private DateTime _zz_rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    private string _zz_yy = string.Empty;
    private string _zz_ys = string.Empty;
    private string _zz_ysid = string.Empty;
    private string _dwid = string.Empty;
    private byte _zt = dorrevanStandComm.DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// With no Name or Order, each property name is its serialized element name. Members are
    /// written in alphabetical order rather than declaration order.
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
      // The lowercase name is serialized as written and matched case-sensitively.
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
    public string ModuleId
    {
      set { _mkid = value; }
      get { return _mkid; }
    }
    [DataMember]
    public string VisitCardNo
    {
      set { _jzkh = value; }
      get { return _jzkh; }
    }
    [DataMember]
    public string patientid
    {
      // This lowercase property name sits among PascalCase ones. It is still the exact serialized
      // name, so it cannot be recased without breaking existing data.
      set { _patientid = value; }
      get { return _patientid; }
    }
    [DataMember]
    public string PersonId
    {
      set { _grid = value; }
      get { return _grid; }
    }
    [DataMember]
    public string MedicalRecordId
    {
      set { _daid = value; }
      get { return _daid; }
    }
    [DataMember]
    public string PhoneNumber
    {
      set { _lxdh = value; }
      get { return _lxdh; }
    }
    [DataMember]
    public string MaritalStatus
    {
      set { _hyqk = value; }
      get { return _hyqk; }
    }
    [DataMember]
    public string ApplyDepartmentName
    {
      set { _sq_ksmc = value; }
      get { return _sq_ksmc; }
    }

    [DataMember]
    public string sq_ksid
    {
      // The department and doctor ids are stored apart from their names. Updating one field of a
      // pair leaves the other untouched.
      set { _sq_ksid = value; }
      get { return _sq_ksid; }
    }

    [DataMember]
    public string ApplyDoctorName
    {
      set { _sq_ys = value; }
      get { return _sq_ys; }
    }
    [DataMember]
    public string sq_ysid
    {
      set { _sq_ysid = value; }
      get { return _sq_ysid; }
    }
    [DataMember]
    public DateTime ApplyDate
    {
      set { _sq_rq = value; }
      get { return _sq_rq; }
    }
    [DataMember]
    public string ApplyDiagnosis
    {
      set { _sq_yszd = value; }
      get { return _sq_yszd; }
    }
    [DataMember]
    public string ApplyExamHistory
    {
      set { _sq_wjqk = value; }
      get { return _sq_wjqk; }
    }
    [DataMember]
    public string sq_brly
    {
      set { _sq_brly = value; }
      get { return _sq_brly; }
    }
    [DataMember]
    public decimal EstimatedAmount
    {
      // No range check is made, so negative or zero amounts are stored as given.
      set { _yjje = value; }
      get { return _yjje; }
    }
    [DataMember]
    public bool Settled
    {
      set { _js = value; }
      // Because false is also the initial value, false cannot distinguish "not settled" from
      // "never set".
      get { return _js; }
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
    public string HospitalizationNo
    {
      set { _zyh = value; }
      get { return _zyh; }
    }
    [DataMember]
    public string SettlementDepartmentName
    {
      set { _js_ksmc = value; }
      get { return _js_ksmc; }
    }
    [DataMember]
    public string js_ksid
    {
      set { _js_ksid = value; }
      get { return _js_ksid; }
    }
    [DataMember]
    public string js_bcid
    {
      set { _js_bcid = value; }
      get { return _js_bcid; }
    }
    [DataMember]
    public string SettlementPartNo
    {
      set { _js_bfh = value; }
      get { return _js_bfh; }
    }
    [DataMember]
    public string SettlementBatchNo
    {
      set { _js_bch = value; }
      get { return _js_bch; }
    }

    [DataMember]
    public DateTime SettlementDate
    {
      // This date stays at the sentinel default unless a caller sets it, even when Settled is
      // true.
      set { _js_rq = value; }
      get { return _js_rq; }
    }

    [DataMember]
    public string js_jsys
    {
      set { _js_jsys = value; }
      get { return _js_jsys; }
    }

    [DataMember]
    public string js_jsysid
    {
      set { _js_jsysid = value; }
      get { return _js_jsysid; }
    }
    [DataMember]
    public string PaymentMethod
    {
      set { _zffs = value; }
      get { return _zffs; }
    }
    [DataMember]
    public string ContactName
    {
      set { _lxr_xm = value; }
      get { return _lxr_xm; }
    }
    [DataMember]
    public string ContactRelation
    {
      set { _lxr_gx = value; }
      get { return _lxr_gx; }
    }
    [DataMember]
    public string ContactPhone
    {
      set { _lxr_lxdh = value; }
      get { return _lxr_lxdh; }
    }
    [DataMember]
    public bool Referred
    {
      set { _zz = value; }
      // Setting Referred does not set ReferralDate, ReferralReason or the referring doctor. Those
      // have to be filled separately.
      get { return _zz; }
    }
    [DataMember]
    public bool ReferralAccompanied
    {
      set { _zz_cy = value; }
      get { return _zz_cy; }
    }
    [DataMember]
    public DateTime ReferralDate
    {
      set { _zz_rq = value; }
      get { return _zz_rq; }
    }
    [DataMember]
    public string ReferralReason
    {
      set { _zz_yy = value; }
      get { return _zz_yy; }
    }
    [DataMember]
    public string ReferringDoctorName
    {
      set { _zz_ys = value; }
      get { return _zz_ys; }
    }

    [DataMember]
    public string zz_ysid
    {
      set { _zz_ysid = value; }
      get { return _zz_ysid; }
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
      // Any byte from 0 to 255 is accepted; allowed states are not enforced here.
      get { return _zt; }
    }
    /// <summary>
    /// 最后更新时间
    /// </summary>
    [DataMember]
    public DateTime last_modified
    {
      // The setter is plain, so this timestamp only changes when a caller sets it.
      set { _last_modified = value; }
      get { return _last_modified; }
    }

    #endregion Model

  }
}
