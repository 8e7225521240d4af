/*
 * Defines a data-contract record that pairs a role identifier with an object type code and an
 * operation code, all three held as strings. It also has State, Version, CreatedDate and
 * last_modified, after the leading members LogId through UserId shared by every class in this set.
 * Each property is a bare field wrapper with no checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    [DataContract()]
    public class RolePermission2
    {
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
        /// <summary>
        /// The three codes start as empty strings and accept null through their setters. Readers of
        /// this record should allow for either value when a code was never supplied.
        /// </summary>
        private string _roleId = string.Empty;
        [DataMember()] public string RoleId { get { return _roleId; } set { _roleId = value; } }
        private string _objectTypeCode = string.Empty;
        [DataMember()] public string ObjectTypeCode { get { return _objectTypeCode; } set { _objectTypeCode = value; } }
        private string _operationCode = string.Empty;
        [DataMember()] public string OperationCode { get { return _operationCode; } set { _operationCode = value; } }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()] public byte State { get { return _state; } set { _state = value; } }
        /// <summary>
        /// The DateTime members start from DefaultValue.DefaultValueForNullDate when an object is
        /// created with new. DataContractSerializer skips initializers, so an omitted date
        /// deserializes as default(DateTime) instead.
        /// </summary>
        private DateTime _version = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime Version { get { return _version; } set { _version = value; } }
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime CreatedDate { get { return _createdDate; } set { _createdDate = value; } }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
