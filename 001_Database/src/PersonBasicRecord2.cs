/*
 * Holds one person's base record as a flat data contract of identity, classification, address,
 * test-result, registration-lifecycle and audit values. Every public property is a serialized
 * member that reads or writes one private field with no validation or conversion. The type
 * therefore carries data but enforces none of the relationships its fields imply, such as a flag
 * and its date or an address id and its name. Starting values come from field initializers: empty
 * strings, false, and the sentinels in DefaultValue. Members are independent, so callers may fill
 * them in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name comes from the class name and the namespace from the CLR namespace
    /// Database, because neither is set here. Renaming or moving the class changes the contract
    /// that peers must match.
    /// </summary>
    [DataContract()]
    public class PersonBasicRecord2
    {
        /// <summary>
        /// Identifier fields are plain strings. No format, length or uniqueness is checked here,
        /// and an empty string is the unset state for a record created with new.
        /// </summary>
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _groupId = string.Empty;
        private string _infoId = string.Empty;
        /// <summary>
        /// Booleans start false, which is also what DataContractSerializer leaves when the element
        /// is absent from a payload. For these fields, a missing value and a never-set value look
        /// the same.
        /// </summary>
        private bool _isActive = false;
        private string _reportNumber = string.Empty;
        private string _recordNumber = string.Empty;
        private string _cardNumber = string.Empty;
        private string _name = string.Empty;
        private string _phoneNumber = string.Empty;
        /// <summary>
        /// Nationality is held twice: as this byte code and as the Nationality string. The class
        /// does not keep the two in step, and the byte type limits the code to 0–255.
        /// </summary>
        private byte _nationalityCode = DefaultValue.DefaultValueForByte;
        private byte _category = DefaultValue.DefaultValueForByte;
        private string _idCardType = string.Empty;
        private string _idCardNumber = string.Empty;
        /// <summary>
        /// Dates start at the DefaultValue null-date sentinel instead of being nullable. In a
        /// record built with new, compare with that sentinel to find unset dates.
        /// </summary>
        private DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Age is stored, not computed from BirthDate, so the two values can disagree. Nothing here
        /// recalculates Age when BirthDate changes.
        /// </summary>
        private byte _age = DefaultValue.DefaultValueForByte;
        private string _currentClassification = string.Empty;
        private string _registrationClassification = string.Empty;
        private byte _registrationSubclass = DefaultValue.DefaultValueForByte;
        private string _referralCategory = string.Empty;
        private string _transferCategory = string.Empty;
        private string _householdCategory = string.Empty;
        /// <summary>
        /// Both bounds of the registration year-month range are free text. No format or ordering is
        /// checked, so an end earlier than the start is stored as given.
        /// </summary>
        private string _registrationYearMonthStart = string.Empty;
        private string _registrationYearMonthEnd = string.Empty;
        private string _ethnicGroup = string.Empty;
        private string _educationLevel = string.Empty;
        private string _maritalStatus = string.Empty;
        /// <summary>
        /// Income uses the DefaultValue double sentinel as its unset value. Being a binary double,
        /// decimal fractions such as 0.1 are not held exactly, and repeated arithmetic can drift.
        /// </summary>
        private double _income = DefaultValue.DefaultValueForDouble;
        private string _nationality = string.Empty;
        private string _profession = string.Empty;
        private string _job = string.Empty;
        private string _employer = string.Empty;
        private DateTime _enrollmentDate = DefaultValue.DefaultValueForNullDate;
        private DateTime _discoveryDate = DefaultValue.DefaultValueForNullDate;
        private string _acquisitionMethod = string.Empty;
        private DateTime _confirmationDate = DefaultValue.DefaultValueForNullDate;
        private string _confirmationResult = string.Empty;
        /// <summary>
        /// The confirmation code is an int kept apart from the ConfirmationResult text. Setting
        /// either one leaves the other unchanged.
        /// </summary>
        private int _confirmationResultCode = DefaultValue.DefaultValueForInt;
        private string _confirmationReasonId = string.Empty;
        private string _confirmationReason = string.Empty;
        private string _confirmingDoctor = string.Empty;
        private string _confirmingDoctorId = string.Empty;
        /// <summary>
        /// Each address is kept as a district id, path, name and detail text; the work address has
        /// workplace id and name instead of a detail. The parts are assigned one by one, and
        /// nothing checks that the path and name belong to the id.
        /// </summary>
        private string _registeredAddressDistrictId = string.Empty;
        private string _registeredAddressDistrictPath = string.Empty;
        private string _registeredAddressDistrictName = string.Empty;
        private string _registeredAddressDetail = string.Empty;
        private string _homeAddressDistrictId = string.Empty;
        private string _homeAddressDistrictPath = string.Empty;
        private string _homeAddressDistrictName = string.Empty;
        private string _homeAddressDetail = string.Empty;
        private string _workAddressDistrictId = string.Empty;
        private string _workAddressDistrictPath = string.Empty;
        private string _workAddressDistrictName = string.Empty;
        private string _workplaceId = string.Empty;
        private string _workplaceName = string.Empty;
        private string _currentAddressDistrictId = string.Empty;
        private string _currentAddressDistrictPath = string.Empty;
        private string _currentAddressDistrictName = string.Empty;
        private string _currentAddressDetail = string.Empty;
        /// <summary>
        /// The reason for the current address is a separate id and text pair. Like other id/text
        /// pairs in this record, the two are not tied together.
        /// </summary>
        private string _currentAddressReasonId = string.Empty;
        private string _currentAddressReason = string.Empty;
        /// <summary>
        /// IsTemporary and TemporaryType are independent, so a temporary type can be stored while
        /// the flag is false, and the reverse.
        /// </summary>
        private bool _isTemporary = false;
        private string _temporaryType = string.Empty;
        private bool _isHighRiskBehavior = false;
        private bool _isReported = false;
        private string _reportResult = string.Empty;
        /// <summary>
        /// The report code and the ReportResult text are separate values with no link maintained
        /// between them.
        /// </summary>
        private int _reportResultCode = DefaultValue.DefaultValueForInt;
        private string _reportSite = string.Empty;
        private DateTime _reportDate = DefaultValue.DefaultValueForNullDate;
        private string _reportUnitId = string.Empty;
        private string _reportUnitName = string.Empty;
        /// <summary>
        /// Each screening result is text paired with a validity flag. HIV and syphilis have their
        /// own flag, while the five hepatitis B markers share HepatitisIsValid. The text is kept
        /// regardless of the flag.
        /// </summary>
        private string _hivResult = string.Empty;
        private bool _hivIsValid = false;
        private string _syphilisResult = string.Empty;
        private bool _syphilisIsValid = false;
        private string _hepatitisBSurfaceAntigen = string.Empty;
        private string _hepatitisBSurfaceAntibody = string.Empty;
        private string _hepatitisBEAntigen = string.Empty;
        private string _hepatitisBEAntibody = string.Empty;
        private string _hepatitisBCoreAntibody = string.Empty;
        private bool _hepatitisIsValid = false;
        private bool _isOccupationalExposed = false;
        private bool _isGroupCase = false;
        private bool _isRegistered = false;
        /// <summary>
        /// Registration history is three flag/date pairs: registered, deregistered and
        /// re-registered. No order between the dates and no combination of the flags is enforced,
        /// so any mix is stored as given.
        /// </summary>
        private DateTime _registrationDateTime = DefaultValue.DefaultValueForNullDate;
        private bool _isDeregistered = false;
        private DateTime _deregistrationDate = DefaultValue.DefaultValueForNullDate;
        private bool _isReRegistered = false;
        private DateTime _reRegistrationDate = DefaultValue.DefaultValueForNullDate;
        private string _rationale = string.Empty;
        /// <summary>
        /// The death and case-closed flags each pair with a date. Setting a flag does not stamp its
        /// date, and neither pair affects IsActive or the registration fields.
        /// </summary>
        private bool _isDeceased = false;
        private DateTime _deathDate = DefaultValue.DefaultValueForNullDate;
        private bool _isCaseClosed = false;
        private DateTime _caseClosedDate = DefaultValue.DefaultValueForNullDate;
        private string _remarks = string.Empty;
        /// <summary>
        /// Status is a single byte with a DefaultValue sentinel start, so only values 0–255 fit.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// The audit timestamp is a plain field. No property setter in this class touches it, so it
        /// changes only when assigned directly.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The empty body adds nothing beyond the field initializers, which run when code calls
        /// new. DataContractSerializer skips both during deserialization, so a string member absent
        /// from the payload comes back null rather than empty.
        /// </summary>
        public PersonBasicRecord2()
        {
        }

        /// <summary>
        /// Without Name, Order or IsRequired, the element name equals the property name, members
        /// are written alphabetically, absent elements are accepted, and every member is emitted
        /// even when unchanged.
        /// </summary>
        [DataMember()]
        public System.String UserId
        {
            get
            {
                return _userId;
            }
            set
            {
                _userId = value;
            }
        }

        [DataMember()]
        public System.String RecordId
        {
            get
            {
                return _recordId;
            }
            set
            {
                _recordId = value;
            }
        }

        [DataMember()]
        public System.String GroupId
        {
            get
            {
                return _groupId;
            }
            set
            {
                _groupId = value;
            }
        }

        [DataMember()]
        public System.String InfoId
        {
            get
            {
                return _infoId;
            }
            set
            {
                _infoId = value;
            }
        }

        /// <summary>
        /// IsActive is an ordinary stored flag. It is not derived from IsDeceased, IsCaseClosed or
        /// the registration flags, and setting it changes none of them.
        /// </summary>
        [DataMember()]
        public System.Boolean IsActive
        {
            get
            {
                return _isActive;
            }
            set
            {
                _isActive = value;
            }
        }

        [DataMember()]
        public System.String ReportNumber
        {
            get
            {
                return _reportNumber;
            }
            set
            {
                _reportNumber = value;
            }
        }

        [DataMember()]
        public System.String RecordNumber
        {
            get
            {
                return _recordNumber;
            }
            set
            {
                _recordNumber = value;
            }
        }

        [DataMember()]
        public System.String CardNumber
        {
            get
            {
                return _cardNumber;
            }
            set
            {
                _cardNumber = value;
            }
        }

        /// <summary>
        /// The name is stored exactly as passed, with no trimming, casing or length limit, and null
        /// replaces the empty starting value.
        /// </summary>
        [DataMember()]
        public System.String Name
        {
            get
            {
                return _name;
            }
            set
            {
                _name = value;
            }
        }

        [DataMember()]
        public System.String PhoneNumber
        {
            get
            {
                return _phoneNumber;
            }
            set
            {
                _phoneNumber = value;
            }
        }

        [DataMember()]
        public System.Byte NationalityCode
        {
            get
            {
                return _nationalityCode;
            }
            // Callers holding an int must cast to byte. In an unchecked context (byte)256 becomes
            // 0, and in a checked context the cast throws OverflowException.
            set
            {
                _nationalityCode = value;
            }
        }

        [DataMember()]
        public System.Byte Category
        {
            get
            {
                return _category;
            }
            set
            {
                _category = value;
            }
        }

        [DataMember()]
        public System.String IdCardType
        {
            get
            {
                return _idCardType;
            }
            set
            {
                _idCardType = value;
            }
        }

        [DataMember()]
        public System.String IdCardNumber
        {
            get
            {
                return _idCardNumber;
            }
            set
            {
                _idCardNumber = value;
            }
        }

        /// <summary>
        /// BirthDate keeps the DateTime exactly as assigned. Its Kind is neither checked nor
        /// converted, and Age is not recomputed from it.
        /// </summary>
        [DataMember()]
        public System.DateTime BirthDate 
        {
            get
            {
                return _birthDate;
            }
            set
            {
                _birthDate = value;
            }
        }

        [DataMember()]
        public System.Byte Age
        {
            get
            {
                return _age;
            }
            // Any byte is accepted, so the range is 0–255. An int age computed elsewhere must be
            // cast, and in an unchecked context 300 would wrap to 44.
            set
            {
                _age = value;
            }
        }

        [DataMember()]
        public System.String CurrentClassification
        {
            get
            {
                return _currentClassification;
            }
            set
            {
                _currentClassification = value;
            }
        }

        [DataMember()]
        public System.String RegistrationClassification
        {
            get
            {
                return _registrationClassification;
            }
            set
            {
                _registrationClassification = value;
            }
        }

        [DataMember()]
        public System.Byte RegistrationSubclass
        {
            get
            {
                return _registrationSubclass;
            }
            set
            {
                _registrationSubclass = value;
            }
        }

        [DataMember()]
        public System.String ReferralCategory
        {
            get
            {
                return _referralCategory;
            }
            set
            {
                _referralCategory = value;
            }
        }

        [DataMember()]
        public System.String TransferCategory
        {
            get
            {
                return _transferCategory;
            }
            set
            {
                _transferCategory = value;
            }
        }

        [DataMember()]
        public System.String HouseholdCategory
        {
            get
            {
                return _householdCategory;
            }
            set
            {
                _householdCategory = value;
            }
        }

        /// <summary>
        /// The setter takes any string. Comparing two such values as text orders them correctly
        /// only if both use the same fixed-width format.
        /// </summary>
        [DataMember()]
        public System.String RegistrationYearMonthStart
        {
            get
            {
                return _registrationYearMonthStart;
            }
            set
            {
                _registrationYearMonthStart = value;
            }
        }

        [DataMember()]
        public System.String RegistrationYearMonthEnd
        {
            get
            {
                return _registrationYearMonthEnd;
            }
            set
            {
                _registrationYearMonthEnd = value;
            }
        }

        [DataMember()]
        public System.String EthnicGroup
        {
            get
            {
                return _ethnicGroup;
            }
            set
            {
                _ethnicGroup = value;
            }
        }

        [DataMember()]
        public System.String EducationLevel
        {
            get
            {
                return _educationLevel;
            }
            set
            {
                _educationLevel = value;
            }
        }

        [DataMember()]
        public System.String MaritalStatus
        {
            get
            {
                return _maritalStatus;
            }
            set
            {
                _maritalStatus = value;
            }
        }

        /// <summary>
        /// The getter returns the stored double unchanged. A record never assigned an income
        /// returns the DefaultValue double sentinel rather than zero, unless it was deserialized
        /// without this member.
        /// </summary>
        [DataMember()]
        public System.Double Income
        {
            get
            {
                return _income;
            }
            set
            {
                _income = value;
            }
        }

        [DataMember()]
        public System.String Nationality
        {
            get
            {
                return _nationality;
            }
            set
            {
                _nationality = value;
            }
        }

        [DataMember()]
        public System.String Profession
        {
            get
            {
                return _profession;
            }
            set
            {
                _profession = value;
            }
        }

        [DataMember()]
        public System.String Job
        {
            get
            {
                return _job;
            }
            set
            {
                _job = value;
            }
        }

        [DataMember()]
        public System.String Employer
        {
            get
            {
                return _employer;
            }
            set
            {
                _employer = value;
            }
        }

        [DataMember()]
        public System.DateTime EnrollmentDate 
        {
            get
            {
                return _enrollmentDate;
            }
            set
            {
                _enrollmentDate = value;
            }
        }

        [DataMember()]
        public System.DateTime DiscoveryDate 
        {
            get
            {
                return _discoveryDate;
            }
            set
            {
                _discoveryDate = value;
            }
        }

        [DataMember()]
        public System.String AcquisitionMethod
        {
            get
            {
                return _acquisitionMethod;
            }
            set
            {
                _acquisitionMethod = value;
            }
        }

        [DataMember()]
        public System.DateTime ConfirmationDate 
        {
            get
            {
                return _confirmationDate;
            }
            set
            {
                _confirmationDate = value;
            }
        }

        [DataMember()]
        public System.String ConfirmationResult
        {
            get
            {
                return _confirmationResult;
            }
            set
            {
                _confirmationResult = value;
            }
        }

        [DataMember()]
        public System.Int32 ConfirmationResultCode
        {
            get
            {
                return _confirmationResultCode;
            }
            // Assigning the code leaves ConfirmationResult, ConfirmationReasonId and
            // ConfirmationReason as they were.
            set
            {
                _confirmationResultCode = value;
            }
        }

        [DataMember()]
        public System.String ConfirmationReasonId
        {
            get
            {
                return _confirmationReasonId;
            }
            set
            {
                _confirmationReasonId = value;
            }
        }

        [DataMember()]
        public System.String ConfirmationReason
        {
            get
            {
                return _confirmationReason;
            }
            set
            {
                _confirmationReason = value;
            }
        }

        [DataMember()]
        public System.String ConfirmingDoctor
        {
            get
            {
                return _confirmingDoctor;
            }
            set
            {
                _confirmingDoctor = value;
            }
        }

        [DataMember()]
        public System.String ConfirmingDoctorId
        {
            get
            {
                return _confirmingDoctorId;
            }
            set
            {
                _confirmingDoctorId = value;
            }
        }

        [DataMember()]
        public System.String RegisteredAddressDistrictId
        {
            get
            {
                return _registeredAddressDistrictId;
            }
            // Changing the district id does not clear or refresh the matching path and name, so
            // after this setter alone the three may describe different districts.
            set
            {
                _registeredAddressDistrictId = value;
            }
        }

        [DataMember()]
        public System.String RegisteredAddressDistrictPath
        {
            get
            {
                return _registeredAddressDistrictPath;
            }
            set
            {
                _registeredAddressDistrictPath = value;
            }
        }

        [DataMember()]
        public System.String RegisteredAddressDistrictName
        {
            get
            {
                return _registeredAddressDistrictName;
            }
            set
            {
                _registeredAddressDistrictName = value;
            }
        }

        [DataMember()]
        public System.String RegisteredAddressDetail
        {
            get
            {
                return _registeredAddressDetail;
            }
            set
            {
                _registeredAddressDetail = value;
            }
        }

        [DataMember()]
        public System.String HomeAddressDistrictId
        {
            get
            {
                return _homeAddressDistrictId;
            }
            set
            {
                _homeAddressDistrictId = value;
            }
        }

        [DataMember()]
        public System.String HomeAddressDistrictPath
        {
            get
            {
                return _homeAddressDistrictPath;
            }
            set
            {
                _homeAddressDistrictPath = value;
            }
        }

        [DataMember()]
        public System.String HomeAddressDistrictName
        {
            get
            {
                return _homeAddressDistrictName;
            }
            set
            {
                _homeAddressDistrictName = value;
            }
        }

        [DataMember()]
        public System.String HomeAddressDetail
        {
            get
            {
                return _homeAddressDetail;
            }
            set
            {
                _homeAddressDetail = value;
            }
        }

        [DataMember()]
        public System.String WorkAddressDistrictId
        {
            get
            {
                return _workAddressDistrictId;
            }
            set
            {
                _workAddressDistrictId = value;
            }
        }

        [DataMember()]
        public System.String WorkAddressDistrictPath
        {
            get
            {
                return _workAddressDistrictPath;
            }
            set
            {
                _workAddressDistrictPath = value;
            }
        }

        [DataMember()]
        public System.String WorkAddressDistrictName
        {
            get
            {
                return _workAddressDistrictName;
            }
            set
            {
                _workAddressDistrictName = value;
            }
        }

        [DataMember()]
        public System.String WorkplaceId
        {
            get
            {
                return _workplaceId;
            }
            set
            {
                _workplaceId = value;
            }
        }

        [DataMember()]
        public System.String WorkplaceName
        {
            get
            {
                return _workplaceName;
            }
            set
            {
                _workplaceName = value;
            }
        }

        [DataMember()]
        public System.String CurrentAddressDistrictId
        {
            get
            {
                return _currentAddressDistrictId;
            }
            // As with the other addresses, the id, path, name and detail of the current address
            // are independent assignments.
            set
            {
                _currentAddressDistrictId = value;
            }
        }

        [DataMember()]
        public System.String CurrentAddressDistrictPath
        {
            get
            {
                return _currentAddressDistrictPath;
            }
            set
            {
                _currentAddressDistrictPath = value;
            }
        }

        [DataMember()]
        public System.String CurrentAddressDistrictName
        {
            get
            {
                return _currentAddressDistrictName;
            }
            set
            {
                _currentAddressDistrictName = value;
            }
        }

        [DataMember()]
        public System.String CurrentAddressDetail
        {
            get
            {
                return _currentAddressDetail;
            }
            set
            {
                _currentAddressDetail = value;
            }
        }

        [DataMember()]
        public System.String CurrentAddressReasonId
        {
            get
            {
                return _currentAddressReasonId;
            }
            set
            {
                _currentAddressReasonId = value;
            }
        }

        [DataMember()]
        public System.String CurrentAddressReason
        {
            get
            {
                return _currentAddressReason;
            }
            set
            {
                _currentAddressReason = value;
            }
        }

        [DataMember()]
        public System.Boolean IsTemporary
        {
            get
            {
                return _isTemporary;
            }
            // Setting this false does not clear TemporaryType, which keeps its last value.
            set
            {
                _isTemporary = value;
            }
        }

        [DataMember()]
        public System.String TemporaryType
        {
            get
            {
                return _temporaryType;
            }
            set
            {
                _temporaryType = value;
            }
        }

        [DataMember()]
        public System.Boolean IsHighRiskBehavior
        {
            get
            {
                return _isHighRiskBehavior;
            }
            set
            {
                _isHighRiskBehavior = value;
            }
        }

        [DataMember()]
        public System.Boolean IsReported
        {
            get
            {
                return _isReported;
            }
            set
            {
                _isReported = value;
            }
        }

        [DataMember()]
        public System.String ReportResult
        {
            get
            {
                return _reportResult;
            }
            set
            {
                _reportResult = value;
            }
        }

        [DataMember()]
        public System.Int32 ReportResultCode
        {
            get
            {
                return _reportResultCode;
            }
            set
            {
                _reportResultCode = value;
            }
        }

        [DataMember()]
        public System.String ReportSite
        {
            get
            {
                return _reportSite;
            }
            set
            {
                _reportSite = value;
            }
        }

        [DataMember()]
        public System.DateTime ReportDate 
        {
            get
            {
                return _reportDate;
            }
            set
            {
                _reportDate = value;
            }
        }

        [DataMember()]
        public System.String ReportUnitId
        {
            get
            {
                return _reportUnitId;
            }
            set
            {
                _reportUnitId = value;
            }
        }

        [DataMember()]
        public System.String ReportUnitName
        {
            get
            {
                return _reportUnitName;
            }
            set
            {
                _reportUnitName = value;
            }
        }

        [DataMember()]
        public System.String HivResult
        {
            get
            {
                return _hivResult;
            }
            set
            {
                _hivResult = value;
            }
        }

        [DataMember()]
        public System.Boolean HivIsValid
        {
            get
            {
                return _hivIsValid;
            }
            // The flag and HivResult are assigned separately. Flipping this does not alter the
            // stored result text.
            set
            {
                _hivIsValid = value;
            }
        }

        [DataMember()]
        public System.String SyphilisResult
        {
            get
            {
                return _syphilisResult;
            }
            set
            {
                _syphilisResult = value;
            }
        }

        [DataMember()]
        public System.Boolean SyphilisIsValid
        {
            get
            {
                return _syphilisIsValid;
            }
            set
            {
                _syphilisIsValid = value;
            }
        }

        [DataMember()]
        public System.String HepatitisBSurfaceAntigen
        {
            get
            {
                return _hepatitisBSurfaceAntigen;
            }
            set
            {
                _hepatitisBSurfaceAntigen = value;
            }
        }

        [DataMember()]
        public System.String HepatitisBSurfaceAntibody
        {
            get
            {
                return _hepatitisBSurfaceAntibody;
            }
            set
            {
                _hepatitisBSurfaceAntibody = value;
            }
        }

        [DataMember()]
        public System.String HepatitisBEAntigen
        {
            get
            {
                return _hepatitisBEAntigen;
            }
            set
            {
                _hepatitisBEAntigen = value;
            }
        }

        [DataMember()]
        public System.String HepatitisBEAntibody
        {
            get
            {
                return _hepatitisBEAntibody;
            }
            set
            {
                _hepatitisBEAntibody = value;
            }
        }

        [DataMember()]
        public System.String HepatitisBCoreAntibody
        {
            get
            {
                return _hepatitisBCoreAntibody;
            }
            set
            {
                _hepatitisBCoreAntibody = value;
            }
        }

        [DataMember()]
        public System.Boolean HepatitisIsValid
        {
            get
            {
                return _hepatitisIsValid;
            }
            // One flag covers all five hepatitis B marker strings. There is no way to mark a
            // single marker valid while another is not.
            set
            {
                _hepatitisIsValid = value;
            }
        }

        [DataMember()]
        public System.Boolean IsOccupationalExposed
        {
            get
            {
                return _isOccupationalExposed;
            }
            set
            {
                _isOccupationalExposed = value;
            }
        }

        [DataMember()]
        public System.Boolean IsGroupCase
        {
            get
            {
                return _isGroupCase;
            }
            set
            {
                _isGroupCase = value;
            }
        }

        [DataMember()]
        public System.Boolean IsRegistered
        {
            get
            {
                return _isRegistered;
            }
            // Clearing the flag leaves RegistrationDateTime unchanged, and setting it does not
            // stamp a date.
            set
            {
                _isRegistered = value;
            }
        }

        [DataMember()]
        public System.DateTime RegistrationDateTime 
        {
            get
            {
                return _registrationDateTime;
            }
            set
            {
                _registrationDateTime = value;
            }
        }

        [DataMember()]
        public System.Boolean IsDeregistered
        {
            get
            {
                return _isDeregistered;
            }
            // The deregistration flag is independent of IsRegistered and IsReRegistered. All three
            // may be true at once.
            set
            {
                _isDeregistered = value;
            }
        }

        [DataMember()]
        public System.DateTime DeregistrationDate 
        {
            get
            {
                return _deregistrationDate;
            }
            set
            {
                _deregistrationDate = value;
            }
        }

        [DataMember()]
        public System.Boolean IsReRegistered
        {
            get
            {
                return _isReRegistered;
            }
            // Re-registration is recorded only by this flag and ReRegistrationDate. Setting it
            // does not reset IsDeregistered.
            set
            {
                _isReRegistered = value;
            }
        }

        [DataMember()]
        public System.DateTime ReRegistrationDate 
        {
            get
            {
                return _reRegistrationDate;
            }
            set
            {
                _reRegistrationDate = value;
            }
        }

        [DataMember()]
        public System.String Rationale
        {
            get
            {
                return _rationale;
            }
            set
            {
                _rationale = value;
            }
        }

        [DataMember()]
        public System.Boolean IsDeceased
        {
            get
            {
                return _isDeceased;
            }
            // Setting this true does not fill DeathDate, close the case or clear IsActive. Each of
            // those is a separate assignment.
            set
            {
                _isDeceased = value;
            }
        }

        [DataMember()]
        public System.DateTime DeathDate 
        {
            get
            {
                return _deathDate;
            }
            set
            {
                _deathDate = value;
            }
        }

        [DataMember()]
        public System.Boolean IsCaseClosed
        {
            get
            {
                return _isCaseClosed;
            }
            // Closing the case here leaves CaseClosedDate at its previous value, which for a new
            // record is the null-date sentinel.
            set
            {
                _isCaseClosed = value;
            }
        }

        [DataMember()]
        public System.DateTime CaseClosedDate 
        {
            get
            {
                return _caseClosedDate;
            }
            set
            {
                _caseClosedDate = value;
            }
        }

        [DataMember()]
        public System.String Remarks
        {
            get
            {
                return _remarks;
            }
            set
            {
                _remarks = value;
            }
        }

        [DataMember()]
        public System.Byte Status
        {
            get
            {
                return _status;
            }
            // The status takes any byte value, 0–255. No set of allowed codes is checked here.
            set
            {
                _status = value;
            }
        }

        [DataMember()]
        public System.String UnitId
        {
            get
            {
                return _unitId;
            }
            set
            {
                _unitId = value;
            }
        }

        [DataMember()]
        public System.DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            // The lower-case property name is the serialized element name too, so renaming it
            // changes the wire contract. The setter stores the value without adjusting its Kind.
            set
            {
                _last_modified = value;
            }
        }
    }
}
