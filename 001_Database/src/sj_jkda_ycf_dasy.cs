/*
 * Holds one person-level archive entry as a DataContractSerializer property bag. It covers
 * identity and contact details, a guardian's details, residency and registration flags, household,
 * residence and workplace locations as id/name pairs, and status, audit, device, sync and upload
 * fields. ArchiveId and GroupId share their names with the keys on FollowUpRecord8 and
 * ScreeningRecord3, but unlike those classes it has no RecordId. No member computes, validates or
 * derives anything: each property reads and writes a private field that starts at string.Empty,
 * false or a shared eroStandComm.DefaultValue constant.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Without a Name argument, the contract name is the class name sj_jkda_ycf_dasy. Renaming the
    /// class therefore changes the serialized root, unlike the two visit classes whose contract
    /// names are pinned.
    /// </summary>
    [DataContract]
    public class sj_jkda_ycf_dasy
    {
        /// <summary>
        /// With no RecordId here, ArchiveId is the first key of this class. It starts empty, and
        /// nothing stops two instances from sharing a value.
        /// </summary>
        private string _archiveId = string.Empty;
        [DataMember]
        public string ArchiveId
        {
            get { return _archiveId; }
            set { _archiveId = value; }
        }

        private string _groupId = string.Empty;
        [DataMember]
        public string GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }

        /// <summary>
        /// PersonName is free text with no length or format rule. DataContractSerializer skips
        /// initializers, so an omitted name deserializes to null rather than empty.
        /// </summary>
        private string _personName = string.Empty;
        [DataMember]
        public string PersonName
        {
            get { return _personName; }
            set { _personName = value; }
        }

        /// <summary>
        /// Age is neither stored nor computed here, so BirthDate is its only input. Until set, the
        /// field holds the shared date constant.
        /// </summary>
        private DateTime _birthDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime BirthDate
        {
            get { return _birthDate; }
            set { _birthDate = value; }
        }

        /// <summary>
        /// Kept as a string, so leading zeros and non-digit characters survive. No format or
        /// checksum is checked, and as a DataMember it is written whenever the object is
        /// serialized.
        /// </summary>
        private string _idCardNumber = string.Empty;
        [DataMember]
        public string IdCardNumber
        {
            get { return _idCardNumber; }
            set { _idCardNumber = value; }
        }

        private string _occupation = string.Empty;
        [DataMember]
        public string Occupation
        {
            get { return _occupation; }
            set { _occupation = value; }
        }

        /// <summary>
        /// PhoneNumber is stored as a string so that leading zeros, a plus sign or separators
        /// survive unchanged.
        /// </summary>
        private string _phoneNumber = string.Empty;
        [DataMember]
        public string PhoneNumber
        {
            get { return _phoneNumber; }
            set { _phoneNumber = value; }
        }

        /// <summary>
        /// The guardian fields are independent of the person fields. No rule here requires them to
        /// be filled for any BirthDate.
        /// </summary>
        private string _guardianName = string.Empty;
        [DataMember]
        public string GuardianName
        {
            get { return _guardianName; }
            set { _guardianName = value; }
        }

        private string _guardianOccupation = string.Empty;
        [DataMember]
        public string GuardianOccupation
        {
            get { return _guardianOccupation; }
            set { _guardianOccupation = value; }
        }

        /// <summary>
        /// GuardianBirthDate starts at the same shared date constant as BirthDate, so an unset
        /// value on either reads the same.
        /// </summary>
        private DateTime _guardianBirthDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime GuardianBirthDate
        {
            get { return _guardianBirthDate; }
            set { _guardianBirthDate = value; }
        }

        private string _guardianPhone = string.Empty;
        [DataMember]
        public string GuardianPhone
        {
            get { return _guardianPhone; }
            set { _guardianPhone = value; }
        }

        private string _nationality = string.Empty;
        [DataMember]
        public string Nationality
        {
            get { return _nationality; }
            set { _nationality = value; }
        }

        /// <summary>
        /// IsResident and IsRegistered are separate flags, and either can be true without the
        /// other.
        /// </summary>
        private bool _isResident = false;
        [DataMember]
        public bool IsResident
        {
            get { return _isResident; }
            set { _isResident = value; }
        }

        private bool _isRegistered = false;
        [DataMember]
        public bool IsRegistered
        {
            get { return _isRegistered; }
            set { _isRegistered = value; }
        }

        /// <summary>
        /// Not tied to IsRegistered: a false flag with a set date, or a true flag with the default
        /// date, is accepted.
        /// </summary>
        private DateTime _registrationDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RegistrationDate
        {
            get { return _registrationDate; }
            set { _registrationDate = value; }
        }

        private string _registrationUnit = string.Empty;
        [DataMember]
        public string RegistrationUnit
        {
            get { return _registrationUnit; }
            set { _registrationUnit = value; }
        }

        /// <summary>
        /// Household, residence and workplace each keep an id and a display name as separate
        /// strings. Household and residence also carry an AdminDistrictId that workplace lacks, and
        /// changing an id does not refresh the matching name.
        /// </summary>
        private string _householdAdminDistrictId = string.Empty;
        [DataMember]
        public string HouseholdAdminDistrictId
        {
            get { return _householdAdminDistrictId; }
            set { _householdAdminDistrictId = value; }
        }

        private string _householdDistrictId = string.Empty;
        [DataMember]
        public string HouseholdDistrictId
        {
            get { return _householdDistrictId; }
            set { _householdDistrictId = value; }
        }

        private string _householdDistrictName = string.Empty;
        [DataMember]
        public string HouseholdDistrictName
        {
            get { return _householdDistrictName; }
            set { _householdDistrictName = value; }
        }

        private string _residenceAdminDistrictId = string.Empty;
        [DataMember]
        public string ResidenceAdminDistrictId
        {
            get { return _residenceAdminDistrictId; }
            set { _residenceAdminDistrictId = value; }
        }

        private string _residenceDistrictId = string.Empty;
        [DataMember]
        public string ResidenceDistrictId
        {
            get { return _residenceDistrictId; }
            set { _residenceDistrictId = value; }
        }

        private string _residenceDistrictName = string.Empty;
        [DataMember]
        public string ResidenceDistrictName
        {
            get { return _residenceDistrictName; }
            set { _residenceDistrictName = value; }
        }

        /// <summary>
        /// Only the residence has a free-text address line; the household location is carried by
        /// its ids and name alone.
        /// </summary>
        private string _residenceAddressDetail = string.Empty;
        [DataMember]
        public string ResidenceAddressDetail
        {
            get { return _residenceAddressDetail; }
            set { _residenceAddressDetail = value; }
        }

        private string _workplaceDistrictId = string.Empty;
        [DataMember]
        public string WorkplaceDistrictId
        {
            get { return _workplaceDistrictId; }
            set { _workplaceDistrictId = value; }
        }

        private string _workplaceDistrictName = string.Empty;
        [DataMember]
        public string WorkplaceDistrictName
        {
            get { return _workplaceDistrictName; }
            set { _workplaceDistrictName = value; }
        }

        /// <summary>
        /// WorkplaceUnitId and WorkplaceUnitName form a second id/name pair inside the workplace
        /// block, with nothing here keeping them consistent.
        /// </summary>
        private string _workplaceUnitId = string.Empty;
        [DataMember]
        public string WorkplaceUnitId
        {
            get { return _workplaceUnitId; }
            set { _workplaceUnitId = value; }
        }

        private string _workplaceUnitName = string.Empty;
        [DataMember]
        public string WorkplaceUnitName
        {
            get { return _workplaceUnitName; }
            set { _workplaceUnitName = value; }
        }

        /// <summary>
        /// Status is a byte from 0 to 255. An unchecked cast such as (byte)300 stores 44.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        private DateTime _versionDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime VersionDate
        {
            get { return _versionDate; }
            set { _versionDate = value; }
        }

        private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

        /// <summary>
        /// Only this class of the three keeps the creator by id as well as by name. UpdatedByName
        /// has no id partner.
        /// </summary>
        private string _createdById = string.Empty;
        [DataMember]
        public string CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }

        private string _createdByName = string.Empty;
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }

        private DateTime _updatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }

        private string _updatedByName = string.Empty;
        [DataMember]
        public string UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }

        /// <summary>
        /// The deletion fields are not linked to Status, and setting DeletedDate changes nothing
        /// else.
        /// </summary>
        private DateTime _deletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }

        private string _deletedById = string.Empty;
        [DataMember]
        public string DeletedById
        {
            get { return _deletedById; }
            set { _deletedById = value; }
        }

        private string _deletedByName = string.Empty;
        [DataMember]
        public string DeletedByName
        {
            get { return _deletedByName; }
            set { _deletedByName = value; }
        }

        /// <summary>
        /// Unlike the two visit classes, there is no CreatedDeviceId, so only one device id is
        /// kept.
        /// </summary>
        private string _deviceId = string.Empty;
        [DataMember]
        public string DeviceId
        {
            get { return _deviceId; }
            set { _deviceId = value; }
        }

        /// <summary>
        /// IsSynced and IsUploaded are separate flags with nothing here relating them, so one can
        /// be true while the other is false.
        /// </summary>
        private bool _isSynced = false;
        [DataMember]
        public bool IsSynced
        {
            get { return _isSynced; }
            set { _isSynced = value; }
        }

        /// <summary>
        /// The lowercase member name is also the serialized name, so a rename breaks reading
        /// payloads written under last_modified.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        /// <summary>
        /// No order is enforced between FilingDate and ExitDate: an ExitDate earlier than
        /// FilingDate is stored as given. An unset ExitDate holds the shared date constant.
        /// </summary>
        private DateTime _filingDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime FilingDate
        {
            get { return _filingDate; }
            set { _filingDate = value; }
        }

        private DateTime _exitDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ExitDate
        {
            get { return _exitDate; }
            set { _exitDate = value; }
        }

        /// <summary>
        /// IsUploaded starts false and is changed only by callers; deserialization of a payload
        /// without it also yields false.
        /// </summary>
        private bool _isUploaded = false;
        [DataMember]
        public bool IsUploaded
        {
            get { return _isUploaded; }
            set { _isUploaded = value; }
        }
    }
} //end of root namespace
