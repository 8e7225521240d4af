/*
 * Holds a role definition for serialization. It carries code, name, description, level and level
 * name, the operator tied to the role, its dates, and the IsDisabled and IsFixed flags. All
 * members are [DataMember] properties with no logic, so the class neither validates nor derives
 * values. New instances start from empty strings, false flags, and the shared DefaultValue byte
 * and null-date constants.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class Role
    {
        public Role()
        {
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
        /// RoleLevel and RoleLevelName are separate members, and changing the byte does not update
        /// the name.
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
        /// OperatorId and OperatorName are set independently, so a stale name can sit beside a new
        /// id unless both are set.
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
        /// CreatedDate, UpdatedDate and VersionDate all start at the shared null-date constant and
        /// are never changed by this class itself.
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
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// Independent of Status, so a role can be marked disabled while Status keeps any byte
        /// value.
        /// </summary>
        private bool _isDisabled = false;
        [DataMember]
        public bool IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
        }
        private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime VersionDate
        {
            get { return _versionDate; }
            set { _versionDate = value; }
        }
        /// <summary>
        /// Defaults to false. The class itself does not stop the other members of a fixed role from
        /// being changed.
        /// </summary>
        private bool _isFixed = false;
        [DataMember]
        public bool IsFixed
        {
            get { return _isFixed; }
            set { _isFixed = value; }
        }
        /// <summary>
        /// Written last by DataContractSerializer, because its lowercase name sorts after every
        /// capitalized member name.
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
