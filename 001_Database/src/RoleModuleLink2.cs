/*
 * Defines a data-contract record that pairs a role identifier with a module identifier and an app
 * query string. It also has three DateTime members (Version, CreatedDate and last_modified) and a
 * byte State, after the leading members LogId through UserId shared by every class in this set.
 * The class only stores values and enforces no uniqueness of the role and module pair.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    [DataContract()]
    public class RoleModuleLink2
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
        private string _roleId = string.Empty;
        [DataMember()] public string RoleId { get { return _roleId; } set { _roleId = value; } }
        /// <summary>
        /// ModuleId is an int whose starting value comes from DefaultValue.DefaultValueForInt,
        /// unlike the string ModuleId in EnterpriseFreeItem. A deserialized record that lacks it
        /// gets 0 instead.
        /// </summary>
        private int _moduleId = DefaultValue.DefaultValueForInt;
        [DataMember()] public int ModuleId { get { return _moduleId; } set { _moduleId = value; } }
        private string _appQuery = string.Empty;
        [DataMember()] public string AppQuery { get { return _appQuery; } set { _appQuery = value; } }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()] public byte State { get { return _state; } set { _state = value; } }
        /// <summary>
        /// Version, CreatedDate and last_modified change only through their setters. Nothing in
        /// this class stamps or compares them, so callers must assign each one.
        /// </summary>
        private DateTime _version = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime Version { get { return _version; } set { _version = value; } }
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime CreatedDate { get { return _createdDate; } set { _createdDate = value; } }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
