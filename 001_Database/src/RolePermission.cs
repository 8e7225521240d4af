/*
 * Grants a role one operation within one category, as a serializable record with a status and date
 * stamps. The grant is identified by CategoryCode and OperationCode strings rather than ids.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class RolePermission
    {
        public RolePermission()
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
        /// <summary>
        /// Holds codes of the same string type as ObjectCategory.CategoryCode and
        /// ObjectOperationType.OperationCode, rather than their ids. Nothing here checks that
        /// either code exists.
        /// </summary>
        private string _categoryCode = string.Empty;
        [DataMember]
        public string CategoryCode
        {
            get { return _categoryCode; }
            set { _categoryCode = value; }
        }
        private string _operationCode = string.Empty;
        [DataMember]
        public string OperationCode
        {
            get { return _operationCode; }
            set { _operationCode = value; }
        }
        /// <summary>
        /// Starts at the shared DefaultValue byte constant. The serializer writes it even when it
        /// equals the type default, since EmitDefaultValue is left at true.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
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
        /// As elsewhere, a member absent from incoming data leaves DateTime.MinValue, not the
        /// null-date constant used here.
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
