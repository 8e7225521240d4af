/*
 * Carries one follow-up visit record between layers as a flat, mutable object that data contract
 * serializers read and write through its public properties. Each private field is exposed by one
 * [DataMember] property that returns and stores it unchanged, with no validation, conversion or
 * cross-field logic, so any rule about consistent values lives with the callers. Field
 * initializers give a new instance empty strings, false flags and the shared DefaultValue
 * constants for dates and numbers. DataContractSerializer does not run constructors or field
 * initializers when it deserializes, so members absent from a payload come back as CLR defaults
 * such as null strings and DateTime.MinValue.
 */
using eroStandComm;
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Because the class opts in with DataContract, only members marked [DataMember] are
    /// serialized, and each is written under its property name; renaming a property changes the
    /// contract seen by clients and stored payloads. With no Order set, the serializer writes
    /// members alphabetically, not in declaration order.
    /// </summary>
    [DataContract]
    public class FollowUpRecord3
    {
        /// <summary>
        /// This identifier and the two after it also lead ReferralCase and ReferralForm2; nothing
        /// here checks that they are set, non-empty or consistent with one another.
        /// </summary>
        private string _userId = string.Empty;
        private string _eventId = string.Empty;
        private string _managementId = string.Empty;
        /// <summary>
        /// DateTime can't hold null, so an unset visit date is represented by
        /// DefaultValue.DefaultValueForNullDate; code that tests for a missing date should compare
        /// against that constant rather than a hard-coded date.
        /// </summary>
        private DateTime _visitDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// A byte holds 0 to 255; a caller casting a larger int in an unchecked context wraps
        /// silently, so (byte)300 stores 44 (300 minus 256).
        /// </summary>
        private byte _ageYears = DefaultValue.DefaultValueForByte;
        private byte _medicationLevel = DefaultValue.DefaultValueForByte;
        private string _dietIntake = string.Empty;
        private string _serviceName = string.Empty;
        private string _followUpMethod = string.Empty;
        /// <summary>
        /// Weight and Height are independent decimals; nothing computes BMI from them here, so
        /// whoever changes either must also update the BMI grade strings below.
        /// </summary>
        private decimal _weight = DefaultValue.DefaultValueForDecimal;
        private string _weightEvalGrade1 = string.Empty;
        private string _weightEvalGrade6 = string.Empty;
        private decimal _height = DefaultValue.DefaultValueForDecimal;
        private string _heightEvalGrade1 = string.Empty;
        private string _heightEvalGrade6 = string.Empty;
        private string _bmiEvalGrade1 = string.Empty;
        private string _bmiEvalGrade6 = string.Empty;
        /// <summary>
        /// A short holds -32768 to 32767; an unchecked cast wraps out-of-range readings, so
        /// (short)40000 becomes -25536 (40000 minus 65536).
        /// </summary>
        private short _readingValue = DefaultValue.DefaultValueForInt16;
        /// <summary>
        /// ReadingEvaluation is free text set separately from ReadingValue and is not recomputed
        /// when the value changes.
        /// </summary>
        private string _readingEvaluation = string.Empty;
        private string _recordText = string.Empty;
        private string _conclusion = string.Empty;
        private string _otherConclusion = string.Empty;
        private string _diseaseDiagnosis = string.Empty;
        private string _medicalAdvice = string.Empty;
        /// <summary>
        /// AppointmentWeekday is a separate string, not derived from this date, so changing one
        /// leaves the other as it was and both must be updated together.
        /// </summary>
        private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        private string _appointmentWeekday = string.Empty;
        private string _appointedDoctor = string.Empty;
        private string _visitUnitId = string.Empty;
        private string _visitUnitName = string.Empty;
        private string _visitingDoctor = string.Empty;
        private string _serviceTarget = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// Any byte from 0 to 255 is accepted; this class gives the values no meaning or range
        /// check.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// None of the audit timestamps from here to _lastModified is stamped automatically; each
        /// keeps its DefaultValue date until a caller assigns it, and no order such as created
        /// before updated is checked.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        private DateTime _uploadDate = DefaultValue.DefaultValueForNullDate;
        private string _uploadedByName = string.Empty;
        private string _recordGroupId = string.Empty;
        private DateTime _lastModified = DefaultValue.DefaultValueForNullDate;
        private string _uploadedById = string.Empty;
        private string _printSheet = string.Empty;
        /// <summary>
        /// The flags that follow start false, and a deserialized instance also gets false for a
        /// missing flag, so false can mean either not done or never sent.
        /// </summary>
        private bool _isAppointmentRecorded = false;
        private bool _isFpeConfirmed = false;
        private bool _isTrainingGiven = false;
        private bool _isLipidRecorded = false;
        private string _complianceNote = string.Empty;
        private bool _isBloodRecordComplete = false;
        /// <summary>
        /// The flag and _nextStepAdjustmentNote are set independently, so a note can exist while
        /// the flag is false and the other way round; readers should check both.
        /// </summary>
        private bool _hasNextStepAdjustment = false;
        private string _nextStepAdjustmentNote = string.Empty;
        /// <summary>
        /// Nothing enforces TargetLowerBound &lt;= TargetUpperBound; both start at the same
        /// DefaultValue decimal, so an untouched range reads as equal lower and upper bounds.
        /// </summary>
        private decimal _targetLowerBound = DefaultValue.DefaultValueForDecimal;
        private decimal _targetUpperBound = DefaultValue.DefaultValueForDecimal;
        private string _nextStepPlan = string.Empty;
        private bool _isCounselingDone = false;
        private string _enteredBy = string.Empty;
        /// <summary>
        /// 构造函数
        /// </summary>
        public FollowUpRecord3() { }

        #region 属性
        /// <summary>
        /// Each setter in this region assigns the value as given, null included, so the
        /// string.Empty start only lasts until a caller stores null; readers of string members
        /// should still allow for null.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }
        [DataMember]
        public string ManagementId
        {
            get { return _managementId; }
            set { _managementId = value; }
        }
        /// <summary>
        /// Stored as passed, with its DateTimeKind; no conversion to local or UTC time happens
        /// here.
        /// </summary>
        [DataMember]
        public DateTime VisitDate
        {
            get { return _visitDate; }
            set { _visitDate = value; }
        }
        /// <summary>
        /// No link to VisitDate or any birth date is kept, so the age is not recomputed when the
        /// visit date changes.
        /// </summary>
        [DataMember]
        public byte AgeYears
        {
            get { return _ageYears; }
            set { _ageYears = value; }
        }
        [DataMember]
        public byte MedicationLevel
        {
            get { return _medicationLevel; }
            set { _medicationLevel = value; }
        }
        [DataMember]
        public string DietIntake
        {
            get { return _dietIntake; }
            set { _dietIntake = value; }
        }
        [DataMember]
        public string ServiceName
        {
            get { return _serviceName; }
            set { _serviceName = value; }
        }
        [DataMember]
        public string FollowUpMethod
        {
            get { return _followUpMethod; }
            set { _followUpMethod = value; }
        }
        [DataMember]
        public decimal Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }
        [DataMember]
        public string WeightEvalGrade1
        {
            get { return _weightEvalGrade1; }
            set { _weightEvalGrade1 = value; }
        }
        [DataMember]
        public string WeightEvalGrade6
        {
            get { return _weightEvalGrade6; }
            set { _weightEvalGrade6 = value; }
        }
        [DataMember]
        public decimal Height
        {
            get { return _height; }
            set { _height = value; }
        }
        [DataMember]
        public string HeightEvalGrade1
        {
            get { return _heightEvalGrade1; }
            set { _heightEvalGrade1 = value; }
        }
        [DataMember]
        public string HeightEvalGrade6
        {
            get { return _heightEvalGrade6; }
            set { _heightEvalGrade6 = value; }
        }
        [DataMember]
        public string BmiEvalGrade1
        {
            get { return _bmiEvalGrade1; }
            set { _bmiEvalGrade1 = value; }
        }
        [DataMember]
        public string BmiEvalGrade6
        {
            get { return _bmiEvalGrade6; }
            set { _bmiEvalGrade6 = value; }
        }
        [DataMember]
        public short ReadingValue
        {
            get { return _readingValue; }
            set { _readingValue = value; }
        }
        [DataMember]
        public string ReadingEvaluation
        {
            get { return _readingEvaluation; }
            set { _readingEvaluation = value; }
        }
        [DataMember]
        public string RecordText
        {
            get { return _recordText; }
            set { _recordText = value; }
        }
        [DataMember]
        public string Conclusion
        {
            get { return _conclusion; }
            set { _conclusion = value; }
        }
        [DataMember]
        public string OtherConclusion
        {
            get { return _otherConclusion; }
            set { _otherConclusion = value; }
        }
        [DataMember]
        public string DiseaseDiagnosis
        {
            get { return _diseaseDiagnosis; }
            set { _diseaseDiagnosis = value; }
        }
        [DataMember]
        public string MedicalAdvice
        {
            get { return _medicalAdvice; }
            set { _medicalAdvice = value; }
        }
        [DataMember]
        public DateTime AppointmentDate
        {
            get { return _appointmentDate; }
            set { _appointmentDate = value; }
        }
        [DataMember]
        public string AppointmentWeekday
        {
            get { return _appointmentWeekday; }
            set { _appointmentWeekday = value; }
        }
        [DataMember]
        public string AppointedDoctor
        {
            get { return _appointedDoctor; }
            set { _appointedDoctor = value; }
        }
        [DataMember]
        public string VisitUnitId
        {
            get { return _visitUnitId; }
            set { _visitUnitId = value; }
        }
        [DataMember]
        public string VisitUnitName
        {
            get { return _visitUnitName; }
            set { _visitUnitName = value; }
        }
        [DataMember]
        public string VisitingDoctor
        {
            get { return _visitingDoctor; }
            set { _visitingDoctor = value; }
        }
        [DataMember]
        public string ServiceTarget
        {
            get { return _serviceTarget; }
            set { _serviceTarget = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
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
        public DateTime UploadDate
        {
            get { return _uploadDate; }
            set { _uploadDate = value; }
        }
        [DataMember]
        public string UploadedByName
        {
            get { return _uploadedByName; }
            set { _uploadedByName = value; }
        }
        [DataMember]
        public string RecordGroupId
        {
            get { return _recordGroupId; }
            set { _recordGroupId = value; }
        }
        /// <summary>
        /// LastModified is not updated when other setters run; a caller must assign it for it to
        /// reflect a change.
        /// </summary>
        [DataMember]
        public DateTime LastModified
        {
            get { return _lastModified; }
            set { _lastModified = value; }
        }
        [DataMember]
        public string UploadedById
        {
            get { return _uploadedById; }
            set { _uploadedById = value; }
        }
        [DataMember]
        public string PrintSheet
        {
            get { return _printSheet; }
            set { _printSheet = value; }
        }
        [DataMember]
        public bool IsAppointmentRecorded
        {
            get { return _isAppointmentRecorded; }
            set { _isAppointmentRecorded = value; }
        }
        [DataMember]
        public bool IsFpeConfirmed
        {
            get { return _isFpeConfirmed; }
            set { _isFpeConfirmed = value; }
        }
        [DataMember]
        public bool IsTrainingGiven
        {
            get { return _isTrainingGiven; }
            set { _isTrainingGiven = value; }
        }
        [DataMember]
        public bool IsLipidRecorded
        {
            get { return _isLipidRecorded; }
            set { _isLipidRecorded = value; }
        }
        [DataMember]
        public string ComplianceNote
        {
            get { return _complianceNote; }
            set { _complianceNote = value; }
        }
        [DataMember]
        public bool IsBloodRecordComplete
        {
            get { return _isBloodRecordComplete; }
            set { _isBloodRecordComplete = value; }
        }
        [DataMember]
        public bool HasNextStepAdjustment
        {
            get { return _hasNextStepAdjustment; }
            set { _hasNextStepAdjustment = value; }
        }
        [DataMember]
        public string NextStepAdjustmentNote
        {
            get { return _nextStepAdjustmentNote; }
            set { _nextStepAdjustmentNote = value; }
        }
        [DataMember]
        public decimal TargetLowerBound
        {
            get { return _targetLowerBound; }
            set { _targetLowerBound = value; }
        }
        [DataMember]
        public decimal TargetUpperBound
        {
            get { return _targetUpperBound; }
            set { _targetUpperBound = value; }
        }
        [DataMember]
        public string NextStepPlan
        {
            get { return _nextStepPlan; }
            set { _nextStepPlan = value; }
        }
        [DataMember]
        public bool IsCounselingDone
        {
            get { return _isCounselingDone; }
            set { _isCounselingDone = value; }
        }
        /// <summary>
        /// EnteredBy is a separate string from UpdatedByName and UploadedByName; setting one does
        /// not fill the others.
        /// </summary>
        [DataMember]
        public string EnteredBy
        {
            get { return _enteredBy; }
            set { _enteredBy = value; }
        }

        #endregion
    }
}
