/*
 * Defines a data-contract record that links a body part to organization, unit and department
 * identifiers, all held as strings. The record starts with the same seven members, LogId through
 * UserId, that open every class in this set. It only stores values; no member checks the values or
 * relates them to each other.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Every property is a DataMember with the default IsRequired of false, so incoming data may
    /// leave out any of them without a deserialization error.
    /// </summary>
    [DataContract()]
    public class BodyPartDepartment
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
        private string _organizationCode = string.Empty;
        [DataMember()] public string OrganizationCode { get { return _organizationCode; } set { _organizationCode = value; } }
        /// <summary>
        /// UnitId, OrganizationCode and DepartmentId are independent strings. Assigning null stores
        /// null, so the empty-string initializer only holds until a setter or deserialization
        /// replaces it.
        /// </summary>
        private string _unitId = string.Empty;
        [DataMember()] public string UnitId { get { return _unitId; } set { _unitId = value; } }
        private string _departmentId = string.Empty;
        [DataMember()] public string DepartmentId { get { return _departmentId; } set { _departmentId = value; } }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()] public byte State { get { return _state; } set { _state = value; } }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
