/*
 * Holds one assessment visit as a flat set of private fields, each exposed through a get/set
 * property marked for data contract serialization. No property validates, converts or derives
 * anything, so whatever a caller assigns is stored and sent unchanged, and any rules about valid
 * values live in the code that fills or reads the record. Fields start at string.Empty, false or a
 * DefaultValue constant, but DataContractSerializer builds objects without running constructors or
 * field initializers. Members missing from incoming data therefore arrive as null or the type's
 * zero value instead. Several text readings sit beside bool flags, and the class never keeps a
 * reading and its flag in step.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database {
	/// <summary>
	/// With no Name or Namespace given, the contract is named after the class and its namespace
	/// comes from the CLR namespace Database, so renaming or moving the class changes what peers
	/// must send.
	/// </summary>
	[DataContract()]
	public class AssessmentRecord {		
		/// <summary>
		/// Identifiers are plain strings with no format or uniqueness check. In memory,
		/// string.Empty marks an unset value, but after deserialization an absent member is null
		/// instead, so readers should handle both.
		/// </summary>
		private string _userId = string.Empty;
		private string _followUpId = string.Empty;
		private string _caseId = string.Empty;
		/// <summary>
		/// DateTime cannot be null, so an unset date holds DefaultValue.DefaultValueForNullDate.
		/// Telling whether a date was entered means comparing it with that same constant.
		/// </summary>
		private DateTime _followUpDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Age is a byte, range 0 to 255. Assigning an int needs an explicit cast, and in an
		/// unchecked context 256 wraps to 0.
		/// </summary>
		private byte _age = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Grade and ClinicalGrade are short here, while FollowUpAssessment holds Grade as a byte,
		/// so copying a grade between the two types needs a narrowing cast.
		/// </summary>
		private short _grade = DefaultValue.DefaultValueForInt16;
		/// <summary>
		/// ActualAge is free text stored beside the numeric Age, and nothing keeps the two
		/// consistent.
		/// </summary>
		private string _actualAge = string.Empty;
		private short _clinicalGrade = DefaultValue.DefaultValueForInt16;
		private string _clinicalActualAge = string.Empty;
		/// <summary>
		/// Score and Weight are decimal, so values such as 0.1 are held exactly rather than rounded
		/// as with double.
		/// </summary>
		private decimal _score = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The suffixes 1, 2 and 6 are part of both the member names and the wire names. No 3 to 5
		/// members exist, so adding one means adding a new field and property pair.
		/// </summary>
		private string _scoreEvaluation1 = string.Empty;
		private string _scoreEvaluation2 = string.Empty;
		private string _scoreEvaluation6 = string.Empty;
		private decimal _weight = DefaultValue.DefaultValueForDecimal;
		private string _weightEvaluation1 = string.Empty;
		private string _weightEvaluation2 = string.Empty;
		private string _weightEvaluation6 = string.Empty;
		private string _heightWeightEvaluation1 = string.Empty;
		private string _heightWeightEvaluation2 = string.Empty;
		private string _heightWeightEvaluation6 = string.Empty;
		/// <summary>
		/// The free-text assessment fields carry no length or content limit in this class.
		/// </summary>
		private string _physicalExamAssessment = string.Empty;
		private string _dietMethod = string.Empty;
		private string _medicationStatus = string.Empty;
		private string _abnormalStatus = string.Empty;
		private string _emergencyCheck = string.Empty;
		private string _mentalEvaluation = string.Empty;
		private string _otherExam = string.Empty;
		private string _comprehensiveEvaluation = string.Empty;
		private string _interventionMeasures = string.Empty;
		private string _symptoms = string.Empty;
		/// <summary>
		/// Appointment dates follow the same unset-date convention as FollowUpDate.
		/// </summary>
		private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
		private string _appointmentPeriod = string.Empty;
		private string _appointmentDoctor = string.Empty;
		private string _followUpUnitId = string.Empty;
		private string _followUpUnitName = string.Empty;
		private string _followUpDoctor = string.Empty;
		/// <summary>
		/// Status is a bare byte with no enum, and this class defines no meaning for its values.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		/// <summary>
		/// The audit fields are not stamped by the class. Whoever saves or deletes a record must
		/// set the dates and names, otherwise they keep their initial values.
		/// </summary>
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _createdByName = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		private string _updatedByName = string.Empty;
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		private string _deletedById = string.Empty;
		private string _deletedByName = string.Empty;
		/// <summary>
		/// Because members are named after their properties, this one goes over the wire exactly as
		/// last_modified.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _periodId = string.Empty;
		/// <summary>
		/// The lybsc_ members keep their lowercase names, and those names are also their serialized
		/// member names, so changing one changes the contract.
		/// </summary>
		private string _lybsc_zz = string.Empty;
        private string _observationQuestion = string.Empty;
		private string _observationSurvey = string.Empty;
		private string _observationHistory = string.Empty;
		private string _observationOther = string.Empty;
        private string _lybsc_stjc_sfy = string.Empty;
		private string _lybsc_stjc_tfy = string.Empty;
		private string _lybsc_stjc_rlfy = string.Empty;
		/// <summary>
		/// Exam results, blood sugar and blood pressure are kept as strings, not numbers. Any
		/// parsing or range check happens outside this class, and an empty string means nothing was
		/// entered.
		/// </summary>
		private string _eyeExamResult = string.Empty;
		private string _lybsc_fww_tt = string.Empty;
		private string _lybsc_fww_szzc = string.Empty;
		private string _bloodSugarFasting = string.Empty;
		private string _bloodSugarPostprandial = string.Empty;
		private string _bloodPressureSystolic = string.Empty;
		private string _bloodPressureDiastolic = string.Empty;
		private string _abnormalIndicators = string.Empty;
		private string _lybsc_qt = string.Empty;
		private string _lybsc_qt_mx = string.Empty;
		private string _lybsc_cl = string.Empty;
        /// <summary>
        /// Each bool flag defaults to false, and a flag missing from incoming data also
        /// deserializes as false, so for these members the initializer and the deserializer agree.
        /// </summary>
        private bool _lybsc_stjc_sfy_yc = false;
		private bool _lybsc_stjc_tfy_yc = false;
		private bool _lybsc_stjc_rlfy_yc = false;
		private bool _eyeExamResultAbnormal = false;
		private bool _lybsc_fww_tt_yc = false;
		private bool _lybsc_fww_szzc_yc = false;
		private bool _bloodSugarFastingAbnormal = false;
		private bool _bloodSugarPostprandialAbnormal = false;
		private bool _bloodPressureSystolicAbnormal = false;
		private bool _bloodPressureDiastolicAbnormal = false;
		private bool _abnormalIndicatorsFlag = false;
		/// <summary>
		/// This field comes after the flags, but declaration order does not affect the wire.
		/// Without Order values, DataContractSerializer writes members in alphabetical order of
		/// their names.
		/// </summary>
		private string _lybsc_clcs = string.Empty;
		
		/// <summary>
		/// Each DataMember takes its property name as its wire name. IsRequired defaults to false,
		/// so a sender that omits a member is accepted and the property takes the type's zero
		/// value.
		/// </summary>
		[DataMember()]
		public string UserId { get { return _userId; } set { _userId = value; } }
		[DataMember()]
		public string FollowUpId { get { return _followUpId; } set { _followUpId = value; } }
		[DataMember()]
		public string CaseId { get { return _caseId; } set { _caseId = value; } }
		[DataMember()]
		public DateTime FollowUpDate { get { return _followUpDate; } set { _followUpDate = value; } }
		[DataMember()]
		public byte Age { get { return _age; } set { _age = value; } }
		/// <summary>
		/// Grade is serialized as a short here, so a peer expecting FollowUpAssessment's byte Grade
		/// cannot hold negative values or values above 255.
		/// </summary>
		[DataMember()]
		public short Grade { get { return _grade; } set { _grade = value; } }
		[DataMember()]
		public string ActualAge { get { return _actualAge; } set { _actualAge = value; } }
		[DataMember()]
		public short ClinicalGrade { get { return _clinicalGrade; } set { _clinicalGrade = value; } }
		[DataMember()]
		public string ClinicalActualAge { get { return _clinicalActualAge; } set { _clinicalActualAge = value; } }
		[DataMember()]
		public decimal Score { get { return _score; } set { _score = value; } }
		/// <summary>
		/// Score evaluations are strings set independently of Score; changing Score does not
		/// refresh them.
		/// </summary>
		[DataMember()]
		public string ScoreEvaluation1 { get { return _scoreEvaluation1; } set { _scoreEvaluation1 = value; } }
		[DataMember()]
		public string ScoreEvaluation2 { get { return _scoreEvaluation2; } set { _scoreEvaluation2 = value; } }
		[DataMember()]
		public string ScoreEvaluation6 { get { return _scoreEvaluation6; } set { _scoreEvaluation6 = value; } }
		[DataMember()]
		public decimal Weight { get { return _weight; } set { _weight = value; } }
		[DataMember()]
		public string WeightEvaluation1 { get { return _weightEvaluation1; } set { _weightEvaluation1 = value; } }
		[DataMember()]
		public string WeightEvaluation2 { get { return _weightEvaluation2; } set { _weightEvaluation2 = value; } }
		[DataMember()]
		public string WeightEvaluation6 { get { return _weightEvaluation6; } set { _weightEvaluation6 = value; } }
		[DataMember()]
		public string HeightWeightEvaluation1 { get { return _heightWeightEvaluation1; } set { _heightWeightEvaluation1 = value; } }
		[DataMember()]
		public string HeightWeightEvaluation2 { get { return _heightWeightEvaluation2; } set { _heightWeightEvaluation2 = value; } }
		[DataMember()]
		public string HeightWeightEvaluation6 { get { return _heightWeightEvaluation6; } set { _heightWeightEvaluation6 = value; } }
		[DataMember()]
		public string PhysicalExamAssessment { get { return _physicalExamAssessment; } set { _physicalExamAssessment = value; } }
		[DataMember()]
		public string DietMethod { get { return _dietMethod; } set { _dietMethod = value; } }
		[DataMember()]
		public string MedicationStatus { get { return _medicationStatus; } set { _medicationStatus = value; } }
		[DataMember()]
		public string AbnormalStatus { get { return _abnormalStatus; } set { _abnormalStatus = value; } }
		[DataMember()]
		public string EmergencyCheck { get { return _emergencyCheck; } set { _emergencyCheck = value; } }
		[DataMember()]
		public string MentalEvaluation { get { return _mentalEvaluation; } set { _mentalEvaluation = value; } }
		[DataMember()]
		public string OtherExam { get { return _otherExam; } set { _otherExam = value; } }
		[DataMember()]
		public string ComprehensiveEvaluation { get { return _comprehensiveEvaluation; } set { _comprehensiveEvaluation = value; } }
		[DataMember()]
		public string InterventionMeasures { get { return _interventionMeasures; } set { _interventionMeasures = value; } }
		[DataMember()]
		public string Symptoms { get { return _symptoms; } set { _symptoms = value; } }
		[DataMember()]
		public DateTime AppointmentDate { get { return _appointmentDate; } set { _appointmentDate = value; } }
		[DataMember()]
		public string AppointmentPeriod { get { return _appointmentPeriod; } set { _appointmentPeriod = value; } }
		[DataMember()]
		public string AppointmentDoctor { get { return _appointmentDoctor; } set { _appointmentDoctor = value; } }
		[DataMember()]
		public string FollowUpUnitId { get { return _followUpUnitId; } set { _followUpUnitId = value; } }
		[DataMember()]
		public string FollowUpUnitName { get { return _followUpUnitName; } set { _followUpUnitName = value; } }
		[DataMember()]
		public string FollowUpDoctor { get { return _followUpDoctor; } set { _followUpDoctor = value; } }
		[DataMember()]
		public byte Status { get { return _status; } set { _status = value; } }
		[DataMember()]
		public string UnitId { get { return _unitId; } set { _unitId = value; } }
		[DataMember()]
		public DateTime CreatedDate { get { return _createdDate; } set { _createdDate = value; } }
		[DataMember()]
		public string CreatedByName { get { return _createdByName; } set { _createdByName = value; } }
		[DataMember()]
		public DateTime UpdatedDate { get { return _updatedDate; } set { _updatedDate = value; } }
		[DataMember()]
		public string UpdatedByName { get { return _updatedByName; } set { _updatedByName = value; } }
		/// <summary>
		/// A deleted record still carries every other field; DeletedDate, DeletedById and
		/// DeletedByName are set only by callers and are not checked against Status.
		/// </summary>
		[DataMember()]
		public DateTime DeletedDate { get { return _deletedDate; } set { _deletedDate = value; } }
		[DataMember()]
		public string DeletedById { get { return _deletedById; } set { _deletedById = value; } }
		[DataMember()]
		public string DeletedByName { get { return _deletedByName; } set { _deletedByName = value; } }
		[DataMember()]
		public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
		[DataMember()]
		public string PeriodId { get { return _periodId; } set { _periodId = value; } }
		/// <summary>
		/// The property keeps the field's lowercase name, which becomes its wire name.
		/// </summary>
		[DataMember()]
		public string lybsc_zz { get { return _lybsc_zz; } set { _lybsc_zz = value; } }
		[DataMember()]
		public string ObservationQuestion { get { return _observationQuestion; } set { _observationQuestion = value; } }
		[DataMember()]
		public string ObservationSurvey { get { return _observationSurvey; } set { _observationSurvey = value; } }
		[DataMember()]
		public string ObservationHistory { get { return _observationHistory; } set { _observationHistory = value; } }
		[DataMember()]
		public string ObservationOther { get { return _observationOther; } set { _observationOther = value; } }
		[DataMember()]
		public string lybsc_stjc_sfy { get { return _lybsc_stjc_sfy; } set { _lybsc_stjc_sfy = value; } }
		[DataMember()]
		public string lybsc_stjc_tfy { get { return _lybsc_stjc_tfy; } set { _lybsc_stjc_tfy = value; } }
		[DataMember()]
		public string lybsc_stjc_rlfy { get { return _lybsc_stjc_rlfy; } set { _lybsc_stjc_rlfy = value; } }
		[DataMember()]
		public string EyeExamResult { get { return _eyeExamResult; } set { _eyeExamResult = value; } }
		[DataMember()]
		public string lybsc_fww_tt { get { return _lybsc_fww_tt; } set { _lybsc_fww_tt = value; } }
		[DataMember()]
		public string lybsc_fww_szzc { get { return _lybsc_fww_szzc; } set { _lybsc_fww_szzc = value; } }
		[DataMember()]
		public string BloodSugarFasting { get { return _bloodSugarFasting; } set { _bloodSugarFasting = value; } }
		[DataMember()]
		public string BloodSugarPostprandial { get { return _bloodSugarPostprandial; } set { _bloodSugarPostprandial = value; } }
		[DataMember()]
		public string BloodPressureSystolic { get { return _bloodPressureSystolic; } set { _bloodPressureSystolic = value; } }
		[DataMember()]
		public string BloodPressureDiastolic { get { return _bloodPressureDiastolic; } set { _bloodPressureDiastolic = value; } }
		[DataMember()]
		public string AbnormalIndicators { get { return _abnormalIndicators; } set { _abnormalIndicators = value; } }
		[DataMember()]
		public string lybsc_qt { get { return _lybsc_qt; } set { _lybsc_qt = value; } }
		[DataMember()]
		public string lybsc_qt_mx { get { return _lybsc_qt_mx; } set { _lybsc_qt_mx = value; } }
        [DataMember()]
		public string lybsc_cl { get { return _lybsc_cl; } set { _lybsc_cl = value; } }
        /// <summary>
        /// These flags are not derived from the matching string readings, so a caller can set a
        /// flag without a reading or a reading without a flag.
        /// </summary>
        [DataMember()]
		public bool lybsc_stjc_sfy_yc { get { return _lybsc_stjc_sfy_yc; } set { _lybsc_stjc_sfy_yc = value; } }
		[DataMember()]
		public bool lybsc_stjc_tfy_yc { get { return _lybsc_stjc_tfy_yc; } set { _lybsc_stjc_tfy_yc = value; } }
		[DataMember()]
		public bool lybsc_stjc_rlfy_yc { get { return _lybsc_stjc_rlfy_yc; } set { _lybsc_stjc_rlfy_yc = value; } }
		[DataMember()]
		public bool EyeExamResultAbnormal { get { return _eyeExamResultAbnormal; } set { _eyeExamResultAbnormal = value; } }
		[DataMember()]
		public bool lybsc_fww_tt_yc { get { return _lybsc_fww_tt_yc; } set { _lybsc_fww_tt_yc = value; } }
		[DataMember()]
		public bool lybsc_fww_szzc_yc { get { return _lybsc_fww_szzc_yc; } set { _lybsc_fww_szzc_yc = value; } }
		[DataMember()]
		public bool BloodSugarFastingAbnormal { get { return _bloodSugarFastingAbnormal; } set { _bloodSugarFastingAbnormal = value; } }
		[DataMember()]
		public bool BloodSugarPostprandialAbnormal { get { return _bloodSugarPostprandialAbnormal; } set { _bloodSugarPostprandialAbnormal = value; } }
		[DataMember()]
		public bool BloodPressureSystolicAbnormal { get { return _bloodPressureSystolicAbnormal; } set { _bloodPressureSystolicAbnormal = value; } }
		[DataMember()]
		public bool BloodPressureDiastolicAbnormal { get { return _bloodPressureDiastolicAbnormal; } set { _bloodPressureDiastolicAbnormal = value; } }
		/// <summary>
		/// AbnormalIndicatorsFlag ends in "Flag" rather than "Abnormal" like the other flags, so
		/// code that finds flags by name pattern will not match it.
		/// </summary>
		[DataMember()]
		public bool AbnormalIndicatorsFlag { get { return _abnormalIndicatorsFlag; } set { _abnormalIndicatorsFlag = value; } }        
		/// <summary>
		/// This is the last member, and like the others it simply passes its value through.
		/// </summary>
		[DataMember()]
		public string lybsc_clcs { get { return _lybsc_clcs; } set { _lybsc_clcs = value; } }
	}
}
