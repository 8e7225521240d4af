/*
 * Holds one flat record of strings, dates, bytes, decimals and flags for the
 * DataContractSerializer family. Attributes set the contract name and each member's element name,
 * so the C# names don't decide the wire format. Each private field backs one public property that
 * passes the value straight through, with no checks, conversion or links between related values.
 * Built with new, fields start at String.Empty, false or eroStandComm.DefaultValue constants.
 * Deserialization skips constructors and initializers, so members missing from the payload arrive
 * as null, default(DateTime), zero or false.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// The contract name and namespace here, not the class name, identify the type in serialized
	/// data. Renaming OperationLog leaves the wire format alone, while changing either attribute
	/// value stops it matching peers built on the current values. No member sets Order, so the XML
	/// serializer writes elements sorted ordinally by wire name, abo before bdxy for example, and
	/// not in declaration order.
	/// </summary>
	[DataContract(Name = "rz_sj_hjyy_bsxwn", Namespace = "http://schemas.datacontract.org/2004/07/db")]
	public class OperationLog

	{
		/// <summary>
		/// String fields start as String.Empty, so a newly constructed instance serializes empty
		/// elements instead of nil ones. The setters accept null, and a null assigned later
		/// replaces this default and is written as a nil element.
		/// </summary>
		private string _logId = String.Empty;
		private string _operatorId = String.Empty;
		private string _operatorName = String.Empty;
		/// <summary>
		/// Date fields start at a constant from eroStandComm.DefaultValue instead of
		/// default(DateTime). A date element missing from incoming data leaves default(DateTime),
		/// so a deserialized object can hold either value for a date that was never set.
		/// </summary>
		private DateTime _logDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = String.Empty;
		private string _logRemark = String.Empty;
		private string _userId = String.Empty;
		private string _recordId = String.Empty;
		private string _archiveId = String.Empty;
		private string _examType = String.Empty;
		private string _n_grid = String.Empty;
		private string _internalMedicineLevel = String.Empty;
		private string _internalMedicineLevelOther = String.Empty;
		private string _dispensedMedicine = String.Empty;
		private string _dispensedMedicineOther = String.Empty;
		private string _mainSymptom = String.Empty;
		private string _mainSymptomOther = String.Empty;
		private string _proofCode = String.Empty;
		private DateTime _proofTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _dataEntryLevel = String.Empty;
		private string _processingMethod = String.Empty;
		private string _sysrsh = String.Empty;
		/// <summary>
		/// This text value is stored apart from the two byte fields _systolicPressure and
		/// _diastolicPressure further down; nothing in the class derives one from the others.
		/// </summary>
		private string _bloodPressure = String.Empty;
		private string _bloodPressureStandard = String.Empty;
		private string _leftEye = String.Empty;
		private string _leftEyeSubtype = String.Empty;
		private string _immuneStatus = String.Empty;
		private string _immuneGrade = String.Empty;
		private string _department = String.Empty;
		private string _departmentName = String.Empty;
		private string _nursingNote = String.Empty;
		private string _nursingNoteOther = String.Empty;
		private string _workingLoad = String.Empty;
		private string _specialRelation = String.Empty;
		private string _economicLoad = String.Empty;
		private string _pregnancyIndex = String.Empty;
		private string _height = String.Empty;
		private string _weight = String.Empty;
		private string _weightIndex = String.Empty;
		/// <summary>
		/// Byte fields hold only 0 to 255. An int cast in with (byte) wraps silently in an
		/// unchecked context: (byte)300 gives 44, because 300 minus 256 is 44. A checked cast
		/// throws OverflowException instead, and an XML payload carrying 300 for this member fails
		/// to deserialize.
		/// </summary>
		private byte _systolicPressure = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _diastolicPressure = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _consciousnessState = String.Empty;
		private string _consciousnessStateAbnormal = String.Empty;
		private string _toothStatus = String.Empty;
		private string _toothStatusAbnormal = String.Empty;
		private string _appearance = String.Empty;
		private string _appearanceAbnormal = String.Empty;
		private string _skinColor = String.Empty;
		private string _skinColorAbnormal = String.Empty;
		private string _skin = String.Empty;
		private string _skinAbnormal = String.Empty;
		private string _spineCondition = String.Empty;
		private string _spineConditionAbnormal = String.Empty;
		private string _breathing = String.Empty;
		private string _breathingAbnormal = String.Empty;
		private string _lungCondition = String.Empty;
		private string _lungConditionAbnormal = String.Empty;
		private string _liverCondition = String.Empty;
		private string _liverConditionAbnormal = String.Empty;
		private string _abdomenMass = String.Empty;
		private string _abdomenMassAbnormal = String.Empty;
		private string _complaint = String.Empty;
		private string _foodHabit = String.Empty;
		private string _exercise = String.Empty;
		private byte _exerciseLevel = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _smoke = String.Empty;
		private string _alcoholYears = String.Empty;
		private string _hearing = String.Empty;
		private string _vision = String.Empty;
		private string _throat = String.Empty;
		private string _ears = String.Empty;
		private string _neck = String.Empty;
		private byte _leftHearingGrade = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _rightHearingGrade = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _chest = String.Empty;
		private byte _leftVisionGrade = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _rightVisionGrade = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _eyesightDetail = String.Empty;
		private string _bodyPart = String.Empty;
		private string _category = String.Empty;
		private string _capacityLevel = String.Empty;
		private string _otherInternalExam = String.Empty;
		private string _examResult = String.Empty;
		private string _examResultOther = String.Empty;
		private string _reportCenter = String.Empty;
		private string _diagnosisAgency = String.Empty;
		private string _imagingOpinion = String.Empty;
		private DateTime _examDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _examAgencyId = string.Empty;
		private string _examAgencyName = String.Empty;
		private string _examinerId = string.Empty;
		private string _examinerName = String.Empty;
		private string _residence = string.Empty;
		private string _residenceAgencyId = String.Empty;
		private string _residenceAgencyName = String.Empty;
		private DateTime _residenceDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private DateTime _appointmentDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _hbsAg = String.Empty;
		private string _hbsAb = String.Empty;
		private string _hbeAg = String.Empty;
		private string _hbeAb = String.Empty;
		private string _hbcAb = String.Empty;
		/// <summary>
		/// Decimal keeps base-10 digits exactly, so a value such as 5.6 round-trips without the
		/// binary rounding a double would add; nothing here limits its scale or sign.
		/// </summary>
		private decimal _bloodSugarLevel = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _amount = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _hivScreening = String.Empty;
		private string _bloodType = String.Empty;
		private string _rhFactor = String.Empty;
		private string _chronicDiseaseType = String.Empty;
		private string _chestXray = String.Empty;
		private string _chestXrayAbnormal = String.Empty;
		/// <summary>
		/// The bsxw, tgjc, nkjc and sys groups each repeat an examiner id, examiner name and exam
		/// date under their own prefix, and the bsxw group adds an agency id and name. The
		/// Retrieved and Reviewed flags near the end carry the same prefixes, one pair per group.
		/// </summary>
		private string _bsxwExaminerId = string.Empty;
		private string _bsxwExaminerName = String.Empty;
		private DateTime _bsxwExamDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _bsxwAgencyId = string.Empty;
		private string _bsxwAgencyName = String.Empty;
		private string _tgjcExaminerId = string.Empty;
		private string _tgjcExaminerName = String.Empty;
		private DateTime _tgjcExamDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _nkjcExaminerId = string.Empty;
		private string _nkjcExaminerName = String.Empty;
		private DateTime _nkjcExamDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _sysExaminerId = string.Empty;
		private string _sysExaminerName = String.Empty;
		private DateTime _sysExamDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _familyRelation = string.Empty;
		private string _n_jwhys = string.Empty;
		private string _complications = string.Empty;
		private string _familyHistory = string.Empty;
		private string _surgicalHistory = string.Empty;
		private string _surgicalHistoryDetail = string.Empty;
		private string _drugAllergy = string.Empty;
		private string _exposureHistory = string.Empty;
		private string _infectiousHistory = string.Empty;
		private string _smokingNote = string.Empty;
		private string _transfusionHistory = string.Empty;
		private string _bonesJoints = string.Empty;
		private string _bonesJointsAbnormal = string.Empty;
		private string _plateletCount = string.Empty;
		private string _plateletCountAbnormal = string.Empty;
		private string _urineTest = string.Empty;
		private string _urineTestAbnormal = string.Empty;
		private string _ecgValue = string.Empty;
		private string _ecgValueAbnormal = string.Empty;
		private string _thyroidTest = string.Empty;
		private string _thyroidTestAbnormal = string.Empty;
		private string _bloodRoutine = string.Empty;
		private string _bloodRoutineAbnormal = string.Empty;
		private string _diseaseLevel = string.Empty;
		private string _diseaseLevelAbnormal = string.Empty;
		private string _medicationRecord = string.Empty;
		private string _medicationResult = string.Empty;
		private string _hivTreatment = string.Empty;
		private string _hivScreeningResult = string.Empty;
		private string _eyeFundusCheck = string.Empty;
		private string _eyeFundusResult = string.Empty;
		private string _eyeFundusTreatmentResult = string.Empty;
		private string _earResult = string.Empty;
		private string _oralResult = string.Empty;
		private string _breathResult = string.Empty;
		private string _eyeSurfaceCheck = string.Empty;
		private string _examCategory = string.Empty;
		private string _otherExamAbnormal = string.Empty;
		private string _diabetesStatus = string.Empty;
		private string _diabetesStatusOther = String.Empty;
		private string _birthDefect = String.Empty;
		private string _birthDefectFamilyCode = String.Empty;
		/// <summary>
		/// Creation, update and deletion each get a date plus an operator name and id. This class
		/// fills none of them, so whatever writes the record has to set each group itself.
		/// </summary>
		private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _createdByName = String.Empty;
		private string _createdById = String.Empty;
		private DateTime _updatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _updatedByName = String.Empty;
		private string _updatedById = String.Empty;
		private DateTime _deletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _deletedById = String.Empty;
		private string _deletedByName = String.Empty;
		private byte _recordState = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _unitId = String.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Flags start false and also come back false when their element is absent from incoming
		/// data, so a false value can't tell whether the flag was cleared or simply never sent.
		/// </summary>
		private bool _bsxwRetrieved = false;
		private bool _tgjcRetrieved = false;
		private bool _nkjcRetrieved = false;
		private bool _sysRetrieved = false;
		private bool _examInfoRetrieved = false;
		private bool _bsxwReviewed = false;
		private bool _tgjcReviewed = false;
		private bool _nkjcReviewed = false;
		private bool _sysReviewed = false;


		#region Constructor
		/// <summary>
		/// Field initializers run before this empty body whenever the object is created with new.
		/// The serializer skips both, so any setup added here won't happen for deserialized
		/// instances.
		/// </summary>
		public OperationLog()
		{}
		#endregion

		#region Properties
		/// <summary>
		/// Every property is a plain pass-through to its field. The Name argument fixes the element
		/// name on the wire, so changing it breaks compatibility with stored or remote data, while
		/// renaming the C# property does not.
		/// </summary>
		[DataMember(Name = "rzid")]
		public string LogId { get {return _logId;} set {_logId=value;} }
		/// <summary>
		/// Operator id and name are two independent strings; the class never looks one up from the
		/// other, so callers must keep them consistent, and the same holds for every id and name
		/// pair below.
		/// </summary>
		[DataMember(Name = "czyid")]
		public string OperatorId { get {return _operatorId;} set {_operatorId=value;} }
		[DataMember(Name = "czyxm")]
		public string OperatorName { get {return _operatorName;} set {_operatorName=value;} }
		[DataMember(Name = "rq")]
		public DateTime LogDate { get {return _logDate;} set {_logDate=value;} }
		/// <summary>
		/// A bare DataMember uses the property name itself, lower-case status, as the wire name, so
		/// renaming this property changes the serialized element.
		/// </summary>
		[DataMember]
		public string status { get {return _status;} set {_status=value;} }
		[DataMember(Name = "rzbz")]
		public string LogRemark { get {return _logRemark;} set {_logRemark=value;} }
		[DataMember(Name = "yhid")]
		public string UserId { get {return _userId;} set {_userId=value;} }
		[DataMember(Name = "sjid")]
		public string RecordId { get {return _recordId;} set {_recordId=value;} }
		[DataMember(Name = "daid")]
		public string ArchiveId { get {return _archiveId;} set {_archiveId=value;} }
		[DataMember(Name = "jclx")]
		public string ExamType { get {return _examType;} set {_examType=value;} }
		/// <summary>
		/// Also bare: n_grid is both the C# name and the wire name, so it can't be renamed without
		/// changing the contract.
		/// </summary>
		[DataMember]
		public string n_grid { get {return _n_grid;} set {_n_grid=value;} }
		[DataMember(Name = "nkjb")]
		public string InternalMedicineLevel { get {return _internalMedicineLevel;} set {_internalMedicineLevel=value;} }
		[DataMember(Name = "nkjb_qt")]
		public string InternalMedicineLevelOther { get {return _internalMedicineLevelOther;} set {_internalMedicineLevelOther=value;} }
		/// <summary>
		/// Some values have a companion whose wire name adds _qt, such as fyyw and fyyw_qt; the two
		/// are stored independently and either may be filled or empty alone.
		/// </summary>
		[DataMember(Name = "fyyw")]
		public string DispensedMedicine { get {return _dispensedMedicine;} set {_dispensedMedicine=value;} }
		[DataMember(Name = "fyyw_qt")]
		public string DispensedMedicineOther { get {return _dispensedMedicineOther;} set {_dispensedMedicineOther=value;} }
		[DataMember(Name = "zsym")]
		public string MainSymptom { get {return _mainSymptom;} set {_mainSymptom=value;} }
		[DataMember(Name = "zsym_qt")]
		public string MainSymptomOther { get {return _mainSymptomOther;} set {_mainSymptomOther=value;} }
		[DataMember(Name = "qfyxzm")]
		public string ProofCode { get {return _proofCode;} set {_proofCode=value;} }
		[DataMember(Name = "qfsj")]
		public DateTime ProofTime { get {return _proofTime;} set {_proofTime=value;} }
		[DataMember(Name = "jsrl")]
		public string DataEntryLevel { get {return _dataEntryLevel;} set {_dataEntryLevel=value;} }
		[DataMember(Name = "yssc")]
		public string ProcessingMethod { get {return _processingMethod;} set {_processingMethod=value;} }
		/// <summary>
		/// Bare DataMember again, so sysrsh stays as spelled on the wire.
		/// </summary>
		[DataMember]
		public string sysrsh { get {return _sysrsh;} set {_sysrsh=value;} }
		/// <summary>
		/// This text value sits beside the byte pair SystolicPressure and DiastolicPressure below;
		/// setting either side leaves the other untouched.
		/// </summary>
		[DataMember(Name = "xy")]
		public string BloodPressure { get {return _bloodPressure;} set {_bloodPressure=value;} }
		[DataMember(Name = "xyzs")]
		public string BloodPressureStandard { get {return _bloodPressureStandard;} set {_bloodPressureStandard=value;} }
		[DataMember(Name = "bdxy")]
		public string LeftEye { get {return _leftEye;} set {_leftEye=value;} }
		[DataMember(Name = "bdxyfz")]
		public string LeftEyeSubtype { get {return _leftEyeSubtype;} set {_leftEyeSubtype=value;} }
		[DataMember(Name = "yj")]
		public string ImmuneStatus { get {return _immuneStatus;} set {_immuneStatus=value;} }
		[DataMember(Name = "yjl")]
		public string ImmuneGrade { get {return _immuneGrade;} set {_immuneGrade=value;} }
		[DataMember(Name = "sydp")]
		public string Department { get {return _department;} set {_department=value;} }
		[DataMember(Name = "dpmc")]
		public string DepartmentName { get {return _departmentName;} set {_departmentName=value;} }
		[DataMember(Name = "hjys")]
		public string NursingNote { get {return _nursingNote;} set {_nursingNote=value;} }
		[DataMember(Name = "hjys_qt")]
		public string NursingNoteOther { get {return _nursingNoteOther;} set {_nursingNoteOther=value;} }
		[DataMember(Name = "gzyl")]
		public string WorkingLoad { get {return _workingLoad;} set {_workingLoad=value;} }
		[DataMember(Name = "tsgx")]
		public string SpecialRelation { get {return _specialRelation;} set {_specialRelation=value;} }
		[DataMember(Name = "jjyl")]
		public string EconomicLoad { get {return _economicLoad;} set {_economicLoad=value;} }
		[DataMember(Name = "hyzb")]
		public string PregnancyIndex { get {return _pregnancyIndex;} set {_pregnancyIndex=value;} }
		[DataMember(Name = "sg")]
		public string Height { get {return _height;} set {_height=value;} }
		[DataMember(Name = "tz")]
		public string Weight { get {return _weight;} set {_weight=value;} }
		[DataMember(Name = "tzzs")]
		public string WeightIndex { get {return _weightIndex;} set {_weightIndex=value;} }
		/// <summary>
		/// Being a byte, this member can't hold a reading above 255, while the string BloodPressure
		/// property has no such limit.
		/// </summary>
		[DataMember(Name = "xy1")]
		public byte SystolicPressure { get {return _systolicPressure;} set {_systolicPressure=value;} }
		[DataMember(Name = "xy2")]
		public byte DiastolicPressure { get {return _diastolicPressure;} set {_diastolicPressure=value;} }
		[DataMember(Name = "jszt")]
		public string ConsciousnessState { get {return _consciousnessState;} set {_consciousnessState=value;} }
		/// <summary>
		/// Many findings come as a pair: a main value plus a companion whose wire name is the main
		/// one followed by _yc, such as jszt and jszt_yc. Nothing here ties the two together, so
		/// either can be set or left empty alone.
		/// </summary>
		[DataMember(Name = "jszt_yc")]
		public string ConsciousnessStateAbnormal { get {return _consciousnessStateAbnormal;} set {_consciousnessStateAbnormal=value;} }
		[DataMember(Name = "tstt")]
		public string ToothStatus { get {return _toothStatus;} set {_toothStatus=value;} }
		[DataMember(Name = "tstt_yc")]
		public string ToothStatusAbnormal { get {return _toothStatusAbnormal;} set {_toothStatusAbnormal=value;} }
		[DataMember(Name = "wg")]
		public string Appearance { get {return _appearance;} set {_appearance=value;} }
		[DataMember(Name = "wg_yc")]
		public string AppearanceAbnormal { get {return _appearanceAbnormal;} set {_appearanceAbnormal=value;} }
		[DataMember(Name = "tsmr")]
		public string SkinColor { get {return _skinColor;} set {_skinColor=value;} }
		[DataMember(Name = "tsmr_yc")]
		public string SkinColorAbnormal { get {return _skinColorAbnormal;} set {_skinColorAbnormal=value;} }
		[DataMember(Name = "pf")]
		public string Skin { get {return _skin;} set {_skin=value;} }
		[DataMember(Name = "pf_yc")]
		public string SkinAbnormal { get {return _skinAbnormal;} set {_skinAbnormal=value;} }
		[DataMember(Name = "jzx")]
		public string SpineCondition { get {return _spineCondition;} set {_spineCondition=value;} }
		[DataMember(Name = "jzx_yc")]
		public string SpineConditionAbnormal { get {return _spineConditionAbnormal;} set {_spineConditionAbnormal=value;} }
		[DataMember(Name = "zy")]
		public string Breathing { get {return _breathing;} set {_breathing=value;} }
		[DataMember(Name = "zy_yc")]
		public string BreathingAbnormal { get {return _breathingAbnormal;} set {_breathingAbnormal=value;} }
		[DataMember(Name = "fei")]
		public string LungCondition { get {return _lungCondition;} set {_lungCondition=value;} }
		[DataMember(Name = "fei_yc")]
		public string LungConditionAbnormal { get {return _lungConditionAbnormal;} set {_lungConditionAbnormal=value;} }
		[DataMember(Name = "gan")]
		public string LiverCondition { get {return _liverCondition;} set {_liverCondition=value;} }
		[DataMember(Name = "gan_yc")]
		public string LiverConditionAbnormal { get {return _liverConditionAbnormal;} set {_liverConditionAbnormal=value;} }
		[DataMember(Name = "szjz")]
		public string AbdomenMass { get {return _abdomenMass;} set {_abdomenMass=value;} }
		[DataMember(Name = "szjz_yc")]
		public string AbdomenMassAbnormal { get {return _abdomenMassAbnormal;} set {_abdomenMassAbnormal=value;} }
		[DataMember(Name = "zl")]
		public string Complaint { get {return _complaint;} set {_complaint=value;} }
		[DataMember(Name = "bsnl")]
		public string FoodHabit { get {return _foodHabit;} set {_foodHabit=value;} }
		[DataMember(Name = "xn")]
		public string Exercise { get {return _exercise;} set {_exercise=value;} }
		[DataMember(Name = "xl")]
		public byte ExerciseLevel { get {return _exerciseLevel;} set {_exerciseLevel=value;} }
		[DataMember(Name = "slz")]
		public string Smoke { get {return _smoke;} set {_smoke=value;} }
		[DataMember(Name = "sly")]
		public string AlcoholYears { get {return _alcoholYears;} set {_alcoholYears=value;} }
		[DataMember(Name = "hj")]
		public string Hearing { get {return _hearing;} set {_hearing=value;} }
		[DataMember(Name = "bp")]
		public string Vision { get {return _vision;} set {_vision=value;} }
		[DataMember(Name = "ym")]
		public string Throat { get {return _throat;} set {_throat=value;} }
		[DataMember(Name = "yinj")]
		public string Ears { get {return _ears;} set {_ears=value;} }
		[DataMember(Name = "gw")]
		public string Neck { get {return _neck;} set {_neck=value;} }
		/// <summary>
		/// Hearing and vision grades are kept as separate left and right bytes, each limited only
		/// by the 0 to 255 byte range with no further check.
		/// </summary>
		[DataMember(Name = "tjz")]
		public byte LeftHearingGrade { get {return _leftHearingGrade;} set {_leftHearingGrade=value;} }
		[DataMember(Name = "tjy")]
		public byte RightHearingGrade { get {return _rightHearingGrade;} set {_rightHearingGrade=value;} }
		[DataMember(Name = "fg")]
		public string Chest { get {return _chest;} set {_chest=value;} }
		[DataMember(Name = "jjz")]
		public byte LeftVisionGrade { get {return _leftVisionGrade;} set {_leftVisionGrade=value;} }
		[DataMember(Name = "jjy")]
		public byte RightVisionGrade { get {return _rightVisionGrade;} set {_rightVisionGrade=value;} }
		[DataMember(Name = "jsjmqz")]
		public string EyesightDetail { get {return _eyesightDetail;} set {_eyesightDetail=value;} }
		[DataMember(Name = "bw")]
		public string BodyPart { get {return _bodyPart;} set {_bodyPart=value;} }
		[DataMember(Name = "cd")]
		public string Category { get {return _category;} set {_category=value;} }
		[DataMember(Name = "ndxl")]
		public string CapacityLevel { get {return _capacityLevel;} set {_capacityLevel=value;} }
		[DataMember(Name = "qtnkjc")]
		public string OtherInternalExam { get {return _otherInternalExam;} set {_otherInternalExam=value;} }
		[DataMember(Name = "jcjg")]
		public string ExamResult { get {return _examResult;} set {_examResult=value;} }
		[DataMember(Name = "jcjg_qt")]
		public string ExamResultOther { get {return _examResultOther;} set {_examResultOther=value;} }
		[DataMember(Name = "hqwszx")]
		public string ReportCenter { get {return _reportCenter;} set {_reportCenter=value;} }
		[DataMember(Name = "zxzdjg")]
		public string DiagnosisAgency { get {return _diagnosisAgency;} set {_diagnosisAgency=value;} }
		[DataMember(Name = "yxyj")]
		public string ImagingOpinion { get {return _imagingOpinion;} set {_imagingOpinion=value;} }
		[DataMember(Name = "jcrq")]
		public DateTime ExamDate { get {return _examDate;} set {_examDate=value;} }
		[DataMember(Name = "jcjgid")]
		public string ExamAgencyId { get {return _examAgencyId;} set {_examAgencyId=value;} }
		[DataMember(Name = "jcjgmc")]
		public string ExamAgencyName { get {return _examAgencyName;} set {_examAgencyName=value;} }
		[DataMember(Name = "jcysid")]
		public string ExaminerId { get {return _examinerId;} set {_examinerId=value;} }
		[DataMember(Name = "jcys")]
		public string ExaminerName { get {return _examinerName;} set {_examinerName=value;} }
		[DataMember(Name = "zz")]
		public string Residence { get {return _residence;} set {_residence=value;} }
		[DataMember(Name = "zzjgid")]
		public string ResidenceAgencyId { get {return _residenceAgencyId;} set {_residenceAgencyId=value;} }
		[DataMember(Name = "zzjgmc")]
		public string ResidenceAgencyName { get {return _residenceAgencyName;} set {_residenceAgencyName=value;} }
		[DataMember(Name = "zzrq")]
		public DateTime ResidenceDate { get {return _residenceDate;} set {_residenceDate=value;} }
		[DataMember(Name = "yyrq")]
		public DateTime AppointmentDate { get {return _appointmentDate;} set {_appointmentDate=value;} }
		[DataMember(Name = "hbsag")]
		public string HbsAg { get {return _hbsAg;} set {_hbsAg=value;} }
		[DataMember(Name = "hbsab")]
		public string HbsAb { get {return _hbsAb;} set {_hbsAb=value;} }
		[DataMember(Name = "hbeag")]
		public string HbeAg { get {return _hbeAg;} set {_hbeAg=value;} }
		[DataMember(Name = "hbeab")]
		public string HbeAb { get {return _hbeAb;} set {_hbeAb=value;} }
		[DataMember(Name = "hbcab")]
		public string HbcAb { get {return _hbcAb;} set {_hbcAb=value;} }
		/// <summary>
		/// Like Amount below, this decimal round-trips exactly and gets no range or scale limit
		/// from this class.
		/// </summary>
		[DataMember(Name = "gbzam")]
		public decimal BloodSugarLevel { get {return _bloodSugarLevel;} set {_bloodSugarLevel=value;} }
		[DataMember(Name = "jg")]
		public decimal Amount { get {return _amount;} set {_amount=value;} }
		[DataMember(Name = "hivsc")]
		public string HivScreening { get {return _hivScreening;} set {_hivScreening=value;} }
		[DataMember(Name = "abo")]
		public string BloodType { get {return _bloodType;} set {_bloodType=value;} }
		[DataMember(Name = "rh")]
		public string RhFactor { get {return _rhFactor;} set {_rhFactor=value;} }
		[DataMember(Name = "mdlxt")]
		public string ChronicDiseaseType { get {return _chronicDiseaseType;} set {_chronicDiseaseType=value;} }
		[DataMember(Name = "ncg")]
		public string ChestXray { get {return _chestXray;} set {_chestXray=value;} }
		[DataMember(Name = "ncg_yc")]
		public string ChestXrayAbnormal { get {return _chestXrayAbnormal;} set {_chestXrayAbnormal=value;} }
		/// <summary>
		/// Members whose wire names start with bsxw_ form one group; compare with the bsxw_hqbj and
		/// bsxw_yqys flags near the end.
		/// </summary>
		[DataMember(Name = "bsxw_jcysid")]
		public string BsxwExaminerId { get {return _bsxwExaminerId;} set {_bsxwExaminerId=value;} }
		[DataMember(Name = "bsxw_jcys")]
		public string BsxwExaminerName { get {return _bsxwExaminerName;} set {_bsxwExaminerName=value;} }
		[DataMember(Name = "bsxw_jcrq")]
		public DateTime BsxwExamDate { get {return _bsxwExamDate;} set {_bsxwExamDate=value;} }
		[DataMember(Name = "bsxw_jcjgid")]
		public string BsxwAgencyId { get {return _bsxwAgencyId;} set {_bsxwAgencyId=value;} }
		[DataMember(Name = "bsxw_jcjg")]
		public string BsxwAgencyName { get {return _bsxwAgencyName;} set {_bsxwAgencyName=value;} }
		[DataMember(Name = "tgjc_jcysid")]
		public string TgjcExaminerId { get {return _tgjcExaminerId;} set {_tgjcExaminerId=value;} }
		[DataMember(Name = "tgjc_jcys")]
		public string TgjcExaminerName { get {return _tgjcExaminerName;} set {_tgjcExaminerName=value;} }
		[DataMember(Name = "tgjc_jcrq")]
		public DateTime TgjcExamDate { get {return _tgjcExamDate;} set {_tgjcExamDate=value;} }
		[DataMember(Name = "nkjc_jcysid")]
		public string NkjcExaminerId { get {return _nkjcExaminerId;} set {_nkjcExaminerId=value;} }
		[DataMember(Name = "nkjc_jcys")]
		public string NkjcExaminerName { get {return _nkjcExaminerName;} set {_nkjcExaminerName=value;} }
		[DataMember(Name = "nkjc_jcrq")]
		public DateTime NkjcExamDate { get {return _nkjcExamDate;} set {_nkjcExamDate=value;} }
		/// <summary>
		/// The sys group uses the sys_ prefix on these three members, but its two flags use sysjc_.
		/// Code that matches members by prefix has to accept both forms.
		/// </summary>
		[DataMember(Name = "sys_jcysid")]
		public string SysExaminerId { get {return _sysExaminerId;} set {_sysExaminerId=value;} }
		[DataMember(Name = "sys_jcys")]
		public string SysExaminerName { get {return _sysExaminerName;} set {_sysExaminerName=value;} }
		[DataMember(Name = "sys_jcrq")]
		public DateTime SysExamDate { get {return _sysExamDate;} set {_sysExamDate=value;} }
		[DataMember(Name = "n_xygx")]
		public string FamilyRelation { get {return _familyRelation;} set {_familyRelation=value;} }
		/// <summary>
		/// Bare DataMember: n_jwhys is also the wire name.
		/// </summary>
		[DataMember]
		public string n_jwhys { get {return _n_jwhys;} set {_n_jwhys=value;} }
		[DataMember(Name = "n_zn")]
		public string Complications { get {return _complications;} set {_complications=value;} }
		[DataMember(Name = "n_jws")]
		public string FamilyHistory { get {return _familyHistory;} set {_familyHistory=value;} }
		[DataMember(Name = "n_sss")]
		public string SurgicalHistory { get {return _surgicalHistory;} set {_surgicalHistory=value;} }
		[DataMember(Name = "n_sss_mx")]
		public string SurgicalHistoryDetail { get {return _surgicalHistoryDetail;} set {_surgicalHistoryDetail=value;} }
		[DataMember(Name = "n_jzycs")]
		public string DrugAllergy { get {return _drugAllergy;} set {_drugAllergy=value;} }
		[DataMember(Name = "n_ycshzgx")]
		public string ExposureHistory { get {return _exposureHistory;} set {_exposureHistory=value;} }
		[DataMember(Name = "n_xbs")]
		public string InfectiousHistory { get {return _infectiousHistory;} set {_infectiousHistory=value;} }
		[DataMember(Name = "n_qksm")]
		public string SmokingNote { get {return _smokingNote;} set {_smokingNote=value;} }
		[DataMember(Name = "n_jqhps")]
		public string TransfusionHistory { get {return _transfusionHistory;} set {_transfusionHistory=value;} }
		[DataMember(Name = "xbts")]
		public string BonesJoints { get {return _bonesJoints;} set {_bonesJoints=value;} }
		[DataMember(Name = "xbts_yc")]
		public string BonesJointsAbnormal { get {return _bonesJointsAbnormal;} set {_bonesJointsAbnormal=value;} }
		[DataMember(Name = "kyfjh")]
		public string PlateletCount { get {return _plateletCount;} set {_plateletCount=value;} }
		[DataMember(Name = "kyfjh_yc")]
		public string PlateletCountAbnormal { get {return _plateletCountAbnormal;} set {_plateletCountAbnormal=value;} }
		[DataMember(Name = "xcg")]
		public string UrineTest { get {return _urineTest;} set {_urineTest=value;} }
		[DataMember(Name = "xcg_yc")]
		public string UrineTestAbnormal { get {return _urineTestAbnormal;} set {_urineTestAbnormal=value;} }
		/// <summary>
		/// The pairing pattern breaks here: the main wire name is dzh_px while its companion is
		/// dzhpx_yc, so the companion is not simply the main name plus _yc.
		/// </summary>
		[DataMember(Name = "dzh_px")]
		public string EcgValue { get {return _ecgValue;} set {_ecgValue=value;} }
		[DataMember(Name = "dzhpx_yc")]
		public string EcgValueAbnormal { get {return _ecgValueAbnormal;} set {_ecgValueAbnormal=value;} }
		[DataMember(Name = "zam")]
		public string ThyroidTest { get {return _thyroidTest;} set {_thyroidTest=value;} }
		[DataMember(Name = "zam_yc")]
		public string ThyroidTestAbnormal { get {return _thyroidTestAbnormal;} set {_thyroidTestAbnormal=value;} }
		[DataMember(Name = "lqjjc")]
		public string BloodRoutine { get {return _bloodRoutine;} set {_bloodRoutine=value;} }
		[DataMember(Name = "lqjjc_yc")]
		public string BloodRoutineAbnormal { get {return _bloodRoutineAbnormal;} set {_bloodRoutineAbnormal=value;} }
		[DataMember(Name = "jsjb")]
		public string DiseaseLevel { get {return _diseaseLevel;} set {_diseaseLevel=value;} }
		[DataMember(Name = "jsjb_yc")]
		public string DiseaseLevelAbnormal { get {return _diseaseLevelAbnormal;} set {_diseaseLevelAbnormal=value;} }
		[DataMember(Name = "mdzx")]
		public string MedicationRecord { get {return _medicationRecord;} set {_medicationRecord=value;} }
		[DataMember(Name = "mdscjg")]
		public string MedicationResult { get {return _medicationResult;} set {_medicationResult=value;} }
		[DataMember(Name = "hivzx")]
		public string HivTreatment { get {return _hivTreatment;} set {_hivTreatment=value;} }
		[DataMember(Name = "hivscjg")]
		public string HivScreeningResult { get {return _hivScreeningResult;} set {_hivScreeningResult=value;} }
		[DataMember(Name = "ygbmky_zx")]
		public string EyeFundusCheck { get {return _eyeFundusCheck;} set {_eyeFundusCheck=value;} }
		[DataMember(Name = "ygbmky_jg")]
		public string EyeFundusResult { get {return _eyeFundusResult;} set {_eyeFundusResult=value;} }
		/// <summary>
		/// The wire name ygbmkt_jg differs from the previous member's ygbmky_jg by one letter. The
		/// serializer rejects a contract in which two members share a name, so an edit that makes
		/// them equal fails when the contract is loaded rather than merging the two.
		/// </summary>
		[DataMember(Name = "ygbmkt_jg")]
		public string EyeFundusTreatmentResult { get {return _eyeFundusTreatmentResult;} set {_eyeFundusTreatmentResult=value;} }
		[DataMember(Name = "ygeky_jg")]
		public string EarResult { get {return _earResult;} set {_earResult=value;} }
		[DataMember(Name = "ygykt_jg")]
		public string OralResult { get {return _oralResult;} set {_oralResult=value;} }
		[DataMember(Name = "yghxktjg")]
		public string BreathResult { get {return _breathResult;} set {_breathResult=value;} }
		[DataMember(Name = "ygbmxdz")]
		public string EyeSurfaceCheck { get {return _eyeSurfaceCheck;} set {_eyeSurfaceCheck=value;} }
		[DataMember(Name = "kycxjb")]
		public string ExamCategory { get {return _examCategory;} set {_examCategory=value;} }
		[DataMember(Name = "qtjcyc")]
		public string OtherExamAbnormal { get {return _otherExamAbnormal;} set {_otherExamAbnormal=value;} }
		[DataMember(Name = "n_chb")]
		public string DiabetesStatus { get {return _diabetesStatus;} set {_diabetesStatus=value;} }
		[DataMember(Name = "n_chb_qt")]
		public string DiabetesStatusOther { get {return _diabetesStatusOther;} set {_diabetesStatusOther=value;} }
		[DataMember(Name = "n_csqx")]
		public string BirthDefect { get {return _birthDefect;} set {_birthDefect=value;} }
		[DataMember(Name = "n_csqx_jtbm")]
		public string BirthDefectFamilyCode { get {return _birthDefectFamilyCode;} set {_birthDefectFamilyCode=value;} }
		/// <summary>
		/// The three audit groups start here: creation, update and deletion, each with a date and
		/// an operator id and name.
		/// </summary>
		[DataMember(Name = "cjrq")]
		public DateTime CreatedDate { get {return _createdDate;} set {_createdDate=value;} }
		[DataMember(Name = "cjczyxm")]
		public string CreatedByName { get {return _createdByName;} set {_createdByName=value;} }
		[DataMember(Name = "cjczyid")]
		public string CreatedById { get {return _createdById;} set {_createdById=value;} }
		[DataMember(Name = "gxrq")]
		public DateTime UpdatedDate { get {return _updatedDate;} set {_updatedDate=value;} }
		[DataMember(Name = "gxczyxm")]
		public string UpdatedByName { get {return _updatedByName;} set {_updatedByName=value;} }
		[DataMember(Name = "gxczyid")]
		public string UpdatedById { get {return _updatedById;} set {_updatedById=value;} }
		[DataMember(Name = "scrq")]
		public DateTime DeletedDate { get {return _deletedDate;} set {_deletedDate=value;} }
		[DataMember(Name = "scczyid")]
		public string DeletedById { get {return _deletedById;} set {_deletedById=value;} }
		[DataMember(Name = "scczyxm")]
		public string DeletedByName { get {return _deletedByName;} set {_deletedByName=value;} }
		/// <summary>
		/// A byte state code with no enum and no check, so any value from 0 to 255 passes through
		/// unchanged.
		/// </summary>
		[DataMember(Name = "zt")]
		public byte RecordState { get {return _recordState;} set {_recordState=value;} }
		[DataMember(Name = "dwid")]
		public string UnitId { get {return _unitId;} set {_unitId=value;} }
		/// <summary>
		/// Bare DataMember: the wire name is last_modified exactly as spelled, underscore included.
		/// It is a separate field from UpdatedDate, and nothing here keeps the two in step.
		/// </summary>
		[DataMember]
		public DateTime last_modified { get {return _last_modified;} set {_last_modified=value;} }
		/// <summary>
		/// Retrieved flags, one per prefix group, with wire names ending in _hqbj. Each is
		/// independent, so setting one affects neither the other flags nor the group's examiner
		/// fields.
		/// </summary>
		[DataMember(Name = "bsxw_hqbj")]
		public bool BsxwRetrieved { get {return _bsxwRetrieved;} set {_bsxwRetrieved=value;} }
		[DataMember(Name = "tgjc_hqbj")]
		public bool TgjcRetrieved { get {return _tgjcRetrieved;} set {_tgjcRetrieved=value;} }
		[DataMember(Name = "nkjc_hqbj")]
		public bool NkjcRetrieved { get {return _nkjcRetrieved;} set {_nkjcRetrieved=value;} }
		/// <summary>
		/// The prefix is sysjc_ here, against sys_ on this group's examiner members.
		/// </summary>
		[DataMember(Name = "sysjc_hqbj")]
		public bool SysRetrieved { get {return _sysRetrieved;} set {_sysRetrieved=value;} }
		/// <summary>
		/// Unlike its neighbours, this flag's wire name carries no prefix that matches any examiner
		/// group above.
		/// </summary>
		[DataMember(Name = "jcxx_hqbj")]
		public bool ExamInfoRetrieved { get {return _examInfoRetrieved;} set {_examInfoRetrieved=value;} }
		/// <summary>
		/// Reviewed flags mirror the Retrieved set with wire names ending in _yqys, again one per
		/// prefix group and false by default.
		/// </summary>
		[DataMember(Name = "bsxw_yqys")]
		public bool BsxwReviewed { get {return _bsxwReviewed;} set {_bsxwReviewed=value;} }
		[DataMember(Name = "tgjc_yqys")]
		public bool TgjcReviewed { get {return _tgjcReviewed;} set {_tgjcReviewed=value;} }
		[DataMember(Name = "nkjc_yqys")]
		public bool NkjcReviewed { get {return _nkjcReviewed;} set {_nkjcReviewed=value;} }
		/// <summary>
		/// Last member. Because no member sets Order, a new DataMember added anywhere in the class
		/// lands in the XML at its wire name's alphabetical position, not where it sits in the
		/// source.
		/// </summary>
		[DataMember(Name = "sysjc_yqys")]
		public bool SysReviewed { get {return _sysReviewed;} set {_sysReviewed=value;} }

		#endregion

	}
}
