/*
 * Holds one follow-up visit as a property bag that DataContractSerializer can write and read. It
 * carries archive and group keys, visit vitals, habit and symptom notes, the sending unit and
 * doctor, three yes/no flags, a status byte, and audit, device and upload fields. No member
 * computes or checks anything: each property is a get/set pair over a private field that starts at
 * string.Empty, false or a shared eroStandComm.DefaultValue constant. Callers fill the object and
 * serialize it, so the property names and the contract name fix the serialized shape.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Name pins the serialized contract name to FollowUpRecord. The class can be renamed without
    /// changing payloads, but editing this string changes the root name written and expected. With
    /// no Namespace given, the contract namespace is taken from the CLR namespace Database.
    /// </summary>
    [DataContract(Name = "FollowUpRecord")]
    public class FollowUpRecord8
    {
        /// <summary>
        /// string.Empty is only the starting value for instances built with new.
        /// DataContractSerializer creates objects without running field initializers, so a payload
        /// that omits RecordId deserializes to null here.
        /// </summary>
        private string _recordId = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            // The setter stores whatever it receives, null included, with no trimming, length
            // check or change notification. Any rule on the identifier has to be enforced before
            // assignment.
            set { _recordId = value; }
        }

        /// <summary>
        /// ArchiveId and GroupId also appear, under the same names, on ScreeningRecord3 and
        /// sj_jkda_ycf_dasy. Nothing here checks that the value matches an existing archive.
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
        /// DateTime is a value type and cannot be null. An untouched new instance therefore holds
        /// the shared date constant, while a deserialized instance whose payload lacks VisitDate
        /// holds default(DateTime), because the initializer never runs.
        /// </summary>
        private DateTime _visitDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime VisitDate
        {
            get { return _visitDate; }
            set { _visitDate = value; }
        }

        /// <summary>
        /// Decimal keeps a reading such as 62.5 exact in base ten, with no binary rounding. Until
        /// it is set, the field holds the shared eroStandComm decimal constant.
        /// </summary>
        private decimal _bodyWeight = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal BodyWeight
        {
            get { return _bodyWeight; }
            set { _bodyWeight = value; }
        }

        private string _chronicHealthStatus = string.Empty;
        [DataMember]
        public string ChronicHealthStatus
        {
            get { return _chronicHealthStatus; }
            set { _chronicHealthStatus = value; }
        }

        private string _chronicTreatmentStatus = string.Empty;
        [DataMember]
        public string ChronicTreatmentStatus
        {
            get { return _chronicTreatmentStatus; }
            set { _chronicTreatmentStatus = value; }
        }

        /// <summary>
        /// SystolicPressure and DiastolicPressure are independent. Nothing checks that systolic
        /// exceeds diastolic or that either is positive, so a swapped 80 over 120 is stored exactly
        /// as given.
        /// </summary>
        private decimal _systolicPressure = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal SystolicPressure
        {
            get { return _systolicPressure; }
            set { _systolicPressure = value; }
        }

        private decimal _diastolicPressure = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal DiastolicPressure
        {
            get { return _diastolicPressure; }
            set { _diastolicPressure = value; }
        }

        /// <summary>
        /// Free text with no length limit. The serializer escapes markup characters such as &lt;
        /// and &amp; itself, so no encoding is needed before assignment.
        /// </summary>
        private string _riskFactor = string.Empty;
        [DataMember]
        public string RiskFactor
        {
            get { return _riskFactor; }
            set { _riskFactor = value; }
        }

        private string _habitNote = string.Empty;
        [DataMember]
        public string HabitNote
        {
            get { return _habitNote; }
            set { _habitNote = value; }
        }

        /// <summary>
        /// Smoking and drinking states are strings rather than enums. Any text round-trips
        /// unchanged, and no set of allowed values is enforced here.
        /// </summary>
        private string _smokingStatus = string.Empty;
        [DataMember]
        public string SmokingStatus
        {
            get { return _smokingStatus; }
            set { _smokingStatus = value; }
        }

        private string _drinkingStatus = string.Empty;
        [DataMember]
        public string DrinkingStatus
        {
            get { return _drinkingStatus; }
            set { _drinkingStatus = value; }
        }

        private string _otherHabits = string.Empty;
        [DataMember]
        public string OtherHabits
        {
            get { return _otherHabits; }
            set { _otherHabits = value; }
        }

        private string _medicationUse = string.Empty;
        [DataMember]
        public string MedicationUse
        {
            get { return _medicationUse; }
            set { _medicationUse = value; }
        }

        private string _referralNote = string.Empty;
        [DataMember]
        public string ReferralNote
        {
            get { return _referralNote; }
            set { _referralNote = value; }
        }

        private string _symptoms = string.Empty;
        [DataMember]
        public string Symptoms
        {
            get { return _symptoms; }
            set { _symptoms = value; }
        }

        /// <summary>
        /// SymptomOnset is a string, not a DateTime, so its format is whatever the writer chose and
        /// it is never parsed.
        /// </summary>
        private string _symptomOnset = string.Empty;
        [DataMember]
        public string SymptomOnset
        {
            get { return _symptomOnset; }
            set { _symptomOnset = value; }
        }

        private string _symptomDepartment = string.Empty;
        [DataMember]
        public string SymptomDepartment
        {
            get { return _symptomDepartment; }
            set { _symptomDepartment = value; }
        }

        /// <summary>
        /// No ordering with VisitDate is enforced: an appointment earlier than the visit is
        /// accepted as is.
        /// </summary>
        private DateTime _appointmentDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime AppointmentDate
        {
            get { return _appointmentDate; }
            set { _appointmentDate = value; }
        }

        /// <summary>
        /// SenderUnitId and SenderUnitName are stored separately with nothing keeping them in step.
        /// Assigning a new id leaves the old name in place until the name is also set.
        /// </summary>
        private string _senderUnitId = string.Empty;
        [DataMember]
        public string SenderUnitId
        {
            get { return _senderUnitId; }
            set { _senderUnitId = value; }
        }

        private string _senderUnitName = string.Empty;
        [DataMember]
        public string SenderUnitName
        {
            get { return _senderUnitName; }
            set { _senderUnitName = value; }
        }

        private string _senderDoctor = string.Empty;
        [DataMember]
        public string SenderDoctor
        {
            get { return _senderDoctor; }
            set { _senderDoctor = value; }
        }

        /// <summary>
        /// The explicit false equals the CLR default. For the three flags, a new instance and a
        /// deserialized one that omits the member therefore agree, unlike the string fields.
        /// </summary>
        private bool _isFollowUpDue = false;
        [DataMember]
        public bool IsFollowUpDue
        {
            get { return _isFollowUpDue; }
            set { _isFollowUpDue = value; }
        }

        private bool _isReferred = false;
        [DataMember]
        public bool IsReferred
        {
            get { return _isReferred; }
            set { _isReferred = value; }
        }

        private bool _isHighRisk = false;
        [DataMember]
        public bool IsHighRisk
        {
            get { return _isHighRisk; }
            set { _isHighRisk = value; }
        }

        /// <summary>
        /// byte limits Status to 0 through 255. An int status must be cast, and an unchecked cast
        /// wraps, so (byte)256 stores 0.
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

        /// <summary>
        /// None of the audit dates is stamped by this class. VersionDate, CreatedDate, UpdatedDate
        /// and DeletedDate change only when a caller assigns them.
        /// </summary>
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
        /// The deletion date and the deleter's id and name sit beside the live data. Nothing here
        /// ties them to Status, so each has to be set explicitly.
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
        /// CreatedDeviceId and DeviceId are separate, so the creating device can differ from the
        /// one in DeviceId. Neither is filled automatically.
        /// </summary>
        private string _createdDeviceId = string.Empty;
        [DataMember]
        public string CreatedDeviceId
        {
            get { return _createdDeviceId; }
            set { _createdDeviceId = value; }
        }

        private string _deviceId = string.Empty;
        [DataMember]
        public string DeviceId
        {
            get { return _deviceId; }
            set { _deviceId = value; }
        }

        /// <summary>
        /// The lowercase member name is also the serialized member name. Renaming the property to
        /// match the others would change the wire shape and stop older payloads from filling it.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        /// <summary>
        /// Decimal with no range check: negative or fractional effects are stored as given.
        /// </summary>
        private decimal _treatmentEffect = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal TreatmentEffect
        {
            get { return _treatmentEffect; }
            set { _treatmentEffect = value; }
        }

        /// <summary>
        /// Nothing in this class sets IsUploaded. It stays false on a new instance until a caller
        /// marks it, and as a DataMember it is serialized with the rest of the record.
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
