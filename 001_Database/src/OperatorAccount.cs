/*
 * Defines two serializable operator shapes. OperatorAccount is a stored account row with its
 * levels, audit flags, and authorizer, updater, deleter and machine ids. loginCzy is a flatter
 * shape that sets account fields beside person, department, unit, region and admin-level fields,
 * plus stoken and AvatarUrl. Both are plain [DataContract] classes whose properties only read and
 * write private fields, and neither type refers to the other. They share member names such as
 * OperatorId, Code, Password and OperatorLevel, each with the same type in both, so a value copied
 * by name fits without conversion. Only OperatorAccount declares a constructor.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Exposed to DataContractSerializer under the contract name OperatorAccount, in a namespace
    /// derived from the CLR namespace Database. Renaming the class or the namespace changes the
    /// wire contract, so both ends of a call must agree.
    /// </summary>
    [DataContract]
    public class OperatorAccount
    {
        /// <summary>
        /// Does nothing, and DataContractSerializer does not call it when reading. Values seen
        /// after deserialization come from the payload or the CLR type defaults, not from the
        /// initializers below.
        /// </summary>
        public OperatorAccount()
        {
        }
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        private string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        private string _staffId = string.Empty;
        [DataMember]
        public string StaffId
        {
            get { return _staffId; }
            set { _staffId = value; }
        }
        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        private string _moduleCode = string.Empty;
        [DataMember]
        public string ModuleCode
        {
            get { return _moduleCode; }
            set { _moduleCode = value; }
        }
        private string _code = string.Empty;
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }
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
        /// <summary>
        /// Defaults to false, so a freshly built account reads as enabled until a caller sets it.
        /// </summary>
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
        private bool _isAuditor = false;
        [DataMember]
        public bool IsAuditor
        {
            get { return _isAuditor; }
            set { _isAuditor = value; }
        }
        /// <summary>
        /// Kept beside IsAuditor but not tied to it in code, so an account with IsAuditor false can
        /// still carry any level from 0 to 255.
        /// </summary>
        private byte _auditorLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte AuditorLevel
        {
            get { return _auditorLevel; }
            set { _auditorLevel = value; }
        }
        private string _auditorName = string.Empty;
        [DataMember]
        public string AuditorName
        {
            get { return _auditorName; }
            set { _auditorName = value; }
        }
        /// <summary>
        /// OperatorLevelName and OperatorLevel are stored independently. Setting one never updates
        /// the other, so callers that change the level must also set the name to keep them in step.
        /// </summary>
        private string _operatorLevelName = string.Empty;
        [DataMember]
        public string OperatorLevelName
        {
            get { return _operatorLevelName; }
            set { _operatorLevelName = value; }
        }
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
        private bool _isTemplate = false;
        [DataMember]
        public bool IsTemplate
        {
            get { return _isTemplate; }
            set { _isTemplate = value; }
        }
        /// <summary>
        /// A separate DateTime from last_modified below. Both start from the shared null-date
        /// constant and are set independently.
        /// </summary>
        private DateTime _pas_lastmodified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime pas_lastmodified
        {
            get { return _pas_lastmodified; }
            set { _pas_lastmodified = value; }
        }
        /// <summary>
        /// Starts at the shared DefaultValue byte constant. Nothing here links it to IsDisabled or
        /// DeletedDate, so each must be set on its own.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// VersionDate, CreatedDate, UpdatedDate and DeletedDate all start at the shared null-date
        /// constant. On a new object, an unset date is recognized by comparing against that
        /// constant. After deserialization, a date absent from the payload is DateTime.MinValue
        /// instead.
        /// </summary>
        private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime VersionDate
        {
            get { return _versionDate; }
            set { _versionDate = value; }
        }
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        /// <summary>
        /// AuthorizerId and AuthorizerName are filled independently. Changing the id leaves the old
        /// name in place until it is set as well.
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
        /// <summary>
        /// DeletedDate, DeleterId and DeleterName have no link in code, so filling one does not
        /// fill the others or change Status.
        /// </summary>
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }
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
        /// CreatedMachineId and MachineId are separate strings. Nothing here copies one into the
        /// other, so MachineId can change while CreatedMachineId keeps its first value.
        /// </summary>
        private string _createdMachineId = string.Empty;
        [DataMember]
        public string CreatedMachineId
        {
            get { return _createdMachineId; }
            set { _createdMachineId = value; }
        }
        private string _machineId = string.Empty;
        [DataMember]
        public string MachineId
        {
            get { return _machineId; }
            set { _machineId = value; }
        }
        /// <summary>
        /// The lowercase name sorts after every capitalized member name in the serializer's ordinal
        /// ordering. So after pas_lastmodified, it is written after VersionDate and the other
        /// capitalized members.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
        /// <summary>
        /// Declares no constructor, so the compiler supplies a public parameterless one. Its field
        /// initializers run only for objects built in code, not for ones read by
        /// DataContractSerializer.
        /// </summary>
        [DataContract]
    public class loginCzy
    {

        private string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        private string _staffId = string.Empty;
        [DataMember]
        public string StaffId
        {
            get { return _staffId; }
            set { _staffId = value; }
        }
        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        private string _code = string.Empty;
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }
        private string _password = string.Empty;
        [DataMember]
        public string Password
        {
            get { return _password; }
            set { _password = value; }
        }
        private bool _isDisabled = false;
        [DataMember]
        public bool IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
        }
        /// <summary>
        /// As in OperatorAccount, the level name and the byte level are separate members, and
        /// setting one leaves the other unchanged.
        /// </summary>
        private string _operatorLevelName = string.Empty;
        [DataMember]
        public string OperatorLevelName
        {
            get { return _operatorLevelName; }
            set { _operatorLevelName = value; }
        }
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
        private bool _isTemplate = false;
        [DataMember]
        public bool IsTemplate
        {
            get { return _isTemplate; }
            set { _isTemplate = value; }
        }
        private DateTime _pas_lastmodified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime pas_lastmodified
        {
            get { return _pas_lastmodified; }
            set { _pas_lastmodified = value; }
        }
        private string _name = string.Empty;
        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
        }
        private string _gender = string.Empty;
        [DataMember]
        public string Gender
        {
            get { return _gender; }
            set { _gender = value; }
        }
        /// <summary>
        /// Starts at the shared null-date constant, so an unset birth date on a new object is
        /// recognized only by comparing against that constant.
        /// </summary>
        private DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime BirthDate
        {
            get { return _birthDate; }
            set { _birthDate = value; }
        }
        private string _departmentId = string.Empty;
        [DataMember]
        public string DepartmentId
        {
            get { return _departmentId; }
            set { _departmentId = value; }
        }
        private string _departmentName = string.Empty;
        [DataMember]
        public string DepartmentName
        {
            get { return _departmentName; }
            set { _departmentName = value; }
        }
        private string _phone = string.Empty;
        [DataMember]
        public string Phone
        {
            get { return _phone; }
            set { _phone = value; }
        }
        private string _unitName = string.Empty;
        [DataMember]
        public string UnitName
        {
            get { return _unitName; }
            set { _unitName = value; }
        }
        private string _regionSubId = string.Empty;
        [DataMember]
        public string RegionSubId
        {
            get { return _regionSubId; }
            set { _regionSubId = value; }
        }
        private string _regionSubName = string.Empty;
        [DataMember]
        public string RegionSubName
        {
            get { return _regionSubName; }
            set { _regionSubName = value; }
        }
        /// <summary>
        /// AdminLevel and AdminLevelName are independent, like the operator and auditor pairs. The
        /// byte type limits AdminLevel to 0 to 255.
        /// </summary>
        private byte _adminLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte AdminLevel
        {
            get { return _adminLevel; }
            set { _adminLevel = value; }
        }
        private string _adminLevelName = string.Empty;
        [DataMember]
        public string AdminLevelName
        {
            get { return _adminLevelName; }
            set { _adminLevelName = value; }
        }
        /// <summary>
        /// Declared midway through the class rather than first, as it is in OperatorAccount.
        /// Declaration order does not affect serialization, since without DataMember.Order the
        /// serializer sorts members by name.
        /// </summary>
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        private string _appLevel = string.Empty;
        [DataMember]
        public string AppLevel
        {
            get { return _appLevel; }
            set { _appLevel = value; }
        }
        private string _regionId = string.Empty;
        [DataMember]
        public string RegionId
        {
            get { return _regionId; }
            set { _regionId = value; }
        }
        private string _regionName = string.Empty;
        [DataMember]
        public string RegionName
        {
            get { return _regionName; }
            set { _regionName = value; }
        }
        private bool _isAuditor = false;
        [DataMember]
        public bool IsAuditor
        {
            get { return _isAuditor; }
            set { _isAuditor = value; }
        }
        private string _auditorName = string.Empty;
        [DataMember]
        public string AuditorName
        {
            get { return _auditorName; }
            set { _auditorName = value; }
        }
        /// <summary>
        /// Declared after AuditorName, unlike in OperatorAccount. The order has no effect on the
        /// data contract for the same reason as UserId.
        /// </summary>
        private byte _auditorLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte AuditorLevel
        {
            get { return _auditorLevel; }
            set { _auditorLevel = value; }
        }
        /// <summary>
        /// pas_lastmodified, last_modified and stoken are the three lowercase-named members.
        /// Ordinal ordering writes them after all capitalized ones: last_modified, then
        /// pas_lastmodified, then stoken.
        /// </summary>
        private string _stoken = string.Empty;
        [DataMember]
        public string stoken
        {
            get { return _stoken; }
            set { _stoken = value; }
        }
        private string _avatarUrl = string.Empty;
        [DataMember]
        public string AvatarUrl
        {
            get { return _avatarUrl; }
            set { _avatarUrl = value; }
        }
        /// <summary>
        /// Separate from IsDisabled. Each defaults to false, and setting one leaves the other
        /// unchanged.
        /// </summary>
        private bool _unitDisabled = false;
        [DataMember]
        public bool UnitDisabled
        {
            get { return _unitDisabled; }
            set { _unitDisabled = value; }
        }
        /// <summary>
        /// Unlike every other date in this file, it starts at DateTime.Now, read from the local
        /// clock when the object is constructed, so two instances built at different moments
        /// differ. Objects read by DataContractSerializer skip this initializer and get
        /// DateTime.MinValue if the member is absent.
        /// </summary>
        private DateTime _last_modified = DateTime.Now;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
