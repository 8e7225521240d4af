/*
 * Holds one person's basic-information record as a flat, serializable data object. Each public
 * property reads and writes its own private field with no checks, conversions or side effects, so
 * no member depends on another and no call order is needed. The [DataContract] and [DataMember]
 * attributes make the public properties, not the fields, the serialized shape, so each property
 * name is part of the wire format. It groups the person's current details, a parallel set of prior
 * details, a contact person with their own residence, and record bookkeeping (recording unit,
 * record date, status, last_modified).
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only members marked [DataMember] are serialized. With no Name or Order given, each is
    /// written under its exact property name, and DataContractSerializer orders them alphabetically
    /// by default. Renaming a property therefore changes the serialized data.
    /// </summary>
    [DataContract]
    public class BasicInfoRecord3
    {
        private string _userId = string.Empty;
        private string _fileId = string.Empty;
        /// <summary>
        /// _userid backs the lower-case userid property and is a different field from _userId.
        /// Setting one never changes the other.
        /// </summary>
        private string _userid = string.Empty;
        private string _name = string.Empty;
        /// <summary>
        /// A byte, so Age holds 0 to 255, and assigning a wider integer needs an explicit cast. It
        /// starts at DefaultValue.DefaultValueForByte rather than a literal, so a check for an
        /// unset age should compare against that same constant.
        /// </summary>
        private byte _age = DefaultValue.DefaultValueForByte;
        private string _occupation = string.Empty;
        private string _ethnicity = string.Empty;
        private string _idNumber = string.Empty;
        /// <summary>
        /// Residence is stored as a region id, a sub-region id, a region name and a free-text
        /// address. Nothing here checks that the name matches the ids, so whoever sets one of them
        /// must keep the others consistent.
        /// </summary>
        private string _residenceRegionId = string.Empty;
        private string _residenceSubRegionId = string.Empty;
        private string _residenceRegionName = string.Empty;
        private string _residenceAddress = string.Empty;
        private string _employer = string.Empty;
        /// <summary>
        /// The home location uses the same four-part layout as residence and is stored separately
        /// from it. Setting one never fills in the other.
        /// </summary>
        private string _homeRegionId = string.Empty;
        private string _homeSubRegionId = string.Empty;
        private string _homeRegionName = string.Empty;
        private string _homeAddress = string.Empty;
        private string _phoneNumber = string.Empty;
        /// <summary>
        /// The Prior* fields mirror the current name, age, occupation, ethnicity, ID number,
        /// employer and phone one for one. They are independent storage, and nothing in this class
        /// copies the current values into them.
        /// </summary>
        private string _priorName = string.Empty;
        private byte _priorAge = DefaultValue.DefaultValueForByte;
        private string _priorOccupation = string.Empty;
        private string _priorEthnicity = string.Empty;
        private string _priorIdNumber = string.Empty;
        private string _priorEmployer = string.Empty;
        private string _priorPhoneNumber = string.Empty;
        private string _contactName = string.Empty;
        private string _contactGender = string.Empty;
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForNullDate, as do RecordDate and last_modified
        /// below. Code that asks whether a date was entered should compare against that constant
        /// rather than DateTime.MinValue.
        /// </summary>
        private DateTime _contactBirthDate = DefaultValue.DefaultValueForNullDate;
        private byte _childCount = DefaultValue.DefaultValueForByte;
        private string _birthCertificateNo = string.Empty;
        private string _contactIdNumber = string.Empty;
        /// <summary>
        /// The contact person's residence uses the same id, sub-id, name and address layout as the
        /// main residence, in separate fields.
        /// </summary>
        private string _contactResidenceRegionId = string.Empty;
        private string _contactResidenceSubRegionId = string.Empty;
        private string _contactResidenceRegionName = string.Empty;
        private string _contactResidenceAddress = string.Empty;
        private string _recordingUnit = string.Empty;
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Adds nothing beyond the field initializers. DataContractSerializer does not run
        /// constructors or field initializers when it deserializes, so a member missing from
        /// incoming data stays at its CLR default: a null string, 0, or DateTime.MinValue. It does
        /// not get string.Empty or the DefaultValue constants.
        /// </summary>
        public BasicInfoRecord3()
        {
        }
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            // Setters store whatever they receive, including null. The empty-string starting value
            // therefore holds only until the first assignment.
            set { _userId = value; }
        }
        [DataMember]
        public string FileId
        {
            get { return _fileId; }
            set { _fileId = value; }
        }
        /// <summary>
        /// Serialized as the element "userid", which is distinct from "UserId" because XML names
        /// are case-sensitive. Both appear in the data.
        /// </summary>
        [DataMember]
        public string userid
        {
            get { return _userid; }
            set { _userid = value; }
        }
        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
        }
        [DataMember]
        public byte Age
        {
            get { return _age; }
            set { _age = value; }
        }
        [DataMember]
        public string Occupation
        {
            get { return _occupation; }
            set { _occupation = value; }
        }
        [DataMember]
        public string Ethnicity
        {
            get { return _ethnicity; }
            set { _ethnicity = value; }
        }
        [DataMember]
        public string IdNumber
        {
            get { return _idNumber; }
            set { _idNumber = value; }
        }
        [DataMember]
        public string ResidenceRegionId
        {
            get { return _residenceRegionId; }
            set { _residenceRegionId = value; }
        }
        [DataMember]
        public string ResidenceSubRegionId
        {
            get { return _residenceSubRegionId; }
            set { _residenceSubRegionId = value; }
        }
        [DataMember]
        public string ResidenceRegionName
        {
            get { return _residenceRegionName; }
            set { _residenceRegionName = value; }
        }
        [DataMember]
        public string ResidenceAddress
        {
            get { return _residenceAddress; }
            set { _residenceAddress = value; }
        }
        [DataMember]
        public string Employer
        {
            get { return _employer; }
            set { _employer = value; }
        }
        [DataMember]
        public string HomeRegionId
        {
            get { return _homeRegionId; }
            set { _homeRegionId = value; }
        }
        [DataMember]
        public string HomeSubRegionId
        {
            get { return _homeSubRegionId; }
            set { _homeSubRegionId = value; }
        }
        [DataMember]
        public string HomeRegionName
        {
            get { return _homeRegionName; }
            set { _homeRegionName = value; }
        }
        [DataMember]
        public string HomeAddress
        {
            get { return _homeAddress; }
            set { _homeAddress = value; }
        }
        [DataMember]
        public string PhoneNumber
        {
            get { return _phoneNumber; }
            set { _phoneNumber = value; }
        }
        [DataMember]
        public string PriorName
        {
            get { return _priorName; }
            set { _priorName = value; }
        }
        [DataMember]
        public byte PriorAge
        {
            get { return _priorAge; }
            set { _priorAge = value; }
        }
        [DataMember]
        public string PriorOccupation
        {
            get { return _priorOccupation; }
            set { _priorOccupation = value; }
        }
        [DataMember]
        public string PriorEthnicity
        {
            get { return _priorEthnicity; }
            set { _priorEthnicity = value; }
        }
        [DataMember]
        public string PriorIdNumber
        {
            get { return _priorIdNumber; }
            set { _priorIdNumber = value; }
        }
        [DataMember]
        public string PriorEmployer
        {
            get { return _priorEmployer; }
            set { _priorEmployer = value; }
        }
        [DataMember]
        public string PriorPhoneNumber
        {
            get { return _priorPhoneNumber; }
            set { _priorPhoneNumber = value; }
        }
        [DataMember]
        public string ContactName
        {
            get { return _contactName; }
            set { _contactName = value; }
        }
        [DataMember]
        public string ContactGender
        {
            get { return _contactGender; }
            set { _contactGender = value; }
        }
        [DataMember]
        public DateTime ContactBirthDate
        {
            get { return _contactBirthDate; }
            set { _contactBirthDate = value; }
        }
        [DataMember]
        public byte ChildCount
        {
            get { return _childCount; }
            set { _childCount = value; }
        }
        [DataMember]
        public string BirthCertificateNo
        {
            get { return _birthCertificateNo; }
            set { _birthCertificateNo = value; }
        }
        [DataMember]
        public string ContactIdNumber
        {
            get { return _contactIdNumber; }
            set { _contactIdNumber = value; }
        }
        [DataMember]
        public string ContactResidenceRegionId
        {
            get { return _contactResidenceRegionId; }
            set { _contactResidenceRegionId = value; }
        }
        [DataMember]
        public string ContactResidenceSubRegionId
        {
            get { return _contactResidenceSubRegionId; }
            set { _contactResidenceSubRegionId = value; }
        }
        [DataMember]
        public string ContactResidenceRegionName
        {
            get { return _contactResidenceRegionName; }
            set { _contactResidenceRegionName = value; }
        }
        [DataMember]
        public string ContactResidenceAddress
        {
            get { return _contactResidenceAddress; }
            set { _contactResidenceAddress = value; }
        }
        [DataMember]
        public string RecordingUnit
        {
            get { return _recordingUnit; }
            set { _recordingUnit = value; }
        }
        /// <summary>
        /// RecordDate and RecordingUnit are plain values. This class does not fill either of them
        /// in automatically.
        /// </summary>
        [DataMember]
        public DateTime RecordDate
        {
            get { return _recordDate; }
            set { _recordDate = value; }
        }
        /// <summary>
        /// A raw byte. This class gives its values no meaning and no allowed set, so any value from
        /// 0 to 255 is accepted.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// No setter in this class touches last_modified. Callers must update it themselves after
        /// changing other members.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
