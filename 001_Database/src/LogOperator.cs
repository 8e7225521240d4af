/*
 * Holds one operator log entry as a wide data contract. The log header comes first, followed by
 * the logged operator's account values, review and level settings, audit dates with their actor
 * ids and names, and group ids. Each value is a [DataMember] property over a private field, so
 * DataContractSerializer carries them all under the property names. No member derives from or
 * validates another, and id-and-name pairs stay in step only through whoever sets them.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 操作员日志
    /// </summary>
    [DataContract]
    public class LogOperator
    {
        //构造函数
        public LogOperator() { }

        //属性
        private string _logId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }
        /// <summary>
        /// OperatorId and OperatorName are independent of OperatorRef and Code below. Nothing here
        /// links them, so each must be set on its own.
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
        /// OperatorRef, MemberId and UnitId are plain strings. The class does no lookup, so they
        /// carry whatever ids the caller supplies.
        /// </summary>
        private string _operatorRef = string.Empty;
        [DataMember]
        public string OperatorRef
        {
            get { return _operatorRef; }
            set { _operatorRef = value; }
        }
        private string _memberId = string.Empty;
        [DataMember]
        public string MemberId
        {
            get { return _memberId; }
            set { _memberId = value; }
        }
        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        private string _classCode = string.Empty;
        [DataMember]
        public string ClassCode
        {
            get { return _classCode; }
            set { _classCode = value; }
        }
        private string _code = string.Empty;
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }
        /// <summary>
        /// Password is serialized like every other member, so the value stored here appears in each
        /// payload built from this object.
        /// </summary>
        private string _password = string.Empty;
        [DataMember]
        public string Password
        {
            get { return _password; }
            set { _password = value; }
        }
        private string _remark = string.Empty;
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        private bool _isDisabled = false;
        [DataMember]
        public bool IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
        }
        private string _operationMode = string.Empty;
        [DataMember]
        public string OperationMode
        {
            get { return _operationMode; }
            set { _operationMode = value; }
        }
        /// <summary>
        /// ReviewFlag, ReviewLevel and ReviewLevelName are set independently. For example, setting
        /// ReviewLevel to 2 leaves ReviewLevelName at whatever text it held, so callers must keep
        /// the number and its name in step.
        /// </summary>
        private bool _reviewFlag = false;
        [DataMember]
        public bool ReviewFlag
        {
            get { return _reviewFlag; }
            set { _reviewFlag = value; }
        }
        /// <summary>
        /// ReviewLevel is a byte, so it holds 0 to 255. A payload that omits it yields 0 rather
        /// than DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _reviewLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ReviewLevel
        {
            get { return _reviewLevel; }
            set { _reviewLevel = value; }
        }
        private string _reviewLevelName = string.Empty;
        [DataMember]
        public string ReviewLevelName
        {
            get { return _reviewLevelName; }
            set { _reviewLevelName = value; }
        }
        private string _operatorLevelName = string.Empty;
        [DataMember]
        public string OperatorLevelName
        {
            get { return _operatorLevelName; }
            set { _operatorLevelName = value; }
        }
        /// <summary>
        /// OperatorLevel and OperatorLevelName form the same kind of unlinked number-and-text pair
        /// as the review level above.
        /// </summary>
        private byte _operatorLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte OperatorLevel
        {
            get { return _operatorLevel; }
            set { _operatorLevel = value; }
        }
        private string _operatorType = string.Empty;
        [DataMember]
        public string OperatorType
        {
            get { return _operatorType; }
            set { _operatorType = value; }
        }
        /// <summary>
        /// IsTemplate and IsDisabled start false, the same as default(bool), so they read false
        /// whether the entry was constructed or deserialized without a value.
        /// </summary>
        private bool _isTemplate = false;
        [DataMember]
        public bool IsTemplate
        {
            get { return _isTemplate; }
            set { _isTemplate = value; }
        }
        /// <summary>
        /// pas_lastmodified is a separate date from last_modified at the end. Both start at
        /// DefaultValue.DefaultValueForNullDate, and neither is updated by the other.
        /// </summary>
        private DateTime _pas_lastmodified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime pas_lastmodified
        {
            get { return _pas_lastmodified; }
            set { _pas_lastmodified = value; }
        }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        /// <summary>
        /// Version is a DateTime, not a number, and nothing in this class advances it; it changes
        /// only when assigned.
        /// </summary>
        private DateTime _version = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime Version
        {
            get { return _version; }
            set { _version = value; }
        }
        /// <summary>
        /// On a constructed instance, each audit date starts at
        /// DefaultValue.DefaultValueForNullDate, so that value, not default(DateTime), marks a date
        /// never set. After deserialization, an omitted date is default(DateTime) instead.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        /// <summary>
        /// AuthorizerId and AuthorizerName are stored apart, so changing the id leaves the name
        /// untouched.
        /// </summary>
        private string _authorizerId = string.Empty;
        [DataMember]
        public string AuthorizerId
        {
            get { return _authorizerId; }
            set { _authorizerId = value; }
        }
        private string _authorizerName = string.Empty;
        [DataMember]
        public string AuthorizerName
        {
            get { return _authorizerName; }
            set { _authorizerName = value; }
        }
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        private string _updaterId = string.Empty;
        [DataMember]
        public string UpdaterId
        {
            get { return _updaterId; }
            set { _updaterId = value; }
        }
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }
        /// <summary>
        /// DeleterId and DeleterName, like DeletedDate, are filled only by assignment, and nothing
        /// here sets them together.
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
        /// CreatorGroupId and GroupId are two independent strings and may differ or match.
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
        /// last_modified is serialized under this lowercase underscore name, so renaming it changes
        /// the contract.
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
