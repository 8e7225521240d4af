/*
 * Holds one operator-role log entry as a data contract. After the log header come an operator
 * reference, a role id and a unit id, then a grant flag and version, deletion and group details.
 * Each is a [DataMember] property over a private field with no logic, so the object can be filled
 * and read in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 操作员角色日志
    /// </summary>
    [DataContract]
    public class LogOperatorRole
    {
        //构造函数
        public LogOperatorRole() { }

        //属性
        private string _logId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }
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
        /// <summary>
        /// OperatorRef, RoleId and UnitId are plain strings with no check that any is non-empty, so
        /// an entry with only one of them set is accepted.
        /// </summary>
        private string _operatorRef = string.Empty;
        [DataMember]
        public string OperatorRef
        {
            get { return _operatorRef; }
            set { _operatorRef = value; }
        }
        private string _roleId = string.Empty;
        [DataMember]
        public string RoleId
        {
            get { return _roleId; }
            set { _roleId = value; }
        }
        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        /// <summary>
        /// IsGranted starts false, which equals default(bool), so an entry built or deserialized
        /// without it reads as not granted.
        /// </summary>
        private bool _isGranted = false;
        [DataMember]
        public bool IsGranted
        {
            get { return _isGranted; }
            set { _isGranted = value; }
        }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        /// <summary>
        /// Version is a DateTime that this class never advances; it holds only what a caller or
        /// payload supplies.
        /// </summary>
        private DateTime _version = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime Version
        {
            get { return _version; }
            set { _version = value; }
        }
        /// <summary>
        /// DeletedDate stays at DefaultValue.DefaultValueForNullDate on a constructed entry until
        /// assigned, while a deserialized entry that omits it holds default(DateTime). Code
        /// checking for an unset date must allow for both.
        /// </summary>
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }
        /// <summary>
        /// DeleterId and DeleterName are separate strings, and nothing keeps the name matched to
        /// the id.
        /// </summary>
        private string _deleterId = string.Empty;
        [DataMember]
        public string DeleterId
        {
            get { return _deleterId; }
            set { _deleterId = value; }
        }
        private string _deleterName = string.Empty;
        [DataMember]
        public string DeleterName
        {
            get { return _deleterName; }
            set { _deleterName = value; }
        }
        /// <summary>
        /// CreatorGroupId and GroupId are independent and may hold the same or different ids.
        /// </summary>
        private string _creatorGroupId = string.Empty;
        [DataMember]
        public string CreatorGroupId
        {
            get { return _creatorGroupId; }
            set { _creatorGroupId = value; }
        }
        private string _groupId = string.Empty;
        [DataMember]
        public string GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }
        /// <summary>
        /// Member names such as last_modified and status are the contract names as written. With no
        /// Order set, the payload lists members alphabetically, not in this declaration order.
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
