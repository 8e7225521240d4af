/*
 * Holds one follow-up assessment as pass-through get/set properties for data contract
 * serialization, with no validation or derived values. Next to AssessmentRecord it is keyed by
 * RecordId instead of FollowUpId, stores Grade as a byte instead of a short, and adds Points1 and
 * Points2 strings for weight, score and height-weight. Moving data between the two types is a
 * field-by-field copy with type conversions. As with the other records, field initializers do not
 * run during deserialization, so absent members come back null or zero.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database {
	/// <summary>
	/// The contract name is the class name and its namespace comes from Database, so the wire shape
	/// follows the property names below.
	/// </summary>
	[DataContract()]
	public class FollowUpAssessment {
        private string _userId = string.Empty;
        /// <summary>
        /// RecordId is a plain string with no format check; string.Empty marks it unset until a
        /// caller assigns one.
        /// </summary>
        private string _recordId = string.Empty;
        private string _caseId = string.Empty;
        /// <summary>
        /// An unset follow-up date holds DefaultValue.DefaultValueForNullDate, since DateTime
        /// cannot be null.
        /// </summary>
        private DateTime _followUpDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Grade is a byte, 0 to 255. Copying a short Grade from AssessmentRecord needs an explicit
        /// cast, and in an unchecked context 300 becomes 44.
        /// </summary>
        private byte _grade = DefaultValue.DefaultValueForByte;
        private byte _age = DefaultValue.DefaultValueForByte;
        private string _actualAge = string.Empty;
        private decimal _weight = DefaultValue.DefaultValueForDecimal;
        private string _weightEvaluation1 = string.Empty;
        private string _weightEvaluation2 = string.Empty;
        /// <summary>
        /// The points values are strings, not numbers. Nothing here parses them or links them to
        /// Weight or Score.
        /// </summary>
        private string _weightPoints1 = string.Empty;
        private string _weightPoints2 = string.Empty;
        /// <summary>
        /// Score is decimal, so fractional values are held exactly.
        /// </summary>
        private decimal _score = DefaultValue.DefaultValueForDecimal;
        private string _scoreEvaluation1 = string.Empty;
        private string _scoreEvaluation2 = string.Empty;
        private string _scorePoints1 = string.Empty;
        private string _scorePoints2 = string.Empty;
        private string _heightWeightEvaluation1 = string.Empty;
        private string _heightWeightEvaluation2 = string.Empty;
        private string _heightWeightPoints1 = string.Empty;
        private string _heightWeightPoints2 = string.Empty;
        /// <summary>
        /// The clinical text fields accept any string, including empty, and impose no length limit.
        /// </summary>
        private string _treatmentDoctor = string.Empty;
        private string _riskFactors = string.Empty;
        private string _medicationCompliance = string.Empty;
        private string _medicationDuration = string.Empty;
        private string _abnormalStatus = string.Empty;
        private string _diagnosis = string.Empty;
        private string _treatmentAdvice = string.Empty;
        private string _referralStatus = string.Empty;
        private string _followUpUnitId = string.Empty;
        private string _followUpUnitName = string.Empty;
        private string _followUpDoctor = string.Empty;
        /// <summary>
        /// Appointment fields are independent of FollowUpDate; the class does not check that the
        /// appointment falls after the follow-up.
        /// </summary>
        private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        private string _appointmentPeriod = string.Empty;
        private string _appointmentDoctor = string.Empty;
        /// <summary>
        /// Status is an uninterpreted byte whose meaning is set by callers.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
		/// <summary>
		/// This member is serialized under the exact name last_modified, and callers must update it
		/// themselves.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
        /// <summary>
        /// Each DataMember is named after its property and is optional on input.
        /// </summary>
        [DataMember()]
        public string UserId { get { return _userId; } set { _userId = value; } }
        [DataMember()]
        public string RecordId { get { return _recordId; } set { _recordId = value; } }
        [DataMember()]
        public string CaseId { get { return _caseId; } set { _caseId = value; } }
        [DataMember()]
        public DateTime FollowUpDate { get { return _followUpDate; } set { _followUpDate = value; } }
        /// <summary>
        /// Serialized as a byte, so peers sending this member must keep it within 0 to 255 or
        /// deserialization fails.
        /// </summary>
        [DataMember()]
        public byte Grade { get { return _grade; } set { _grade = value; } }
        [DataMember()]
        public byte Age { get { return _age; } set { _age = value; } }
        [DataMember()]
        public string ActualAge { get { return _actualAge; } set { _actualAge = value; } }
        [DataMember()]
        public decimal Weight { get { return _weight; } set { _weight = value; } }
        [DataMember()]
        public string WeightEvaluation1 { get { return _weightEvaluation1; } set { _weightEvaluation1 = value; } }
        [DataMember()]
        public string WeightEvaluation2 { get { return _weightEvaluation2; } set { _weightEvaluation2 = value; } }
        /// <summary>
        /// Each points property is stored and sent exactly as given.
        /// </summary>
        [DataMember()]
        public string WeightPoints1 { get { return _weightPoints1; } set { _weightPoints1 = value; } }
        [DataMember()]
        public string WeightPoints2 { get { return _weightPoints2; } set { _weightPoints2 = value; } }
        [DataMember()]
        public decimal Score { get { return _score; } set { _score = value; } }
        [DataMember()]
        public string ScoreEvaluation1 { get { return _scoreEvaluation1; } set { _scoreEvaluation1 = value; } }
        [DataMember()]
        public string ScoreEvaluation2 { get { return _scoreEvaluation2; } set { _scoreEvaluation2 = value; } }
        [DataMember()]
        public string ScorePoints1 { get { return _scorePoints1; } set { _scorePoints1 = value; } }
        [DataMember()]
        public string ScorePoints2 { get { return _scorePoints2; } set { _scorePoints2 = value; } }
        [DataMember()]
        public string HeightWeightEvaluation1 { get { return _heightWeightEvaluation1; } set { _heightWeightEvaluation1 = value; } }
        [DataMember()]
        public string HeightWeightEvaluation2 { get { return _heightWeightEvaluation2; } set { _heightWeightEvaluation2 = value; } }
        [DataMember()]
        public string HeightWeightPoints1 { get { return _heightWeightPoints1; } set { _heightWeightPoints1 = value; } }
        [DataMember()]
        public string HeightWeightPoints2 { get { return _heightWeightPoints2; } set { _heightWeightPoints2 = value; } }
        [DataMember()]
        public string TreatmentDoctor { get { return _treatmentDoctor; } set { _treatmentDoctor = value; } }
        [DataMember()]
        public string RiskFactors { get { return _riskFactors; } set { _riskFactors = value; } }
        [DataMember()]
        public string MedicationCompliance { get { return _medicationCompliance; } set { _medicationCompliance = value; } }
        [DataMember()]
        public string MedicationDuration { get { return _medicationDuration; } set { _medicationDuration = value; } }
        [DataMember()]
        public string AbnormalStatus { get { return _abnormalStatus; } set { _abnormalStatus = value; } }
        [DataMember()]
        public string Diagnosis { get { return _diagnosis; } set { _diagnosis = value; } }
        [DataMember()]
        public string TreatmentAdvice { get { return _treatmentAdvice; } set { _treatmentAdvice = value; } }
        [DataMember()]
        public string ReferralStatus { get { return _referralStatus; } set { _referralStatus = value; } }
        [DataMember()]
        public string FollowUpUnitId { get { return _followUpUnitId; } set { _followUpUnitId = value; } }
        [DataMember()]
        public string FollowUpUnitName { get { return _followUpUnitName; } set { _followUpUnitName = value; } }
        [DataMember()]
        public string FollowUpDoctor { get { return _followUpDoctor; } set { _followUpDoctor = value; } }
        [DataMember()]
        public DateTime AppointmentDate { get { return _appointmentDate; } set { _appointmentDate = value; } }
        [DataMember()]
        public string AppointmentPeriod { get { return _appointmentPeriod; } set { _appointmentPeriod = value; } }
        [DataMember()]
        public string AppointmentDoctor { get { return _appointmentDoctor; } set { _appointmentDoctor = value; } }
        [DataMember()]
        public byte Status { get { return _status; } set { _status = value; } }
        [DataMember()]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }
        /// <summary>
        /// The last member passes its value through unchanged, like all the others.
        /// </summary>
        [DataMember()]
		public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	}
}
