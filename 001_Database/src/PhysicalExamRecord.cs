/*
 * Carries one child's physical examination as a flat data-contract object. It holds identity and
 * class placement, age, body measurements, fitness test values with their scores and assessment
 * text, and overall results. It also holds flag, submit and review markers, plus audit, deletion
 * and device fields. Every private field sits behind a public get/set property marked
 * [DataMember], and nothing validates or derives values. Setting one property never changes
 * another, so whatever computes scores, ages or workflow times must set each related property
 * itself before the object is serialized.
 */
using System;
using eroStandComm;
using System.Data.SqlClient;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only [DataMember] properties are serialized. Without Name or Order, DataContractSerializer
    /// writes them in alphabetical order under their exact property names. That includes lower-case
    /// names such as sz_ldty, jcys_zj and last_modified. XML member names are case-sensitive, so
    /// renaming or recasing any property changes the contract.
    /// </summary>
    [DataContract]
    public class PhysicalExamRecord
    {
        /// <summary>
        /// string.Empty applies only to objects built with new. A deserialized instance skips these
        /// initializers, so any string member absent from the payload is null. Code reading these
        /// properties should treat null and empty alike.
        /// </summary>
        private string _userId = string.Empty;
        private string _examId = string.Empty;
        private string _childId = string.Empty;
        /// <summary>
        /// Booleans start false both ways. false is what the initializer sets, and it is also what
        /// a deserialized object holds when the member is missing. Unlike the strings and dates,
        /// bools therefore look the same whether or not the payload carried them.
        /// </summary>
        private bool _isMakeUp = false;
        private string _year = string.Empty;
        private string _term = string.Empty;
        private string _campus = string.Empty;
        private string _kindergartenId = string.Empty;
        private string _kindergartenCode = string.Empty;
        private string _kindergartenName = string.Empty;
        private string _classId = string.Empty;
        private string _classType = string.Empty;
        private string _className = string.Empty;
        /// <summary>
        /// Unset dates begin at DefaultValue.DefaultValueForNullDate, because DateTime cannot hold
        /// null. A deserialized object missing a date holds default(DateTime) instead, which need
        /// not equal that constant. An unset check should accept both values.
        /// </summary>
        private DateTime _examTime = DefaultValue.DefaultValueForNullDate;
        private bool _isEnrolled = false;
        private string _fullName = string.Empty;
        private string _gender = string.Empty;
        private string _classSequence = string.Empty;
        private DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Age is kept four ways: ExamAge as decimal, AgeMonths and AgeYears as bytes, and ExactAge
        /// as text. Nothing here keeps them consistent. Setting AgeYears leaves ExamAge, AgeMonths
        /// and ExactAge unchanged, so the producer must fill every one it expects readers to use.
        /// </summary>
        private decimal _examAge = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Byte members hold only 0 to 255. Code converting an int must cast. In an unchecked
        /// context, (byte)300 silently becomes 44, because 300 - 256 = 44. In a checked context the
        /// same cast throws OverflowException.
        /// </summary>
        private byte _ageMonths = DefaultValue.DefaultValueForByte;
        private byte _ageYears = DefaultValue.DefaultValueForByte;
        private string _exactAge = string.Empty;
        private bool _hasSportsActivity = false;
        private bool _isNewEntry = false;
        private string _healthStatus = string.Empty;
        /// <summary>
        /// HeartRate is a byte too, so a reading above 255 cannot be stored without the cast
        /// behaviour described above.
        /// </summary>
        private byte _heartRate = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Height and Weight each form a triple: a decimal measurement, a byte score and a string
        /// assessment. Decimal keeps base-10 values such as 105.5 exactly, with no binary rounding.
        /// The score and assessment are not computed from the measurement here.
        /// </summary>
        private decimal _height = DefaultValue.DefaultValueForDecimal;
        private byte _heightScore = DefaultValue.DefaultValueForByte;
        private string _heightAssessment = string.Empty;
        private decimal _weight = DefaultValue.DefaultValueForDecimal;
        private byte _weightScore = DefaultValue.DefaultValueForByte;
        private string _weightAssessment = string.Empty;
        /// <summary>
        /// SittingHeight, ChestGirth, StandingBroadJump, ShuttleRun and BallThrow are decimals with
        /// no score or assessment fields of their own in this class.
        /// </summary>
        private decimal _sittingHeight = DefaultValue.DefaultValueForDecimal;
        private decimal _chestGirth = DefaultValue.DefaultValueForDecimal;
        private decimal _standingBroadJump = DefaultValue.DefaultValueForDecimal;
        private decimal _shuttleRun = DefaultValue.DefaultValueForDecimal;
        private decimal _ballThrow = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// The Fitness* measurements are declared here, but their scores and assessments come
        /// later, after the ranking fields. A new test of this kind needs its value field, score
        /// field and assessment field, plus a property for each, added in both places.
        /// </summary>
        private decimal _fitnessSprint = DefaultValue.DefaultValueForDecimal;
        private decimal _fitnessForwardBend = DefaultValue.DefaultValueForDecimal;
        private decimal _sz_ldty = DefaultValue.DefaultValueForDecimal;
        private decimal _fitnessSitUp = DefaultValue.DefaultValueForDecimal;
        private decimal _fitnessBalance = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Ranking data is split across RankingMethod (string), RankingScore (decimal),
        /// RankingScoreGrade (byte) and RankingAssessment (string). These are declared apart and
        /// set independently.
        /// </summary>
        private string _rankingMethod = string.Empty;
        private decimal _rankingScore = DefaultValue.DefaultValueForDecimal;
        private byte _fitnessSprintScore = DefaultValue.DefaultValueForByte;
        private string _fitnessSprintAssessment = string.Empty;
        private byte _fitnessForwardBendScore = DefaultValue.DefaultValueForByte;
        private string _fitnessForwardBendAssessment = string.Empty;
        private byte _sz_ldty_pf = DefaultValue.DefaultValueForByte;
        private string _sz_ldty_pj = string.Empty;
        private byte _fitnessSitUpScore = DefaultValue.DefaultValueForByte;
        private string _fitnessSitUpAssessment = string.Empty;
        private byte _fitnessBalanceScore = DefaultValue.DefaultValueForByte;
        private string _fitnessBalanceAssessment = string.Empty;
        private byte _rankingScoreGrade = DefaultValue.DefaultValueForByte;
        private string _rankingAssessment = string.Empty;
        /// <summary>
        /// ExamCompletion is a byte, and OverallScore and OverallAssessment are stored values. None
        /// of them is computed from the individual test fields, so they can disagree with those
        /// fields if only one side is updated.
        /// </summary>
        private byte _examCompletion = DefaultValue.DefaultValueForByte;
        private decimal _overallScore = DefaultValue.DefaultValueForDecimal;
        private string _overallAssessment = string.Empty;
        private string _remarks = string.Empty;
        private string _deletionReason = string.Empty;
        private bool _isExempt = false;
        /// <summary>
        /// CurrentLevel is a number and CurrentLevelName is separate text. Nothing keeps the name
        /// in step when the level changes.
        /// </summary>
        private byte _currentLevel = DefaultValue.DefaultValueForByte;
        private string _currentLevelName = string.Empty;
        /// <summary>
        /// The flag values are four independent members. Setting IsFlagged to false leaves
        /// FlagReason, FlagUnitName and IsFlagEdited as they were, so clearing a flag means
        /// clearing each one explicitly.
        /// </summary>
        private bool _isFlagged = false;
        private bool _isFlagEdited = false;
        private string _flagReason = string.Empty;
        private string _flagUnitName = string.Empty;
        /// <summary>
        /// Each workflow step pairs a bool with a time: submitted, review requested and reviewed.
        /// Setting the bool to true does not stamp the time, which stays at its starting value
        /// until assigned. Readers should not assume a true flag implies a real timestamp.
        /// </summary>
        private bool _isSubmitted = false;
        private DateTime _submittedAt = DefaultValue.DefaultValueForNullDate;
        private bool _isReviewRequested = false;
        private DateTime _reviewRequestedAt = DefaultValue.DefaultValueForNullDate;
        private bool _isReviewed = false;
        private DateTime _reviewedAt = DefaultValue.DefaultValueForNullDate;
        private string _examUnitId = string.Empty;
        private string _examUnitName = string.Empty;
        private string _jcys_zj = string.Empty;
        /// <summary>
        /// Status is a byte code. UnitId and ExamUnitId are separate strings, and neither is
        /// derived from the other.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// last_modified and UpdatedAt are both DateTime values. Neither is updated automatically
        /// when a property changes. A producer that edits the record has to set whichever of them
        /// readers rely on.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private DateTime _createdAt = DefaultValue.DefaultValueForNullDate;
        private string _createdByName = string.Empty;
        private DateTime _updatedAt = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        /// <summary>
        /// Deletion is recorded by DeletedAt, DeletedById and DeletedByName, together with
        /// DeletionReason declared earlier. No bool here marks deletion, so a check has to rely on
        /// these values.
        /// </summary>
        private DateTime _deletedAt = DefaultValue.DefaultValueForNullDate;
        private string _deletedById = string.Empty;
        private string _deletedByName = string.Empty;
        /// <summary>
        /// CreatedDeviceId, DeviceId and IsSynced are plain stored values. Nothing here sets
        /// IsSynced back to false when other properties change.
        /// </summary>
        private string _createdDeviceId = string.Empty;
        private string _deviceId = string.Empty;
        private bool _isSynced = false;
        private string _customOpinion = string.Empty;
        private string _classCode = string.Empty;
        private bool _isEvaluated = false;
        private string _evaluationNote = string.Empty;

        /// <summary>
        /// This parameterless constructor keeps new PhysicalExamRecord() available.
        /// DataContractSerializer does not call it when deserializing, so it cannot be used to set
        /// up state for deserialized objects.
        /// </summary>
        public PhysicalExamRecord() { }

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            // DataContractSerializer calls these setters when it reads a payload. Each stores the
            // value as given, including null, with no checks.
            set { _userId = value; }
        }
        [DataMember]
        public string ExamId
        {
            get { return _examId; }
            set { _examId = value; }
        }
        [DataMember]
        public string ChildId
        {
            get { return _childId; }
            set { _childId = value; }
        }
        [DataMember]
        public bool IsMakeUp
        {
            get { return _isMakeUp; }
            set { _isMakeUp = value; }
        }
        [DataMember]
        public string Year
        {
            get { return _year; }
            set { _year = value; }
        }
        [DataMember]
        public string Term
        {
            get { return _term; }
            set { _term = value; }
        }
        [DataMember]
        public string Campus
        {
            get { return _campus; }
            set { _campus = value; }
        }
        [DataMember]
        public string KindergartenId
        {
            get { return _kindergartenId; }
            set { _kindergartenId = value; }
        }
        [DataMember]
        public string KindergartenCode
        {
            get { return _kindergartenCode; }
            set { _kindergartenCode = value; }
        }
        [DataMember]
        public string KindergartenName
        {
            get { return _kindergartenName; }
            set { _kindergartenName = value; }
        }
        [DataMember]
        public string ClassId
        {
            get { return _classId; }
            set { _classId = value; }
        }
        [DataMember]
        public string ClassType
        {
            get { return _classType; }
            set { _classType = value; }
        }
        [DataMember]
        public string ClassName
        {
            get { return _className; }
            set { _className = value; }
        }
        [DataMember]
        public DateTime ExamTime
        {
            get { return _examTime; }
            set { _examTime = value; }
        }
        [DataMember]
        public bool IsEnrolled
        {
            get { return _isEnrolled; }
            set { _isEnrolled = value; }
        }
        [DataMember]
        public string FullName
        {
            get { return _fullName; }
            set { _fullName = value; }
        }
        [DataMember]
        public string Gender
        {
            get { return _gender; }
            set { _gender = value; }
        }
        [DataMember]
        public string ClassSequence
        {
            get { return _classSequence; }
            set { _classSequence = value; }
        }
        [DataMember]
        public DateTime BirthDate
        {
            get { return _birthDate; }
            set { _birthDate = value; }
        }
        [DataMember]
        public decimal ExamAge
        {
            get { return _examAge; }
            set { _examAge = value; }
        }
        [DataMember]
        public byte AgeMonths
        {
            get { return _ageMonths; }
            set { _ageMonths = value; }
        }
        [DataMember]
        public byte AgeYears
        {
            get { return _ageYears; }
            set { _ageYears = value; }
        }
        [DataMember]
        public string ExactAge
        {
            get { return _exactAge; }
            set { _exactAge = value; }
        }
        [DataMember]
        public bool HasSportsActivity
        {
            get { return _hasSportsActivity; }
            set { _hasSportsActivity = value; }
        }
        [DataMember]
        public bool IsNewEntry
        {
            get { return _isNewEntry; }
            set { _isNewEntry = value; }
        }
        [DataMember]
        public string HealthStatus
        {
            get { return _healthStatus; }
            set { _healthStatus = value; }
        }
        [DataMember]
        public byte HeartRate
        {
            get { return _heartRate; }
            set { _heartRate = value; }
        }
        [DataMember]
        public decimal Height
        {
            get { return _height; }
            set { _height = value; }
        }
        [DataMember]
        public byte HeightScore
        {
            get { return _heightScore; }
            set { _heightScore = value; }
        }
        [DataMember]
        public string HeightAssessment
        {
            get { return _heightAssessment; }
            set { _heightAssessment = value; }
        }
        [DataMember]
        public decimal Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }
        [DataMember]
        public byte WeightScore
        {
            get { return _weightScore; }
            set { _weightScore = value; }
        }
        [DataMember]
        public string WeightAssessment
        {
            get { return _weightAssessment; }
            set { _weightAssessment = value; }
        }
        [DataMember]
        public decimal SittingHeight
        {
            get { return _sittingHeight; }
            set { _sittingHeight = value; }
        }
        [DataMember]
        public decimal ChestGirth
        {
            get { return _chestGirth; }
            set { _chestGirth = value; }
        }
        [DataMember]
        public decimal StandingBroadJump
        {
            get { return _standingBroadJump; }
            set { _standingBroadJump = value; }
        }
        [DataMember]
        public decimal ShuttleRun
        {
            get { return _shuttleRun; }
            set { _shuttleRun = value; }
        }
        [DataMember]
        public decimal BallThrow
        {
            get { return _ballThrow; }
            set { _ballThrow = value; }
        }
        [DataMember]
        public decimal FitnessSprint
        {
            get { return _fitnessSprint; }
            set { _fitnessSprint = value; }
        }
        [DataMember]
        public decimal FitnessForwardBend
        {
            get { return _fitnessForwardBend; }
            set { _fitnessForwardBend = value; }
        }
        /// <summary>
        /// sz_ldty keeps its lower-case name on the wire exactly as written, so any change to its
        /// spelling or casing is a contract change.
        /// </summary>
        [DataMember]
        public decimal sz_ldty
        {
            get { return _sz_ldty; }
            set { _sz_ldty = value; }
        }
        [DataMember]
        public decimal FitnessSitUp
        {
            get { return _fitnessSitUp; }
            set { _fitnessSitUp = value; }
        }
        [DataMember]
        public decimal FitnessBalance
        {
            get { return _fitnessBalance; }
            set { _fitnessBalance = value; }
        }        
        [DataMember]
        public string RankingMethod
        {
            get { return _rankingMethod; }
            set { _rankingMethod = value; }
        }
        [DataMember]
        public decimal RankingScore
        {
            get { return _rankingScore; }
            set { _rankingScore = value; }
        }
        [DataMember]
        public byte FitnessSprintScore
        {
            get { return _fitnessSprintScore; }
            set { _fitnessSprintScore = value; }
        }
        [DataMember]
        public string FitnessSprintAssessment
        {
            get { return _fitnessSprintAssessment; }
            set { _fitnessSprintAssessment = value; }
        }
        [DataMember]
        public byte FitnessForwardBendScore
        {
            get { return _fitnessForwardBendScore; }
            set { _fitnessForwardBendScore = value; }
        }
        [DataMember]
        public string FitnessForwardBendAssessment
        {
            get { return _fitnessForwardBendAssessment; }
            set { _fitnessForwardBendAssessment = value; }
        }
        /// <summary>
        /// sz_ldty_pf is a byte and sz_ldty_pj a string, both set independently of sz_ldty.
        /// </summary>
        [DataMember]
        public byte sz_ldty_pf
        {
            get { return _sz_ldty_pf; }
            set { _sz_ldty_pf = value; }
        }
        [DataMember]
        public string sz_ldty_pj
        {
            get { return _sz_ldty_pj; }
            set { _sz_ldty_pj = value; }
        }
        [DataMember]
        public byte FitnessSitUpScore
        {
            get { return _fitnessSitUpScore; }
            set { _fitnessSitUpScore = value; }
        }
        [DataMember]
        public string FitnessSitUpAssessment
        {
            get { return _fitnessSitUpAssessment; }
            set { _fitnessSitUpAssessment = value; }
        }
        [DataMember]
        public byte FitnessBalanceScore
        {
            get { return _fitnessBalanceScore; }
            set { _fitnessBalanceScore = value; }
        }
        [DataMember]
        public string FitnessBalanceAssessment
        {
            get { return _fitnessBalanceAssessment; }
            set { _fitnessBalanceAssessment = value; }
        }
        [DataMember]
        public byte RankingScoreGrade
        {
            get { return _rankingScoreGrade; }
            set { _rankingScoreGrade = value; }
        }
        [DataMember]
        public string RankingAssessment
        {
            get { return _rankingAssessment; }
            set { _rankingAssessment = value; }
        }
        [DataMember]
        public byte ExamCompletion
        {
            get { return _examCompletion; }
            set { _examCompletion = value; }
        }
        [DataMember]
        public decimal OverallScore
        {
            get { return _overallScore; }
            set { _overallScore = value; }
        }
        [DataMember]
        public string OverallAssessment
        {
            get { return _overallAssessment; }
            set { _overallAssessment = value; }
        }
        [DataMember]
        public string Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }
        [DataMember]
        public string DeletionReason
        {
            get { return _deletionReason; }
            set { _deletionReason = value; }
        }
        [DataMember]
        public bool IsExempt
        {
            get { return _isExempt; }
            set { _isExempt = value; }
        }
        [DataMember]
        public byte CurrentLevel
        {
            get { return _currentLevel; }
            set { _currentLevel = value; }
        }
        [DataMember]
        public string CurrentLevelName
        {
            get { return _currentLevelName; }
            set { _currentLevelName = value; }
        }
        [DataMember]
        public bool IsFlagged
        {
            get { return _isFlagged; }
            set { _isFlagged = value; }
        }
        [DataMember]
        public bool IsFlagEdited
        {
            get { return _isFlagEdited; }
            set { _isFlagEdited = value; }
        }
        [DataMember]
        public string FlagReason
        {
            get { return _flagReason; }
            set { _flagReason = value; }
        }
        [DataMember]
        public string FlagUnitName
        {
            get { return _flagUnitName; }
            set { _flagUnitName = value; }
        }
        [DataMember]
        public bool IsSubmitted
        {
            get { return _isSubmitted; }
            set { _isSubmitted = value; }
        }
        [DataMember]
        public DateTime SubmittedAt
        {
            get { return _submittedAt; }
            set { _submittedAt = value; }
        }
        [DataMember]
        public bool IsReviewRequested
        {
            get { return _isReviewRequested; }
            set { _isReviewRequested = value; }
        }
        [DataMember]
        public DateTime ReviewRequestedAt
        {
            get { return _reviewRequestedAt; }
            set { _reviewRequestedAt = value; }
        }
        [DataMember]
        public bool IsReviewed
        {
            get { return _isReviewed; }
            set { _isReviewed = value; }
        }
        [DataMember]
        public DateTime ReviewedAt
        {
            get { return _reviewedAt; }
            set { _reviewedAt = value; }
        }
        [DataMember]
        public string ExamUnitId
        {
            get { return _examUnitId; }
            set { _examUnitId = value; }
        }
        [DataMember]
        public string ExamUnitName
        {
            get { return _examUnitName; }
            set { _examUnitName = value; }
        }
        /// <summary>
        /// jcys_zj is serialized under this exact lower-case name. Its content is free text with no
        /// format enforced here.
        /// </summary>
        [DataMember]
        public string jcys_zj
        {
            get { return _jcys_zj; }
            set { _jcys_zj = value; }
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
        /// <summary>
        /// last_modified is the only member that sorts after the other, capitalized members' names
        /// when ordered by ordinal comparison. Its wire name is also exactly this spelling.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        [DataMember]
        public DateTime CreatedAt
        {
            get { return _createdAt; }
            set { _createdAt = value; }
        }
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        [DataMember]
        public DateTime UpdatedAt
        {
            get { return _updatedAt; }
            set { _updatedAt = value; }
        }
        [DataMember]
        public string UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }
        [DataMember]
        public DateTime DeletedAt
        {
            get { return _deletedAt; }
            set { _deletedAt = value; }
        }
        [DataMember]
        public string DeletedById
        {
            get { return _deletedById; }
            set { _deletedById = value; }
        }
        [DataMember]
        public string DeletedByName
        {
            get { return _deletedByName; }
            set { _deletedByName = value; }
        }
        [DataMember]
        public string CreatedDeviceId
        {
            get { return _createdDeviceId; }
            set { _createdDeviceId = value; }
        }
        [DataMember]
        public string DeviceId
        {
            get { return _deviceId; }
            set { _deviceId = value; }
        }
        [DataMember]
        public bool IsSynced
        {
            get { return _isSynced; }
            set { _isSynced = value; }
        }
        [DataMember]
        public string CustomOpinion
        {
            get { return _customOpinion; }
            set { _customOpinion = value; }
        }
        [DataMember]
        public string ClassCode
        {
            get { return _classCode; }
            set { _classCode = value; }
        }        
        [DataMember]
        public bool IsEvaluated
        {
            get { return _isEvaluated; }
            set { _isEvaluated = value; }
        }
        /// <summary>
        /// EvaluationNote is independent of IsEvaluated, so clearing the bool leaves the note in
        /// place.
        /// </summary>
        [DataMember]
        public string EvaluationNote
        {
            get { return _evaluationNote; }
            set { _evaluationNote = value; }
        }        
    }
}
