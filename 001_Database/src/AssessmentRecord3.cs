/*
 * Carries one assessment record as a flat data-contract object. It holds identity keys, the date
 * and age, and a metric with current, prior and reference values and stage codes. It also holds
 * body measurements, byte scores for five areas with matching Detail text, evaluation and advice
 * text, batch and review data, and audit stamps for creation, update and submission. Each property
 * only reads or writes its own private field, so totals, counts and pending flags hold whatever
 * the caller last set and are not recomputed from other members. DataContractSerializer reads and
 * writes every property marked DataMember.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	[DataContract]
	public class AssessmentRecord3
	{
		/// <summary>
		/// String fields begin as string.Empty only when constructed with new. Assigning null, or
		/// deserializing without the member, leaves null, so readers that call string methods on
		/// these must allow for it.
		/// </summary>
		private string _userId = string.Empty;
		private string _batchId = string.Empty;
		private string _childId = string.Empty;
		private string _medicalExamId = string.Empty;
		/// <summary>
		/// Date fields start at DefaultValue.DefaultValueForNullDate when built with new. After
		/// DataContractSerializer deserialization a missing date is DateTime.MinValue instead,
		/// which matches the constant only if the constant is MinValue.
		/// </summary>
		private DateTime _date = DefaultValue.DefaultValueForNullDate;
		private byte _age = DefaultValue.DefaultValueForByte;
		private byte _metric = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Decimal fields start at DefaultValueForDecimal. Decimal keeps the scale it was given, so
		/// 1.50 and 1.5 compare equal but can print differently when these values are shown.
		/// </summary>
		private decimal _metricValue = DefaultValue.DefaultValueForDecimal;
		private string _stageCode = string.Empty;
		private decimal _priorMetricValue = DefaultValue.DefaultValueForDecimal;
		private string _priorStageCode = string.Empty;
		private decimal _referenceMetric = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// BirthDate is held as a string, not a DateTime, so no parsing or validation happens here
		/// and its format is whatever the caller stored.
		/// </summary>
		private string _birthDate = string.Empty;
		private decimal _height = DefaultValue.DefaultValueForDecimal;
		private decimal _weight = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The five area scores are bytes limited to 0 to 255. Total is a decimal set on its own,
		/// so changing a score does not update Total, and a value stored in Total is not capped at
		/// 255.
		/// </summary>
		private byte _dental = DefaultValue.DefaultValueForByte;
		private byte _address = DefaultValue.DefaultValueForByte;
		private byte _sleep = DefaultValue.DefaultValueForByte;
		private byte _diet = DefaultValue.DefaultValueForByte;
		private byte _lifestyle = DefaultValue.DefaultValueForByte;
		private decimal _total = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// Count is an int starting at DefaultValueForInt. Nothing here ties it to the five area
		/// scores or to Total.
		/// </summary>
		private int _count = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Both pending flags start false via new bool() and change only through their setters,
		/// never as a side effect of setting the evaluation or detail text.
		/// </summary>
		private bool _hasDetailPending = new bool();
		private bool _isEvaluationPending = new bool();
		private string _evaluationResult = string.Empty;
		private string _evaluationNote = string.Empty;
		private string _advice = string.Empty;
		private string _detailDental = string.Empty;
		private string _detailAddress = string.Empty;
		private string _detailSleep = string.Empty;
		private string _detailDiet = string.Empty;
		private string _detailLifestyle = string.Empty;
		private string _flagField = string.Empty;
		private string _batchUnitId = string.Empty;
		private string _batchUnit = string.Empty;
		private string _batchPhysician = string.Empty;
		/// <summary>
		/// ReviewDate and ReviewPhysician are independent, so a physician can be set while the date
		/// still holds its starting value.
		/// </summary>
		private DateTime _reviewDate = DefaultValue.DefaultValueForNullDate;
		private string _reviewPhysician = string.Empty;
		private string _remarks = string.Empty;
		private string _unitId = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _createdByName = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		private string _updatedByName = string.Empty;
		private DateTime _submittedDate = DefaultValue.DefaultValueForNullDate;
		private string _submittedByName = string.Empty;
		private string _machineId = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		/// <summary>
		/// The constructor does nothing; every field takes its starting value from its initializer
		/// above.
		/// </summary>
		public AssessmentRecord3() {
		}
		
		/// <summary>
		/// DataContractSerializer writes members that have no Order in alphabetical order of their
		/// names, not in declaration order. Moving properties around in the class therefore does
		/// not change the serialized layout.
		/// </summary>
		[DataMember]
		public string UserId {
			get {
				return _userId;
			}
			set {
				_userId = value;
			}
		}
		
		[DataMember]
		public string BatchId {
			get {
				return _batchId;
			}
			set {
				_batchId = value;
			}
		}
		
		[DataMember]
		public string ChildId {
			get {
				return _childId;
			}
			set {
				_childId = value;
			}
		}
		
		[DataMember]
		public string MedicalExamId {
			get {
				return _medicalExamId;
			}
			set {
				_medicalExamId = value;
			}
		}
		
		[DataMember]
		public DateTime Date {
			get {
				return _date;
			}
			set {
				_date = value;
			}
		}
		
		[DataMember]
		public byte Age {
			get {
				return _age;
			}
			set {
				_age = value;
			}
		}
		
		[DataMember]
		public byte Metric {
			get {
				return _metric;
			}
			set {
				_metric = value;
			}
		}
		
		[DataMember]
		public decimal MetricValue {
			get {
				return _metricValue;
			}
			set {
				_metricValue = value;
			}
		}
		
		[DataMember]
		public string StageCode {
			get {
				return _stageCode;
			}
			set {
				_stageCode = value;
			}
		}
		
		[DataMember]
		public decimal PriorMetricValue {
			get {
				return _priorMetricValue;
			}
			set {
				_priorMetricValue = value;
			}
		}
		
		[DataMember]
		public string PriorStageCode {
			get {
				return _priorStageCode;
			}
			set {
				_priorStageCode = value;
			}
		}
		
		[DataMember]
		public decimal ReferenceMetric {
			get {
				return _referenceMetric;
			}
			set {
				_referenceMetric = value;
			}
		}
		
		[DataMember]
		public string BirthDate {
			get {
				return _birthDate;
			}
			set {
				_birthDate = value;
			}
		}
		
		[DataMember]
		public decimal Height {
			get {
				return _height;
			}
			set {
				_height = value;
			}
		}
		
		[DataMember]
		public decimal Weight {
			get {
				return _weight;
			}
			set {
				_weight = value;
			}
		}
		
		/// <summary>
		/// Dental through Lifestyle are byte scores here, while DetailDental through
		/// DetailLifestyle hold text. The setters keep no link between a score and its text, so
		/// either can be changed alone.
		/// </summary>
		[DataMember]
		public byte Dental {
			get {
				return _dental;
			}
			set {
				_dental = value;
			}
		}
		
		[DataMember]
		public byte Address {
			get {
				return _address;
			}
			set {
				_address = value;
			}
		}
		
		[DataMember]
		public byte Sleep {
			get {
				return _sleep;
			}
			set {
				_sleep = value;
			}
		}
		
		[DataMember]
		public byte Diet {
			get {
				return _diet;
			}
			set {
				_diet = value;
			}
		}
		
		[DataMember]
		public byte Lifestyle {
			get {
				return _lifestyle;
			}
			set {
				_lifestyle = value;
			}
		}
		
		[DataMember]
		public decimal Total {
			get {
				return _total;
			}
			set {
				_total = value;
			}
		}
		
		[DataMember]
		public int Count {
			get {
				return _count;
			}
			set {
				_count = value;
			}
		}
		
		[DataMember]
		public bool HasDetailPending {
			get {
				return _hasDetailPending;
			}
			set {
				_hasDetailPending = value;
			}
		}
		
		[DataMember]
		public bool IsEvaluationPending {
			get {
				return _isEvaluationPending;
			}
			set {
				_isEvaluationPending = value;
			}
		}
		
		[DataMember]
		public string EvaluationResult {
			get {
				return _evaluationResult;
			}
			set {
				_evaluationResult = value;
			}
		}
		
		[DataMember]
		public string EvaluationNote {
			get {
				return _evaluationNote;
			}
			set {
				_evaluationNote = value;
			}
		}
		
		[DataMember]
		public string Advice {
			get {
				return _advice;
			}
			set {
				_advice = value;
			}
		}
		
		[DataMember]
		public string DetailDental {
			get {
				return _detailDental;
			}
			set {
				_detailDental = value;
			}
		}
		
		[DataMember]
		public string DetailAddress {
			get {
				return _detailAddress;
			}
			set {
				_detailAddress = value;
			}
		}
		
		[DataMember]
		public string DetailSleep {
			get {
				return _detailSleep;
			}
			set {
				_detailSleep = value;
			}
		}
		
		[DataMember]
		public string DetailDiet {
			get {
				return _detailDiet;
			}
			set {
				_detailDiet = value;
			}
		}
		
		[DataMember]
		public string DetailLifestyle {
			get {
				return _detailLifestyle;
			}
			set {
				_detailLifestyle = value;
			}
		}
		
		[DataMember]
		public string FlagField {
			get {
				return _flagField;
			}
			set {
				_flagField = value;
			}
		}
		
		[DataMember]
		public string BatchUnitId {
			get {
				return _batchUnitId;
			}
			set {
				_batchUnitId = value;
			}
		}
		
		[DataMember]
		public string BatchUnit {
			get {
				return _batchUnit;
			}
			set {
				_batchUnit = value;
			}
		}
		
		[DataMember]
		public string BatchPhysician {
			get {
				return _batchPhysician;
			}
			set {
				_batchPhysician = value;
			}
		}
		
		[DataMember]
		public DateTime ReviewDate {
			get {
				return _reviewDate;
			}
			set {
				_reviewDate = value;
			}
		}
		
		[DataMember]
		public string ReviewPhysician {
			get {
				return _reviewPhysician;
			}
			set {
				_reviewPhysician = value;
			}
		}
		
		[DataMember]
		public string Remarks {
			get {
				return _remarks;
			}
			set {
				_remarks = value;
			}
		}
		
		[DataMember]
		public string UnitId {
			get {
				return _unitId;
			}
			set {
				_unitId = value;
			}
		}
		
		/// <summary>
		/// Status is a raw byte. The class gives its codes no names and accepts any value from 0 to
		/// 255.
		/// </summary>
		[DataMember]
		public byte Status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
		
		/// <summary>
		/// The Created, Updated and Submitted date and name pairs are independent members. No
		/// setter stamps a date when a name is set, or the other way round, so callers must set
		/// both.
		/// </summary>
		[DataMember]
		public DateTime CreatedDate {
			get {
				return _createdDate;
			}
			set {
				_createdDate = value;
			}
		}
		
		[DataMember]
		public string CreatedByName {
			get {
				return _createdByName;
			}
			set {
				_createdByName = value;
			}
		}
		
		[DataMember]
		public DateTime UpdatedDate {
			get {
				return _updatedDate;
			}
			set {
				_updatedDate = value;
			}
		}
		
		[DataMember]
		public string UpdatedByName {
			get {
				return _updatedByName;
			}
			set {
				_updatedByName = value;
			}
		}
		
		[DataMember]
		public DateTime SubmittedDate {
			get {
				return _submittedDate;
			}
			set {
				_submittedDate = value;
			}
		}
		
		[DataMember]
		public string SubmittedByName {
			get {
				return _submittedByName;
			}
			set {
				_submittedByName = value;
			}
		}
		
		[DataMember]
		public string MachineId {
			get {
				return _machineId;
			}
			set {
				_machineId = value;
			}
		}
		
		/// <summary>
		/// The property keeps the lower-case name last_modified, and DataMember uses that name for
		/// the element. Renaming it would change the element that existing serialized data expects.
		/// </summary>
		[DataMember]
		public DateTime last_modified {
			get {
				return _last_modified;
			}
			set {
				_last_modified = value;
			}
		}
	}
}
