/*
 * Holds one role log entry as a data contract. Unlike the other log classes here, its header
 * starts with OperatorRef and OperatorFullName, followed by the role's own values, its level pair,
 * dates, flags and version. Each is a [DataMember] property over a private field, and no member is
 * derived from or checked against another.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 角色日志
    /// </summary>
    [DataContract]
    public class LogRole
    {
        //构造函数
        public LogRole() { }

        //属性
        private string _logId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }
        /// <summary>
        /// OperatorRef and OperatorFullName take the place held by OperatorId and OperatorName in
        /// the other log headers. Since member names are the contract, a payload field named
        /// OperatorName lands in OperatorName below, never in OperatorFullName.
        /// </summary>
        private string _operatorRef = string.Empty;
        [DataMember]
        public string OperatorRef
        {
            get { return _operatorRef; }
            set { _operatorRef = value; }
        }
        private string _operatorFullName = string.Empty;
        [DataMember]
        public string OperatorFullName
        {
            get { return _operatorFullName; }
            set { _operatorFullName = value; }
        }
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _logRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        private string _roleId = string.Empty;
        [DataMember]
        public string RoleId
        {
            get { return _roleId; }
            set { _roleId = value; }
        }
        private string _roleCode = string.Empty;
        [DataMember]
        public string RoleCode
        {
            get { return _roleCode; }
            set { _roleCode = value; }
        }
        private string _roleName = string.Empty;
        [DataMember]
        public string RoleName
        {
            get { return _roleName; }
            set { _roleName = value; }
        }
        private string _description = string.Empty;
        [DataMember]
        public string Description
        {
            get { return _description; }
            set { _description = value; }
        }
        /// <summary>
        /// RoleLevel and RoleLevelName are unlinked: setting RoleLevel to 3 leaves RoleLevelName
        /// unchanged, so callers must keep the number and its text in step.
        /// </summary>
        private byte _roleLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte RoleLevel
        {
            get { return _roleLevel; }
            set { _roleLevel = value; }
        }
        private string _roleLevelName = string.Empty;
        [DataMember]
        public string RoleLevelName
        {
            get { return _roleLevelName; }
            set { _roleLevelName = value; }
        }
        /// <summary>
        /// OperatorId and OperatorName sit apart from OperatorRef and OperatorFullName above, and
        /// nothing ties either pair to the other.
        /// </summary>
        private string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        private string _operatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }
        /// <summary>
        /// This class never sets CreatedDate or UpdatedDate. A constructed entry holds
        /// DefaultValue.DefaultValueForNullDate in both until assigned, and nothing checks that
        /// UpdatedDate is later than CreatedDate.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        /// <summary>
        /// IsDisabled and IsFixed start false, equal to default(bool), so they read false whether
        /// the entry was constructed or deserialized without them.
        /// </summary>
        private bool _isDisabled = false;
        [DataMember]
        public bool IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
        }
        /// <summary>
        /// Version is a DateTime this class never advances; it changes only through its setter.
        /// </summary>
        private DateTime _version = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime Version
        {
            get { return _version; }
            set { _version = value; }
        }
        private bool _isFixed = false;
        [DataMember]
        public bool IsFixed
        {
            get { return _isFixed; }
            set { _isFixed = value; }
        }
        /// <summary>
        /// Deserialization skips these field initializers, so omitted strings come back null, not
        /// string.Empty.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
