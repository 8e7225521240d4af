/*
 * Defines a data-contract record for a body part entry: plain read/write properties, each backed
 * by a private field whose starting value is an empty string or a constant from DefaultValue. No
 * member holds logic, the setters store whatever they are given, and every property is serialized
 * because each one carries DataMember.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// With no explicit Name or Order, DataContractSerializer uses each property name exactly as
    /// written (including the lowercase status and last_modified) and orders the members
    /// alphabetically. Renaming a property therefore changes the serialized form.
    /// </summary>
    [DataContract()]
    public class BodyPart
    {
        /// <summary>
        /// The field initializers run only for objects built with new. DataContractSerializer does
        /// not run them when deserializing, so a member missing from incoming data ends up null for
        /// strings, default(DateTime) for dates and 0 for the byte.
        /// </summary>
        private string _logId = string.Empty;
        [DataMember()] public string LogId { get { return _logId; } set { _logId = value; } }
        private string _operatorId = string.Empty;
        [DataMember()] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
        private string _operatorName = string.Empty;
        [DataMember()] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
        private string _status = string.Empty;
        [DataMember()] public string status { get { return _status; } set { _status = value; } }
        private string _logRemark = string.Empty;
        [DataMember()] public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }
        private string _userId = string.Empty;
        [DataMember()] public string UserId { get { return _userId; } set { _userId = value; } }
        private string _code = string.Empty;
        [DataMember()] public string Code { get { return _code; } set { _code = value; } }
        private string _categoryName = string.Empty;
        [DataMember()] public string CategoryName { get { return _categoryName; } set { _categoryName = value; } }
        private string _bodyPartName = string.Empty;
        [DataMember()] public string BodyPartName { get { return _bodyPartName; } set { _bodyPartName = value; } }
        private string _bodyPartCode = string.Empty;
        [DataMember()] public string BodyPartCode { get { return _bodyPartCode; } set { _bodyPartCode = value; } }
        private string _remark = string.Empty;
        [DataMember()] public string Remark { get { return _remark; } set { _remark = value; } }
        private string _unitId = string.Empty;
        [DataMember()] public string UnitId { get { return _unitId; } set { _unitId = value; } }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()] public byte State { get { return _state; } set { _state = value; } }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
