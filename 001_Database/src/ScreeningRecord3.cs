/*
 * Holds one screening visit in the same property-bag shape as FollowUpRecord8, serialized by
 * DataContractSerializer under the contract name ScreeningRecord. It shares that class's archive
 * and group keys, vitals, habit notes, flags, status and audit members. In place of body weight,
 * symptoms, appointment and sender it carries a visit count, conclusion fields, examining unit and
 * examiner, plus completion, death and exclusion fields. Every property is a direct get/set over
 * an initialized private field, so the class enforces no rule between members and callers decide
 * every value.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// The contract name ScreeningRecord, not the class name, is what the serializer writes and
    /// expects. Renaming the class is harmless to payloads, but changing this string stops existing
    /// ones from being read as this type.
    /// </summary>
    [DataContract(Name = "ScreeningRecord")]
    public class ScreeningRecord3
    {
        /// <summary>
        /// As with the other string fields, string.Empty applies only to instances built with new.
        /// DataContractSerializer skips field initializers, so an absent RecordId comes back null.
        /// </summary>
        private string _recordId = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }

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
        /// VisitDate starts at the shared date constant because DateTime cannot hold null.
        /// </summary>
        private DateTime _visitDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime VisitDate
        {
            get { return _visitDate; }
            set { _visitDate = value; }
        }

        /// <summary>
        /// byte caps the count at 255. VisitCount++ from 255 wraps to 0 in an unchecked context and
        /// throws OverflowException in a checked one.
        /// </summary>
        private byte _visitCount = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte VisitCount
        {
            get { return _visitCount; }
            set { _visitCount = value; }
        }

        /// <summary>
        /// Chronic health and treatment states are free text, so no list of allowed values is
        /// applied.
        /// </summary>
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
        /// Pressures are kept as two separate decimals. A combined reading such as 130/85 has to be
        /// split by the caller into 130 and 85 before assignment, and no bound is checked on
        /// either.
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
        /// Habit fields are plain strings and round-trip unchanged; an empty SmokingStatus is
        /// indistinguishable here from an unanswered one.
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

        /// <summary>
        /// These three occupy the positions that Symptoms, SymptomOnset and SymptomDepartment hold
        /// in FollowUpRecord8. Because the member names differ, serialization does not carry values
        /// across between the two contracts, and a copy between the classes needs an explicit
        /// mapping.
        /// </summary>
        private string _conclusion = string.Empty;
        [DataMember]
        public string Conclusion
        {
            get { return _conclusion; }
            set { _conclusion = value; }
        }

        private string _conclusionSymptomOnset = string.Empty;
        [DataMember]
        public string ConclusionSymptomOnset
        {
            get { return _conclusionSymptomOnset; }
            set { _conclusionSymptomOnset = value; }
        }

        private string _conclusionDepartment = string.Empty;
        [DataMember]
        public string ConclusionDepartment
        {
            get { return _conclusionDepartment; }
            set { _conclusionDepartment = value; }
        }

        /// <summary>
        /// ExamUnitId, ExamUnitName and Examiner parallel SenderUnitId, SenderUnitName and
        /// SenderDoctor in FollowUpRecord8 by type only. The id and name are not kept in step.
        /// </summary>
        private string _examUnitId = string.Empty;
        [DataMember]
        public string ExamUnitId
        {
            get { return _examUnitId; }
            set { _examUnitId = value; }
        }

        private string _examUnitName = string.Empty;
        [DataMember]
        public string ExamUnitName
        {
            get { return _examUnitName; }
            set { _examUnitName = value; }
        }

        private string _examiner = string.Empty;
        [DataMember]
        public string Examiner
        {
            get { return _examiner; }
            set { _examiner = value; }
        }

        /// <summary>
        /// The three flags are independent. IsReferred can be true while ReferralNote is empty, and
        /// nothing here rejects that.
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
        /// Status is a byte from 0 to 255 with no named values in this class. Any number in that
        /// range is accepted.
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
        /// Audit dates are plain settable values, and none is stamped here on create, update or
        /// delete.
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

        private DateTime _deletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }

        /// <summary>
        /// Like FollowUpRecord8, this class has DeletedById but no CreatedById. The creator is
        /// recorded only by name, whereas sj_jkda_ycf_dasy also keeps CreatedById.
        /// </summary>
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
        /// The lowercase member name is the serialized name too, so renaming the property breaks
        /// reading payloads written under last_modified.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        /// <summary>
        /// TreatmentEffect accepts any decimal, fractional or negative, without a range check.
        /// </summary>
        private decimal _treatmentEffect = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal TreatmentEffect
        {
            get { return _treatmentEffect; }
            set { _treatmentEffect = value; }
        }

        /// <summary>
        /// IsUploaded is never changed by this class; it stays false until a caller sets it.
        /// </summary>
        private bool _isUploaded = false;
        [DataMember]
        public bool IsUploaded
        {
            get { return _isUploaded; }
            set { _isUploaded = value; }
        }

        /// <summary>
        /// CompletionStatus, DeathReason and ExclusionReason have no link to Status or to each
        /// other. A DeathReason can be set while CompletionStatus is empty.
        /// </summary>
        private string _completionStatus = string.Empty;
        [DataMember]
        public string CompletionStatus
        {
            get { return _completionStatus; }
            set { _completionStatus = value; }
        }

        private string _deathReason = string.Empty;
        [DataMember]
        public string DeathReason
        {
            get { return _deathReason; }
            set { _deathReason = value; }
        }

        /// <summary>
        /// Members without an Order are serialized in alphabetical order, so a member added after
        /// this one is placed by name, not by position. Older payloads lacking the new member leave
        /// it null, zero or false.
        /// </summary>
        private string _exclusionReason = string.Empty;
        [DataMember]
        public string ExclusionReason
        {
            get { return _exclusionReason; }
            set { _exclusionReason = value; }
        }
    }
} //end of root namespace
