/*
 * Holds one data-contract record that links a user and a registration identifier to a survey
 * record identifier. It also carries a date, season, zone, sub-zone, village and location text, a
 * status byte and audit fields. Each field is exposed through a [DataMember] property with a plain
 * getter and setter and no validation, and serialization goes through those properties. The field
 * initializers' starting values hold only for instances built with the constructor.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContractSerializer orders members without an explicit Order alphabetically by name, not
    /// by declaration. Adding or renaming a property can shift where other members appear in the
    /// serialized form.
    /// </summary>
    [DataContract]
    public class BasicRegistration
    {
        private string _userId = string.Empty;
        private string _registrationId = string.Empty;
        /// <summary>
        /// This is a plain string, and nothing here checks that it matches an existing survey
        /// record. Keeping the two in step is up to the code that fills the object.
        /// </summary>
        private string _surveyRecordId = string.Empty;
        /// <summary>
        /// Starts at the shared null-date constant. DateTime is a value type and cannot be null, so
        /// the only way to detect an unset date is to compare against that constant.
        /// </summary>
        private DateTime _date = DefaultValue.DefaultValueForNullDate;
        private string _season = string.Empty;
        private string _zone = string.Empty;
        private string _subZone = string.Empty;
        private string _village = string.Empty;
        private string _location = string.Empty;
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
        /// Deserialization skips this constructor and every field initializer, so a member absent
        /// from the payload is left at null, zero or DateTime.MinValue.
        /// </summary>
        public BasicRegistration()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public string RegistrationId
        {
            get { return _registrationId; }
            set { _registrationId = value; }
        }

        [DataMember]
        public string SurveyRecordId
        {
            get { return _surveyRecordId; }
            set { _surveyRecordId = value; }
        }

        [DataMember]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }

        [DataMember]
        public string Season
        {
            get { return _season; }
            set { _season = value; }
        }

        [DataMember]
        public string Zone
        {
            get { return _zone; }
            set { _zone = value; }
        }

        [DataMember]
        public string SubZone
        {
            get { return _subZone; }
            set { _subZone = value; }
        }

        [DataMember]
        public string Village
        {
            get { return _village; }
            set { _village = value; }
        }

        [DataMember]
        public string Location
        {
            get { return _location; }
            set { _location = value; }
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
