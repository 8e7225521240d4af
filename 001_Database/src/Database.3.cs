/*
 * Six plain data-contract classes that carry records between this program and a serializer such as
 * DataContractSerializer, in the shared contract namespace declared on each type. Each class pairs
 * a private backing field with a public property, and each property is a data member, so the wire
 * shape is fixed entirely by the attributes. All six open with the same log block (LogId through
 * UserId) and all six close with RecordState and last_modified. The three photo classes share a
 * second block made of Target, dybid, ImageUrl and imgbase. No class holds logic, validates input
 * or depends on another class.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	#region FollowUpDetail
	/// <summary>
	/// The contract name here is set explicitly, so renaming the C# class does not change the wire
	/// type name; changing the Name string does, and it breaks any peer that still expects the old
	/// name.
	/// </summary>
	[DataContract(Name = "rz_sj_myzd_sfb_mx", Namespace = "http://schemas.datacontract.org/2004/07/db")] 
	public class FollowUpDetail
	{
		/// <summary>
		/// These initializers give a new instance non-null strings and the shared default dates.
		/// They only apply when the object is built with new.
		/// </summary>
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		/// <summary>
		/// Every date field starts at DefaultValue.DefaultValueForNullDate rather than
		/// default(DateTime). Code that tests for "no date" should compare against that same
		/// constant, not against DateTime.MinValue.
		/// </summary>
		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _entityId = string.Empty;
		private string _followUpId = string.Empty;
		/// <summary>
		/// No wire name is given for this member's property, so the property name itself, datatype,
		/// is the element name.
		/// </summary>
		private string _datatype = string.Empty;
		private string _basicCondition = string.Empty;
		private string _currentSymptoms = string.Empty;
		private string _examStatus = string.Empty;
		private DateTime _examTime = DefaultValue.DefaultValueForNullDate;
		private string _examResult = string.Empty;
		private string _examConclusion = string.Empty;
		private string _medicineName = string.Empty;
		private string _medicineDose = string.Empty;
		private string _medicineFrequency = string.Empty;
		private DateTime _medicineStartTime = DefaultValue.DefaultValueForNullDate;
		private string _medicineStop = string.Empty;
		private DateTime _medicineStopTime = DefaultValue.DefaultValueForNullDate;
		private string _medicineStopReason = string.Empty;
		private string _healthStatus = string.Empty;
		private string _healthGuidance = string.Empty;
		private DateTime _healthGuidanceTime = DefaultValue.DefaultValueForNullDate;
		private string _unitId = string.Empty;
		/// <summary>
		/// A byte, so any incoming value outside 0–255 fails deserialization instead of being
		/// clamped.
		/// </summary>
		private byte _recordState = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		/// <summary>
		/// DataContractSerializer does not run this constructor or the field initializers when it
		/// deserializes. Members absent from the incoming data therefore come back as null,
		/// default(DateTime) or 0, not as the defaults above.
		/// </summary>
		public FollowUpDetail()
		{ }

		/// <summary>
		/// The Name here is the element name matched on deserialization, and the match is
		/// case-sensitive. The property name can change freely, but the Name string must stay equal
		/// to what the peer sends.
		/// </summary>
		[DataMember(Name = "rzid")] public string LogId { get { return _logId; } set { _logId = value; } }
		[DataMember(Name = "czyid")] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
		[DataMember(Name = "czyxm")] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
		[DataMember(Name = "rq")] public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
		/// <summary>
		/// This member has no Name, so the lowercase property name is the wire name. Renaming this
		/// property, or recasing it to match its neighbours, changes the contract.
		/// </summary>
		[DataMember] public string status { get { return _status; } set { _status = value; } }
		[DataMember(Name = "rzbz")] public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }
		[DataMember(Name = "yhid")] public string UserId { get { return _userId; } set { _userId = value; } }
		[DataMember(Name = "etid")] public string EntityId { get { return _entityId; } set { _entityId = value; } }
		/// <summary>
		/// With no Order set, DataContractSerializer writes members alphabetically by wire name,
		/// not in declaration order. Here sfid follows rzid and rzbz regardless of where the
		/// property sits.
		/// </summary>
		[DataMember(Name = "sfid")] public string FollowUpId { get { return _followUpId; } set { _followUpId = value; } }
		[DataMember] public string datatype { get { return _datatype; } set { _datatype = value; } }
		[DataMember(Name = "jbqk")] public string BasicCondition { get { return _basicCondition; } set { _basicCondition = value; } }
		[DataMember(Name = "xgzz")] public string CurrentSymptoms { get { return _currentSymptoms; } set { _currentSymptoms = value; } }
		[DataMember(Name = "jcqk")] public string ExamStatus { get { return _examStatus; } set { _examStatus = value; } }
		/// <summary>
		/// Each date member has its own field and default. Setting ExamStatus does not set
		/// ExamTime, and the class does not keep the two consistent.
		/// </summary>
		[DataMember(Name = "jcqk_sj")] public DateTime ExamTime { get { return _examTime; } set { _examTime = value; } }
		[DataMember(Name = "jcqk_jg")] public string ExamResult { get { return _examResult; } set { _examResult = value; } }
		[DataMember(Name = "jcjg_ff")] public string ExamConclusion { get { return _examConclusion; } set { _examConclusion = value; } }
		[DataMember(Name = "yfzl_xy")] public string MedicineName { get { return _medicineName; } set { _medicineName = value; } }
		[DataMember(Name = "yfzl_js")] public string MedicineDose { get { return _medicineDose; } set { _medicineDose = value; } }
		[DataMember(Name = "yfzl_ks")] public string MedicineFrequency { get { return _medicineFrequency; } set { _medicineFrequency = value; } }
		/// <summary>
		/// The start and stop times are independent of MedicineStop. Nothing prevents a stop time
		/// earlier than the start time.
		/// </summary>
		[DataMember(Name = "yfzl_kssj")] public DateTime MedicineStartTime { get { return _medicineStartTime; } set { _medicineStartTime = value; } }
		[DataMember(Name = "yfzl_ty")] public string MedicineStop { get { return _medicineStop; } set { _medicineStop = value; } }
		[DataMember(Name = "yfzl_ty_sj")] public DateTime MedicineStopTime { get { return _medicineStopTime; } set { _medicineStopTime = value; } }
		[DataMember(Name = "yfzl_ty_yy")] public string MedicineStopReason { get { return _medicineStopReason; } set { _medicineStopReason = value; } }
		[DataMember(Name = "grzt")] public string HealthStatus { get { return _healthStatus; } set { _healthStatus = value; } }
		[DataMember(Name = "grzt_zdyj")] public string HealthGuidance { get { return _healthGuidance; } set { _healthGuidance = value; } }
		[DataMember(Name = "grzt_zdsj")] public DateTime HealthGuidanceTime { get { return _healthGuidanceTime; } set { _healthGuidanceTime = value; } }
		[DataMember(Name = "dwid")] public string UnitId { get { return _unitId; } set { _unitId = value; } }
		/// <summary>
		/// The state code is kept as a raw byte. Nothing in this class restricts which values mean
		/// what.
		/// </summary>
		[DataMember(Name = "zt")] public byte RecordState { get { return _recordState; } set { _recordState = value; } }
		/// <summary>
		/// The wire name is the property name as written, last_modified, underscore included. The
		/// same member closes every class in this file.
		/// </summary>
		[DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	}
	#endregion
	
	#region ChildFollowUpDetail
	/// <summary>
	/// The log block, the FollowUpId and EntityId identifiers, UnitId and the closing pair match
	/// FollowUpDetail member for member and name for name. The remaining members differ, so the two
	/// contracts cannot be read into each other's type without losing them.
	/// </summary>
	[DataContract(Name = "rz_sj_myzd_sfb_xse", Namespace = "http://schemas.datacontract.org/2004/07/db")] 
	public class ChildFollowUpDetail
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _followUpId = string.Empty;
		private string _entityId = string.Empty;
		private string _diagnosis = string.Empty;
		private DateTime _diagnosisTime = DefaultValue.DefaultValueForNullDate;
		private string _diagnosisReason = string.Empty;
		private string _treatment = string.Empty;
		private string _treatmentReason = string.Empty;
		private string _treatmentInstitution = string.Empty;
		/// <summary>
		/// Weight and Height start at DefaultValue.DefaultValueForDecimal. That initializer is
		/// skipped on deserialization, so an absent element reads back as 0m.
		/// </summary>
		private decimal _weight = DefaultValue.DefaultValueForDecimal;
		private string _weightAssessment = string.Empty;
		private decimal _height = DefaultValue.DefaultValueForDecimal;
		private string _heightAssessment = string.Empty;
		private string _feedingMode = string.Empty;
		private string _supplement = string.Empty;
		/// <summary>
		/// A byte, so the amount is limited to whole numbers 0–255. A fractional or larger incoming
		/// value fails deserialization.
		/// </summary>
		private byte _supplementAmount = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private byte _recordState = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		public ChildFollowUpDetail()
		{ }

		[DataMember(Name = "rzid")] public string LogId { get { return _logId; } set { _logId = value; } }
		[DataMember(Name = "czyid")] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
		[DataMember(Name = "czyxm")] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
		[DataMember(Name = "rq")] public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
		[DataMember] public string status { get { return _status; } set { _status = value; } }
		[DataMember(Name = "rzbz")] public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }
		[DataMember(Name = "yhid")] public string UserId { get { return _userId; } set { _userId = value; } }
		/// <summary>
		/// Declared before EntityId here and after it in FollowUpDetail. The serializer's
		/// alphabetical ordering by wire name means both classes emit etid before sfid anyway.
		/// </summary>
		[DataMember(Name = "sfid")] public string FollowUpId { get { return _followUpId; } set { _followUpId = value; } }
		[DataMember(Name = "etid")] public string EntityId { get { return _entityId; } set { _entityId = value; } }
		[DataMember(Name = "zg")] public string Diagnosis { get { return _diagnosis; } set { _diagnosis = value; } }
		[DataMember(Name = "zg_swsj")] public DateTime DiagnosisTime { get { return _diagnosisTime; } set { _diagnosisTime = value; } }
		[DataMember(Name = "zg_swyy")] public string DiagnosisReason { get { return _diagnosisReason; } set { _diagnosisReason = value; } }
		[DataMember(Name = "zz")] public string Treatment { get { return _treatment; } set { _treatment = value; } }
		[DataMember(Name = "zz_yy")] public string TreatmentReason { get { return _treatmentReason; } set { _treatmentReason = value; } }
		[DataMember(Name = "zz_jgmc")] public string TreatmentInstitution { get { return _treatmentInstitution; } set { _treatmentInstitution = value; } }
		/// <summary>
		/// Decimal keeps the exact digits sent, with no binary rounding. Units are not recorded in
		/// this class.
		/// </summary>
		[DataMember(Name = "tgjc_tz")] public decimal Weight { get { return _weight; } set { _weight = value; } }
		[DataMember(Name = "tgjc_tz_pj")] public string WeightAssessment { get { return _weightAssessment; } set { _weightAssessment = value; } }
		[DataMember(Name = "tgjc_sc")] public decimal Height { get { return _height; } set { _height = value; } }
		[DataMember(Name = "tgjc_sc_pj")] public string HeightAssessment { get { return _heightAssessment; } set { _heightAssessment = value; } }
		[DataMember(Name = "wyfs")] public string FeedingMode { get { return _feedingMode; } set { _feedingMode = value; } }
		[DataMember(Name = "fstj")] public string Supplement { get { return _supplement; } set { _supplement = value; } }
		/// <summary>
		/// Serialized by its wire name like the others. Because the field is a byte, widening it
		/// later changes the accepted range on both sides.
		/// </summary>
		[DataMember(Name = "fstj_yl")] public byte SupplementAmount { get { return _supplementAmount; } set { _supplementAmount = value; } }
		[DataMember(Name = "dwid")] public string UnitId { get { return _unitId; } set { _unitId = value; } }
		[DataMember(Name = "zt")] public byte RecordState { get { return _recordState; } set { _recordState = value; } }
		[DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	}
	#endregion
	
	#region ProcessRecord
	/// <summary>
	/// It carries the same log block and closing members as the other two explicitly named
	/// contracts, plus its own task, object, process and registration members. Its contract name is
	/// fixed by the Name string.
	/// </summary>
	[DataContract(Name = "rz_sj_myzd_zdlc", Namespace = "http://schemas.datacontract.org/2004/07/db")] 
	public class ProcessRecord
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _taskId = string.Empty;
		private string _archiveId = string.Empty;
		private string _objectCategory = string.Empty;
		private string _objectId = string.Empty;
		private string _diseaseType = string.Empty;
		private string _processName = string.Empty;
		private DateTime _processStartTime = DefaultValue.DefaultValueForNullDate;
		private string _businessName = string.Empty;
		private string _businessId = string.Empty;
		private decimal _quantity = DefaultValue.DefaultValueForDecimal;
		private string _quantityUnit = string.Empty;
		private string _treatmentType = string.Empty;
		private DateTime _processEndTime = DefaultValue.DefaultValueForNullDate;
		private DateTime _registerDate = DefaultValue.DefaultValueForNullDate;
		private string _registrar = string.Empty;
		/// <summary>
		/// This field backs the djrid property, whose wire name is its own name. djdwid below
		/// follows the same pattern.
		/// </summary>
		private string _djrid = string.Empty;
		private string _registerUnit = string.Empty;
		private string _djdwid = string.Empty;
		private string _unitId = string.Empty;
		private byte _recordState = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		public ProcessRecord()
		{ }

		[DataMember(Name = "rzid")] public string LogId { get { return _logId; } set { _logId = value; } }
		[DataMember(Name = "czyid")] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
		[DataMember(Name = "czyxm")] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
		[DataMember(Name = "rq")] public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
		[DataMember] public string status { get { return _status; } set { _status = value; } }
		[DataMember(Name = "rzbz")] public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }
		[DataMember(Name = "yhid")] public string UserId { get { return _userId; } set { _userId = value; } }
		[DataMember(Name = "sjid")] public string TaskId { get { return _taskId; } set { _taskId = value; } }
		[DataMember(Name = "daid")] public string ArchiveId { get { return _archiveId; } set { _archiveId = value; } }
		[DataMember(Name = "dxlb")] public string ObjectCategory { get { return _objectCategory; } set { _objectCategory = value; } }
		[DataMember(Name = "dxlb_id")] public string ObjectId { get { return _objectId; } set { _objectId = value; } }
		[DataMember(Name = "jblx")] public string DiseaseType { get { return _diseaseType; } set { _diseaseType = value; } }
		[DataMember(Name = "lc")] public string ProcessName { get { return _processName; } set { _processName = value; } }
		[DataMember(Name = "lc_kssj")] public DateTime ProcessStartTime { get { return _processStartTime; } set { _processStartTime = value; } }
		[DataMember(Name = "ywmc")] public string BusinessName { get { return _businessName; } set { _businessName = value; } }
		[DataMember(Name = "ywid")] public string BusinessId { get { return _businessId; } set { _businessId = value; } }
		/// <summary>
		/// Quantity and QuantityUnit are separate members. Nothing ties a unit to a quantity, so an
		/// empty unit with a non-zero amount is accepted.
		/// </summary>
		[DataMember(Name = "jl")] public decimal Quantity { get { return _quantity; } set { _quantity = value; } }
		[DataMember(Name = "jl_dw")] public string QuantityUnit { get { return _quantityUnit; } set { _quantityUnit = value; } }
		[DataMember(Name = "zllx")] public string TreatmentType { get { return _treatmentType; } set { _treatmentType = value; } }
		/// <summary>
		/// ProcessEndTime is not checked against ProcessStartTime. Either may remain at the default
		/// date while the other is set.
		/// </summary>
		[DataMember(Name = "lc_jssj")] public DateTime ProcessEndTime { get { return _processEndTime; } set { _processEndTime = value; } }
		[DataMember(Name = "djrq")] public DateTime RegisterDate { get { return _registerDate; } set { _registerDate = value; } }
		[DataMember(Name = "djr")] public string Registrar { get { return _registrar; } set { _registrar = value; } }
		/// <summary>
		/// This property has no Name, so the lowercase name djrid is sent as is, next to the named
		/// Registrar member.
		/// </summary>
		[DataMember] public string djrid { get { return _djrid; } set { _djrid = value; } }
		[DataMember(Name = "djdw")] public string RegisterUnit { get { return _registerUnit; } set { _registerUnit = value; } }
		[DataMember] public string djdwid { get { return _djdwid; } set { _djdwid = value; } }
		[DataMember(Name = "dwid")] public string UnitId { get { return _unitId; } set { _unitId = value; } }
		[DataMember(Name = "zt")] public byte RecordState { get { return _recordState; } set { _recordState = value; } }
		[DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	}
	#endregion
	
	#region rz_sj_photo_gzzd
	/// <summary>
	/// No contract Name is given, so the wire type name is the class name rz_sj_photo_gzzd itself.
	/// Renaming this class changes the contract.
	/// </summary>
	[DataContract(Namespace = "http://schemas.datacontract.org/2004/07/db")] 
	public class rz_sj_photo_gzzd
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		/// <summary>
		/// imgid appears only in this photo class. The two sibling photo contracts carry the same
		/// image members without it.
		/// </summary>
		private string _imgid = string.Empty;
		private string _target = string.Empty;
		private string _dybid = string.Empty;
		private string _imageUrl = string.Empty;
		/// <summary>
		/// imgbase is a plain string member. This class neither checks nor converts its content.
		/// </summary>
		private string _imgbase = string.Empty;
		private byte _recordState = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		public rz_sj_photo_gzzd()
		{ }

		[DataMember(Name = "rzid")] public string LogId { get { return _logId; } set { _logId = value; } }
		[DataMember(Name = "czyid")] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
		[DataMember(Name = "czyxm")] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
		[DataMember(Name = "rq")] public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
		[DataMember] public string status { get { return _status; } set { _status = value; } }
		[DataMember(Name = "rzbz")] public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }
		[DataMember(Name = "yhid")] public string UserId { get { return _userId; } set { _userId = value; } }
		/// <summary>
		/// Its wire name is the property name imgid, since no Name is set.
		/// </summary>
		[DataMember] public string imgid { get { return _imgid; } set { _imgid = value; } }
		[DataMember(Name = "dyb")] public string Target { get { return _target; } set { _target = value; } }
		[DataMember] public string dybid { get { return _dybid; } set { _dybid = value; } }
		/// <summary>
		/// The wire name httpurl is shared with the sibling photo classes. The value is stored as
		/// given, without any URL check.
		/// </summary>
		[DataMember(Name = "httpurl")] public string ImageUrl { get { return _imageUrl; } set { _imageUrl = value; } }
		[DataMember] public string imgbase { get { return _imgbase; } set { _imgbase = value; } }
		[DataMember(Name = "zt")] public byte RecordState { get { return _recordState; } set { _recordState = value; } }
		[DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	}
	#endregion
	
	#region rz_sj_photo_img
	/// <summary>
	/// Identical in members to rz_sj_photo_gzzd minus imgid. Because the contract name defaults to
	/// the class name, the two are distinct wire types even though their other members match.
	/// </summary>
	[DataContract(Namespace = "http://schemas.datacontract.org/2004/07/db")] 
	public class rz_sj_photo_img
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _target = string.Empty;
		private string _dybid = string.Empty;
		private string _imageUrl = string.Empty;
		private string _imgbase = string.Empty;
		private byte _recordState = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		public rz_sj_photo_img()
		{ }

		[DataMember(Name = "rzid")] public string LogId { get { return _logId; } set { _logId = value; } }
		[DataMember(Name = "czyid")] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
		[DataMember(Name = "czyxm")] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
		[DataMember(Name = "rq")] public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
		[DataMember] public string status { get { return _status; } set { _status = value; } }
		[DataMember(Name = "rzbz")] public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }
		[DataMember(Name = "yhid")] public string UserId { get { return _userId; } set { _userId = value; } }
		[DataMember(Name = "dyb")] public string Target { get { return _target; } set { _target = value; } }
		[DataMember] public string dybid { get { return _dybid; } set { _dybid = value; } }
		[DataMember(Name = "httpurl")] public string ImageUrl { get { return _imageUrl; } set { _imageUrl = value; } }
		[DataMember] public string imgbase { get { return _imgbase; } set { _imgbase = value; } }
		[DataMember(Name = "zt")] public byte RecordState { get { return _recordState; } set { _recordState = value; } }
		[DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	}
	#endregion
	
	#region rz_sj_photo_yzjl
	/// <summary>
	/// Same member set as rz_sj_photo_img. Only the class name, and therefore the default contract
	/// name, distinguishes the two on the wire.
	/// </summary>
	[DataContract(Namespace = "http://schemas.datacontract.org/2004/07/db")] 
	public class rz_sj_photo_yzjl
	{
		/// <summary>
		/// These fields mirror the other photo classes one for one. A change to one photo
		/// contract's members does not carry over to the others.
		/// </summary>
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _target = string.Empty;
		private string _dybid = string.Empty;
		private string _imageUrl = string.Empty;
		private string _imgbase = string.Empty;
		private byte _recordState = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		public rz_sj_photo_yzjl()
		{ }

		[DataMember(Name = "rzid")] public string LogId { get { return _logId; } set { _logId = value; } }
		[DataMember(Name = "czyid")] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
		[DataMember(Name = "czyxm")] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
		[DataMember(Name = "rq")] public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
		[DataMember] public string status { get { return _status; } set { _status = value; } }
		[DataMember(Name = "rzbz")] public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }
		[DataMember(Name = "yhid")] public string UserId { get { return _userId; } set { _userId = value; } }
		[DataMember(Name = "dyb")] public string Target { get { return _target; } set { _target = value; } }
		[DataMember] public string dybid { get { return _dybid; } set { _dybid = value; } }
		[DataMember(Name = "httpurl")] public string ImageUrl { get { return _imageUrl; } set { _imageUrl = value; } }
		/// <summary>
		/// The same imgbase string member as in the other photo classes, serialized under its own
		/// property name.
		/// </summary>
		[DataMember] public string imgbase { get { return _imgbase; } set { _imgbase = value; } }
		[DataMember(Name = "zt")] public byte RecordState { get { return _recordState; } set { _recordState = value; } }
		/// <summary>
		/// The closing member again uses its property name as the wire name. In all six classes it
		/// sorts after zt only because of alphabetical member ordering.
		/// </summary>
		[DataMember] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	}
	#endregion
	
}
