/*
 * Represents one assignment of a role to an operator within a unit, as a serializable record. The
 * RoleId and OperatorId strings, together with UnitId and IsSuperior, carry the link. The
 * remaining members hold status, version, deletion and machine details. Every property simply
 * reads or writes its backing field, so no value is checked or derived.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class OperatorRole
    {
        public OperatorRole()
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
        /// Defaults to false, so an assignment built in code is not superior unless set.
        /// </summary>
        private bool _isSuperior = false;
        [DataMember]
        public bool IsSuperior
        {
            get { return _isSuperior; }
            set { _isSuperior = value; }
        }
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// Starts at the shared null-date constant. An object read by DataContractSerializer
        /// without this member holds DateTime.MinValue instead.
        /// </summary>
        private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime VersionDate
        {
            get { return _versionDate; }
            set { _versionDate = value; }
        }
        /// <summary>
        /// DeletedDate, DeleterId and DeleterName are independent. Setting the date does not fill
        /// the deleter fields or change Status.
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
        /// CreatedMachineId and MachineId are kept apart, and neither is filled from the other.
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
        /// Its lowercase name sorts after every capitalized member in the serializer's ordinal
        /// ordering, so it is written last.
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
