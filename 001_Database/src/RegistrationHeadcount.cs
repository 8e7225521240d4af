/*
 * Holds one data-contract headcount record under a registration. It carries user, headcount and
 * registration identifiers, category, personnel and group text, a double age, an int head count, a
 * status byte and audit fields. Each field backs a [DataMember] property with a plain getter and
 * setter, so serialization goes through the properties and no value is checked or derived.
 * Defaults come from the field initializers and apply only to instances built with the
 * constructor.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContractSerializer writes members without an explicit Order alphabetically, so the
    /// serialized order does not follow the declaration order below.
    /// </summary>
    [DataContract]
    public class RegistrationHeadcount
    {
        private string _userId = string.Empty;
        private string _headcountId = string.Empty;
        /// <summary>
        /// This is a plain string, and no link to a registration object is enforced. Several
        /// headcount rows can carry the same value.
        /// </summary>
        private string _registrationId = string.Empty;
        private string _category = string.Empty;
        private string _personnel = string.Empty;
        private string _group = string.Empty;
        /// <summary>
        /// Age is a double, so fractional values are kept as given. Nothing rounds or range-checks
        /// it.
        /// </summary>
        private double _age = DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// Starts at the shared DefaultValue int constant. The setter accepts any int, negatives
        /// included.
        /// </summary>
        private int _headCount = DefaultValue.DefaultValueForInt;
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        private DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        private string _deleteMark = string.Empty;
        
        /// <summary>
        /// Deserialization bypasses this constructor and the initializers, so absent members come
        /// back as null, zero or DateTime.MinValue.
        /// </summary>
        public RegistrationHeadcount()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public string HeadcountId
        {
            get { return _headcountId; }
            set { _headcountId = value; }
        }

        [DataMember]
        public string RegistrationId
        {
            get { return _registrationId; }
            set { _registrationId = value; }
        }

        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }

        [DataMember]
        public string Personnel
        {
            get { return _personnel; }
            set { _personnel = value; }
        }

        [DataMember]
        public string Group
        {
            get { return _group; }
            set { _group = value; }
        }

        [DataMember]
        public double Age
        {
            get { return _age; }
            set { _age = value; }
        }

        [DataMember]
        public int HeadCount
        {
            get { return _headCount; }
            set { _headCount = value; }
        }

        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        [DataMember]
        public DateTime VersionNo
        {
            get { return _versionNo; }
            set { _versionNo = value; }
        }

        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

        [DataMember]
        public string CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }

        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }

        [DataMember]
        public string UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }

        [DataMember]
        public string DeleteMark
        {
            get { return _deleteMark; }
            set { _deleteMark = value; }
        }

    }

}
