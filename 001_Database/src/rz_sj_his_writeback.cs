/*
 * A serializable record that only stores values: private fields back public properties marked for
 * data contract serialization, with no logic beyond get and set. Strings start empty, and dates
 * and the byte start from shared defaults in eroStandComm.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;
namespace Database
{
  /// <summary>
  /// Serialization is opt-in, so only the properties marked DataMember are written and read.
  /// </summary>
  [DataContract]
  public class rz_sj_his_writeback
  {
    #region
    string _rzid = string.Empty;
    string _czyid = string.Empty;
    string _czyxm = string.Empty;
    /// <summary>
    /// DateTime cannot be null, so an unset date holds the shared sentinel; callers should test
    /// against DefaultValue.DefaultValueForNullDate rather than null.
    /// </summary>
    DateTime _rq = DefaultValue.DefaultValueForNullDate;
    string _status = string.Empty;
    string _rzbz = string.Empty;
    string _yhid = string.Empty;

    string _sjid = string.Empty;
    string _PatientID = string.Empty;
    string _RegisterId = string.Empty;
    string _Number = string.Empty;
    string _DataType = string.Empty;
    string _KeyValue = string.Empty;
    string _OtherValue = string.Empty;
    DateTime _WriteTime = DefaultValue.DefaultValueForNullDate;
    bool _GetState = false;
    DateTime _GetTime = DefaultValue.DefaultValueForNullDate;
    byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
    private string _dwid = string.Empty;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// The data contract serializer skips constructors and field initializers when it deserializes,
    /// so a member missing from incoming data gets the CLR default (null, DateTime.MinValue, 0,
    /// false) rather than the defaults above.
    /// </summary>
    public rz_sj_his_writeback()
    { 

    }
    /// <summary>
    /// Each element is named after the property, not the backing field, so renaming a property
    /// changes the wire format.
    /// </summary>
    [DataMember()]public string LogId {get{return _rzid;}set{_rzid=value;}}
    [DataMember()]public string OperatorId {get{return _czyid;}set{_czyid=value;}}
    [DataMember()]public string OperatorName { get { return _czyxm; } set { _czyxm = value; } }
    [DataMember()]public DateTime RecordDate {get{return _rq;}set{_rq=value;}}
    [DataMember()]public string status {get{return _status;}set{_status=value;}}
    [DataMember()]public string LogRemark {get{return _rzbz;}set{_rzbz=value;}}
    [DataMember()]public string UserId {get{return _yhid;}set{_yhid=value;}}
    [DataMember()]public string DataId { get { return _sjid; } set { _sjid = value; } }
    [DataMember()]public string PatientID { get { return _PatientID; } set { _PatientID = value; } }
    [DataMember()]public string RegisterId { get { return _RegisterId; } set { _RegisterId = value; } }
    [DataMember()]public string Number { get { return _Number; } set { _Number = value; } }
    [DataMember()]public string DataType { get { return _DataType; } set { _DataType = value; } }
    [DataMember()]public string KeyValue { get { return _KeyValue; } set { _KeyValue = value; } }
    [DataMember()]public string OtherValue { get { return _OtherValue; } set { _OtherValue = value; } }
    [DataMember()]public DateTime WriteTime { get { return _WriteTime; } set { _WriteTime = value; } }
    [DataMember()]public bool GetState { get { return _GetState; } set { _GetState = value; } }
    [DataMember()]public DateTime GetTime { get { return _GetTime; } set { _GetTime = value; } }
    [DataMember()]public byte StateCode { get { return _zt; } set { _zt = value; } }
    [DataMember()]public string UnitId { get { return _dwid; } set { _dwid = value; } }
    /// <summary>
    /// This serializes under the snake-case name last_modified, and status above stays lowercase in
    /// the same way.
    /// </summary>
    [DataMember()]public DateTime last_modified {
      get {
        return _last_modified;
      }
      set {
        _last_modified = value;
      }
    }
    #endregion
  }
}
