/*
 * Carries one nursing round entry between layers as a serializable data object, with each value in
 * a private field exposed through a get/set property marked [DataMember]. Besides the identifier,
 * people and location fields, it holds free-text observations and five vital-sign readings as
 * decimals. No property reads or adjusts another. Pairs such as RoundTime and RoundTimeOnSite, or
 * systolic and diastolic pressure, are kept exactly as set, with no ordering or range checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name and namespace come from the class name and the CLR namespace Database
    /// because none are given, and member order on the wire is alphabetical because no Order is
    /// set. Renaming the class, its namespace or any property changes the contract seen by existing
    /// clients and stored data.
    /// </summary>
    [DataContract]
    public class NursingRoundRecord
    {
        /// <summary>
        /// Only construction through new runs the field initializers. When DataContractSerializer
        /// rebuilds an instance it bypasses constructors, so absent members come back as null,
        /// DateTime.MinValue, 0m or 0 instead of the initial values below.
        /// </summary>
        public NursingRoundRecord()
        {
        }

        /// <summary>
        /// String fields begin as string.Empty, which keeps new records free of null strings, but
        /// each setter accepts null unchanged.
        /// </summary>
        private string _recordId = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }

        private string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }

        private string _operatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }

        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _recordDate; }
            set { _recordDate = value; }
        }

        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        private string _recordRemark = string.Empty;
        [DataMember]
        public string RecordRemark
        {
            get { return _recordRemark; }
            set { _recordRemark = value; }
        }

        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        /// <summary>
        /// RoundId and CheckId are plain strings; no link to any other record is enforced here.
        /// </summary>
        private string _roundId = string.Empty;
        [DataMember]
        public string RoundId
        {
            get { return _roundId; }
            set { _roundId = value; }
        }

        private string _checkId = string.Empty;
        [DataMember]
        public string CheckId
        {
            get { return _checkId; }
            set { _checkId = value; }
        }

        private string _groupId = string.Empty;
        [DataMember]
        public string GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }

        /// <summary>
        /// RoundTime and RoundTimeOnSite are separate values that both start at
        /// DefaultValue.DefaultValueForNullDate, and nothing compares them or copies one to the
        /// other. Either may be unset while the other is filled, and an unset one must be detected
        /// by comparing with that member, since DateTime cannot be null.
        /// </summary>
        private DateTime _roundTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RoundTime
        {
            get { return _roundTime; }
            set { _roundTime = value; }
        }

        private DateTime _roundTimeOnSite = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RoundTimeOnSite
        {
            get { return _roundTimeOnSite; }
            set { _roundTimeOnSite = value; }
        }

        private string _roundPlace = string.Empty;
        [DataMember]
        public string RoundPlace
        {
            get { return _roundPlace; }
            set { _roundPlace = value; }
        }

        private string _roundType = string.Empty;
        [DataMember]
        public string RoundType
        {
            get { return _roundType; }
            set { _roundType = value; }
        }

        private string _roundPeriod = string.Empty;
        [DataMember]
        public string RoundPeriod
        {
            get { return _roundPeriod; }
            set { _roundPeriod = value; }
        }

        private string _leaderName = string.Empty;
        [DataMember]
        public string LeaderName
        {
            get { return _leaderName; }
            set { _leaderName = value; }
        }

        /// <summary>
        /// ldrid, zcrid, cyrid and lrrid are independent of the name fields around them, and
        /// nothing updates one from another. Their lower-case spellings are also their serialized
        /// names, so renaming them breaks the contract.
        /// </summary>
        private string _ldrid = string.Empty;
        [DataMember]
        public string ldrid
        {
            get { return _ldrid; }
            set { _ldrid = value; }
        }

        private string _attendingName = string.Empty;
        [DataMember]
        public string AttendingName
        {
            get { return _attendingName; }
            set { _attendingName = value; }
        }

        private string _zcrid = string.Empty;
        [DataMember]
        public string zcrid
        {
            get { return _zcrid; }
            set { _zcrid = value; }
        }

        private string _memberName = string.Empty;
        [DataMember]
        public string MemberName
        {
            get { return _memberName; }
            set { _memberName = value; }
        }

        private string _cyrid = string.Empty;
        [DataMember]
        public string cyrid
        {
            get { return _cyrid; }
            set { _cyrid = value; }
        }

        /// <summary>
        /// HospitalNumber, WardNumber and BedNumber are strings, so leading zeros or letters are
        /// kept as entered. They also sort as text rather than as numbers; for example "10" sorts
        /// before "9" in an ordinal comparison.
        /// </summary>
        private string _hospitalNumber = string.Empty;
        [DataMember]
        public string HospitalNumber
        {
            get { return _hospitalNumber; }
            set { _hospitalNumber = value; }
        }

        private string _wardNumber = string.Empty;
        [DataMember]
        public string WardNumber
        {
            get { return _wardNumber; }
            set { _wardNumber = value; }
        }

        private string _bedNumber = string.Empty;
        [DataMember]
        public string BedNumber
        {
            get { return _bedNumber; }
            set { _bedNumber = value; }
        }

        private string _conditionLevel = string.Empty;
        [DataMember]
        public string ConditionLevel
        {
            get { return _conditionLevel; }
            set { _conditionLevel = value; }
        }

        private string _nursingGrade = string.Empty;
        [DataMember]
        public string NursingGrade
        {
            get { return _nursingGrade; }
            set { _nursingGrade = value; }
        }

        private string _currentCondition = string.Empty;
        [DataMember]
        public string CurrentCondition
        {
            get { return _currentCondition; }
            set { _currentCondition = value; }
        }

        private string _treatmentProcess = string.Empty;
        [DataMember]
        public string TreatmentProcess
        {
            get { return _treatmentProcess; }
            set { _treatmentProcess = value; }
        }

        /// <summary>
        /// Vital signs are decimal, so readings such as 36.5 are held exactly without binary
        /// rounding. All start at DefaultValue.DefaultValueForDecimal, and the setters take any
        /// value, including negatives, without a range check.
        /// </summary>
        private decimal _temperature = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Temperature
        {
            get { return _temperature; }
            set { _temperature = value; }
        }

        private decimal _respiration = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Respiration
        {
            get { return _respiration; }
            set { _respiration = value; }
        }

        /// <summary>
        /// Systolic and diastolic pressure are stored separately: a reading written as 120/80 is
        /// set as BloodPressureSystolic = 120 and BloodPressureDiastolic = 80. Nothing here checks
        /// that the first exceeds the second.
        /// </summary>
        private decimal _bloodPressureSystolic = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal BloodPressureSystolic
        {
            get { return _bloodPressureSystolic; }
            set { _bloodPressureSystolic = value; }
        }

        private decimal _bloodPressureDiastolic = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal BloodPressureDiastolic
        {
            get { return _bloodPressureDiastolic; }
            set { _bloodPressureDiastolic = value; }
        }

        private decimal _pulse = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Pulse
        {
            get { return _pulse; }
            set { _pulse = value; }
        }

        private string _nursingProblem = string.Empty;
        [DataMember]
        public string NursingProblem
        {
            get { return _nursingProblem; }
            set { _nursingProblem = value; }
        }

        private string _nursingMeasure = string.Empty;
        [DataMember]
        public string NursingMeasure
        {
            get { return _nursingMeasure; }
            set { _nursingMeasure = value; }
        }

        private string _nursingGoal = string.Empty;
        [DataMember]
        public string NursingGoal
        {
            get { return _nursingGoal; }
            set { _nursingGoal = value; }
        }

        /// <summary>
        /// NursingEffect and NurseAssessment are independent text fields; neither is computed from
        /// NursingProblem, NursingMeasure or NursingGoal.
        /// </summary>
        private string _nursingEffect = string.Empty;
        [DataMember]
        public string NursingEffect
        {
            get { return _nursingEffect; }
            set { _nursingEffect = value; }
        }

        private string _supplement = string.Empty;
        [DataMember]
        public string Supplement
        {
            get { return _supplement; }
            set { _supplement = value; }
        }

        private string _nurseAssessment = string.Empty;
        [DataMember]
        public string NurseAssessment
        {
            get { return _nurseAssessment; }
            set { _nurseAssessment = value; }
        }

        private string _remarkNote = string.Empty;
        [DataMember]
        public string RemarkNote
        {
            get { return _remarkNote; }
            set { _remarkNote = value; }
        }

        private string _entryPerson = string.Empty;
        [DataMember]
        public string EntryPerson
        {
            get { return _entryPerson; }
            set { _entryPerson = value; }
        }

        private string _lrrid = string.Empty;
        [DataMember]
        public string lrrid
        {
            get { return _lrrid; }
            set { _lrrid = value; }
        }

        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// StateCode holds 0 to 255 as a byte. Assigning a larger int needs an explicit cast, which
        /// wraps in an unchecked context, so 256 becomes 0.
        /// </summary>
        private byte _stateCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte StateCode
        {
            get { return _stateCode; }
            set { _stateCode = value; }
        }

        /// <summary>
        /// Only its setter changes last_modified, and no other property touches it, so callers
        /// saving a changed record must set it themselves.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
