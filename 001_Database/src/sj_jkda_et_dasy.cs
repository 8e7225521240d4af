/*
 * Holds one child's base record as a flat data contract. It covers identity, birth measurements,
 * both parents' details, birth and newborn observations, registry, home and work locations,
 * contact numbers, status, audit members and sync flags. Each public property is a get/set
 * pass-through over a private field tagged DataMember, so DataContractSerializer moves each value
 * unchanged and nothing is validated or derived. It uses the same names and types as
 * ChildHomeVisit for ChildId, ResidentId, Sex, Status, UnitId, StreetId and most audit and sync
 * members.
 */
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name comes from the class name, so sj_jkda_et_dasy appears verbatim in
    /// serialized output. Members are written alphabetically because no DataMember sets an Order.
    /// </summary>
    [DataContract]
    public class sj_jkda_et_dasy
    {
        /// <summary>
        /// The class puts no uniqueness or non-empty rule on ChildId, so empty or duplicate ids are
        /// stored as given. After deserialization a missing string member is null, not
        /// string.Empty, because initializers do not run.
        /// </summary>
        private string _childId = string.Empty;
        [DataMember]
        public string ChildId
        {
            get { return _childId; }
            set { _childId = value; }
        }
        private string _residentId = string.Empty;
        [DataMember]
        public string ResidentId
        {
            get { return _residentId; }
            set { _residentId = value; }
        }
        private string _name = string.Empty;
        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
        }
        private string _sex = string.Empty;
        [DataMember]
        public string Sex
        {
            get { return _sex; }
            set { _sex = value; }
        }
        /// <summary>
        /// BirthDate cannot be null, so "not known" is marked with
        /// DefaultValue.DefaultValueForNullDate. A deserialized payload that omits the date leaves
        /// default(DateTime) instead.
        /// </summary>
        private System.DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime BirthDate
        {
            get { return _birthDate; }
            set { _birthDate = value; }
        }
        /// <summary>
        /// BirthWeight and BirthLength are decimals with no unit or range check. Decimal keeps
        /// entered digits exactly, so 3.20 stays 3.20, and zero or negative values are accepted as
        /// well.
        /// </summary>
        private decimal _birthWeight = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal BirthWeight
        {
            get { return _birthWeight; }
            set { _birthWeight = value; }
        }
        private decimal _birthLength = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal BirthLength
        {
            get { return _birthLength; }
            set { _birthLength = value; }
        }
        /// <summary>
        /// IdNumber is kept as a string, which preserves leading zeros and non-digit characters
        /// that a numeric type would drop.
        /// </summary>
        private string _idNumber = string.Empty;
        [DataMember]
        public string IdNumber
        {
            get { return _idNumber; }
            set { _idNumber = value; }
        }
        private string _fatherName = string.Empty;
        [DataMember]
        public string FatherName
        {
            get { return _fatherName; }
            set { _fatherName = value; }
        }
        private string _fatherOccupation = string.Empty;
        [DataMember]
        public string FatherOccupation
        {
            get { return _fatherOccupation; }
            set { _fatherOccupation = value; }
        }
        /// <summary>
        /// FatherBirthDate and MotherBirthDate use the same null-date constant as BirthDate, so
        /// both parents' unknown dates compare against one value.
        /// </summary>
        private System.DateTime _fatherBirthDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime FatherBirthDate
        {
            get { return _fatherBirthDate; }
            set { _fatherBirthDate = value; }
        }
        /// <summary>
        /// Phone members are plain strings with no format check. FatherPhone, MotherPhone,
        /// ContactPhone and EmergencyPhone are stored independently of one another.
        /// </summary>
        private string _fatherPhone = string.Empty;
        [DataMember]
        public string FatherPhone
        {
            get { return _fatherPhone; }
            set { _fatherPhone = value; }
        }
        private string _motherName = string.Empty;
        [DataMember]
        public string MotherName
        {
            get { return _motherName; }
            set { _motherName = value; }
        }
        private string _motherOccupation = string.Empty;
        [DataMember]
        public string MotherOccupation
        {
            get { return _motherOccupation; }
            set { _motherOccupation = value; }
        }
        private System.DateTime _motherBirthDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime MotherBirthDate
        {
            get { return _motherBirthDate; }
            set { _motherBirthDate = value; }
        }
        private string _motherPhone = string.Empty;
        [DataMember]
        public string MotherPhone
        {
            get { return _motherPhone; }
            set { _motherPhone = value; }
        }
        private string _postalCode = string.Empty;
        [DataMember]
        public string PostalCode
        {
            get { return _postalCode; }
            set { _postalCode = value; }
        }
        private string _harmfulExposure = string.Empty;
        [DataMember]
        public string HarmfulExposure
        {
            get { return _harmfulExposure; }
            set { _harmfulExposure = value; }
        }
        /// <summary>
        /// DeliveryInstitution, BirthSituation and NewbornCareStatus are free text, with no set of
        /// allowed values enforced.
        /// </summary>
        private string _deliveryInstitution = string.Empty;
        [DataMember]
        public string DeliveryInstitution
        {
            get { return _deliveryInstitution; }
            set { _deliveryInstitution = value; }
        }
        private string _birthSituation = string.Empty;
        [DataMember]
        public string BirthSituation
        {
            get { return _birthSituation; }
            set { _birthSituation = value; }
        }
        private string _newbornCareStatus = string.Empty;
        [DataMember]
        public string NewbornCareStatus
        {
            get { return _newbornCareStatus; }
            set { _newbornCareStatus = value; }
        }
        private string _assessment = string.Empty;
        [DataMember]
        public string Assessment
        {
            get { return _assessment; }
            set { _assessment = value; }
        }
        private string _clinicalNote = string.Empty;
        [DataMember]
        public string ClinicalNote
        {
            get { return _clinicalNote; }
            set { _clinicalNote = value; }
        }
        private string _allergyHistory = string.Empty;
        [DataMember]
        public string AllergyHistory
        {
            get { return _allergyHistory; }
            set { _allergyHistory = value; }
        }
        /// <summary>
        /// A bool cannot express "unknown", so an unanswered question and a "no" both read as
        /// false, both after construction and when the member is missing from a payload.
        /// </summary>
        private bool _isAsphyxiated = false;
        [DataMember]
        public bool IsAsphyxiated
        {
            get { return _isAsphyxiated; }
            set { _isAsphyxiated = value; }
        }
        private bool _isPremature = false;
        [DataMember]
        public bool IsPremature
        {
            get { return _isPremature; }
            set { _isPremature = value; }
        }
        private string _contactPhone = string.Empty;
        [DataMember]
        public string ContactPhone
        {
            get { return _contactPhone; }
            set { _contactPhone = value; }
        }
        /// <summary>
        /// ExaminationDate defaults to the null-date constant, so a record never examined looks the
        /// same as one whose date was cleared back to that constant.
        /// </summary>
        private System.DateTime _examinationDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime ExaminationDate
        {
            get { return _examinationDate; }
            set { _examinationDate = value; }
        }
        private string _examinationUnit = string.Empty;
        [DataMember]
        public string ExaminationUnit
        {
            get { return _examinationUnit; }
            set { _examinationUnit = value; }
        }
        /// <summary>
        /// Each location is held as an id plus a separate name string. Nothing ties
        /// RegistryCityName to RegistryCityId, or the home and work pairs to each other, so
        /// changing one without the other leaves them out of step.
        /// </summary>
        private string _registryDistrictId = string.Empty;
        [DataMember]
        public string RegistryDistrictId
        {
            get { return _registryDistrictId; }
            set { _registryDistrictId = value; }
        }
        private string _registryCityId = string.Empty;
        [DataMember]
        public string RegistryCityId
        {
            get { return _registryCityId; }
            set { _registryCityId = value; }
        }
        private string _registryCityName = string.Empty;
        [DataMember]
        public string RegistryCityName
        {
            get { return _registryCityName; }
            set { _registryCityName = value; }
        }
        private string _homeDistrictId = string.Empty;
        [DataMember]
        public string HomeDistrictId
        {
            get { return _homeDistrictId; }
            set { _homeDistrictId = value; }
        }
        private string _homeCityId = string.Empty;
        [DataMember]
        public string HomeCityId
        {
            get { return _homeCityId; }
            set { _homeCityId = value; }
        }
        private string _homeCityName = string.Empty;
        [DataMember]
        public string HomeCityName
        {
            get { return _homeCityName; }
            set { _homeCityName = value; }
        }
        private string _homeAddressDetail = string.Empty;
        [DataMember]
        public string HomeAddressDetail
        {
            get { return _homeAddressDetail; }
            set { _homeAddressDetail = value; }
        }
        private string _workCityId = string.Empty;
        [DataMember]
        public string WorkCityId
        {
            get { return _workCityId; }
            set { _workCityId = value; }
        }
        private string _workCityName = string.Empty;
        [DataMember]
        public string WorkCityName
        {
            get { return _workCityName; }
            set { _workCityName = value; }
        }
        private string _workUnitId = string.Empty;
        [DataMember]
        public string WorkUnitId
        {
            get { return _workUnitId; }
            set { _workUnitId = value; }
        }
        private string _workUnitName = string.Empty;
        [DataMember]
        public string WorkUnitName
        {
            get { return _workUnitName; }
            set { _workUnitName = value; }
        }
        private string _emergencyPhone = string.Empty;
        [DataMember]
        public string EmergencyPhone
        {
            get { return _emergencyPhone; }
            set { _emergencyPhone = value; }
        }
        /// <summary>
        /// Status accepts any byte from 0 to 255, and its meaning is not defined in this class.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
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
        private System.DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime VersionDate
        {
            get { return _versionDate; }
            set { _versionDate = value; }
        }
        private System.DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        /// <summary>
        /// Unlike ChildHomeVisit, this type has both CreatedByUserId and CreatedByUserName. They
        /// are separate setters and are not checked against each other.
        /// </summary>
        private string _createdByUserId = string.Empty;
        [DataMember]
        public string CreatedByUserId
        {
            get { return _createdByUserId; }
            set { _createdByUserId = value; }
        }
        private string _createdByUserName = string.Empty;
        [DataMember]
        public string CreatedByUserName
        {
            get { return _createdByUserName; }
            set { _createdByUserName = value; }
        }
        private System.DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        private string _updatedByUserName = string.Empty;
        [DataMember]
        public string UpdatedByUserName
        {
            get { return _updatedByUserName; }
            set { _updatedByUserName = value; }
        }
        /// <summary>
        /// The deletion members only carry data, so filling them does not remove the record.
        /// </summary>
        private System.DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }
        private string _deletedByUserId = string.Empty;
        [DataMember]
        public string DeletedByUserId
        {
            get { return _deletedByUserId; }
            set { _deletedByUserId = value; }
        }
        private string _deletedByUserName = string.Empty;
        [DataMember]
        public string DeletedByUserName
        {
            get { return _deletedByUserName; }
            set { _deletedByUserName = value; }
        }
        private string _streetId = string.Empty;
        [DataMember]
        public string StreetId
        {
            get { return _streetId; }
            set { _streetId = value; }
        }
        /// <summary>
        /// IsUploaded starts false and nothing here ever changes it. Whatever handles uploads is
        /// the only place it becomes true.
        /// </summary>
        private bool  _isUploaded=false;
        [DataMember]
        public bool IsUploaded
        {
            get { return _isUploaded; }
            set { _isUploaded = value; }
        }
        /// <summary>
        /// last_modified is serialized under its snake_case name and is independent of UpdatedDate.
        /// </summary>
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        private bool  _isCommitteeSynced = false;
        [DataMember]
        public bool IsCommitteeSynced
        {
            get { return _isCommitteeSynced; }
            set { _isCommitteeSynced = value; }
        }

        /// <summary>
        /// ReferralId is stored as a plain string, and nothing in this class looks up the referral
        /// it names.
        /// </summary>
        private string _referralId = string.Empty;
        [DataMember]
        public string ReferralId
        {
            get { return _referralId; }
            set { _referralId = value; }
        }

        /// <summary>
        /// This is the only field in the class without an initializer. As a bool it still starts
        /// false, so a new object behaves the same as with the explicit "= false" on the other
        /// flags.
        /// </summary>
        private bool _isNewbornCommitteeSynced;
        [DataMember]
        public bool IsNewbornCommitteeSynced
        {
            get { return _isNewbornCommitteeSynced; }
            set { _isNewbornCommitteeSynced = value; }
        }

        /// <summary>
        /// MotherIdNumber and FatherIdNumber sit apart from the name and phone members above. The
        /// class does not keep a parent's id and name together or check one against the other.
        /// </summary>
        private string _motherIdNumber = string.Empty;
        [DataMember]
        public string MotherIdNumber
        {
            get { return _motherIdNumber; }
            set { _motherIdNumber = value; }
        }

        private string _fatherIdNumber = string.Empty;
        [DataMember]
        public string FatherIdNumber
        {
            get { return _fatherIdNumber; }
            set { _fatherIdNumber = value; }
        }

        /// <summary>
        /// Assessment5 and Assessment10 are free text alongside Assessment. The class neither
        /// relates the three nor requires any of them to be filled.
        /// </summary>
        private string _assessment5 = string.Empty;
        [DataMember]
        public string Assessment5
        {
            get { return _assessment5; }
            set { _assessment5 = value; }
        }

        private string _assessment10 = string.Empty;
        [DataMember]
        public string Assessment10
        {
            get { return _assessment10; }
            set { _assessment10 = value; }
        }
    }
}
