/*
 * Holds one physical examination record as a serializable property bag under the data contract
 * name PhysicalExamRecord2. The record carries vital signs, body measurements, lab values,
 * findings as text, exam unit and doctor, and audit fields for creation, update and deletion.
 * Every property directly reads and writes its private field, with no range checks or cross-field
 * rules. Field initializers supply defaults for new instances: empty strings, and DefaultValue
 * constants for the decimal, int, byte and DateTime fields. Deserialized instances skip those
 * initializers, so members missing from incoming data come back as null, 0 or default(DateTime).
 */
namespace Database
{
	using System.Runtime.Serialization;
	using System;	
	using eroStandComm;
	
	/// <summary>
	/// This contract Name sets the type name used on the wire, independent of the class name
	/// PhysicalExamRecord4. Renaming the class is invisible to peers, but editing this string
	/// breaks exchange with peers that still expect PhysicalExamRecord2.
	/// </summary>
	[DataContractAttribute(Name = "PhysicalExamRecord2")]
	public class PhysicalExamRecord4 
	{
		
		/// <summary>
		/// Identifier and text fields start as string.Empty on construction. On deserialization
		/// initializers do not run, so an omitted member leaves the field null.
		/// </summary>
		private string _eventId = string.Empty;
		private string _gridId = string.Empty;
		private string _patientCardId = string.Empty;
		/// <summary>
		/// Measured values such as temperature, pressures, height, weight and lab levels are
		/// decimals with no unit or range enforced here. They start at
		/// DefaultValue.DefaultValueForDecimal, which callers can compare against to tell a value
		/// never entered from a real reading.
		/// </summary>
		private decimal _bodyTemperature = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// Counted rates are ints starting at DefaultValue.DefaultValueForInt. The setter accepts
		/// any int, including negatives.
		/// </summary>
		private int _pulseRate = DefaultValue.DefaultValueForInt;
		private int _respiratoryRate = DefaultValue.DefaultValueForInt;
		private decimal _systolicPressure = DefaultValue.DefaultValueForDecimal;
		private decimal _diastolicPressure = DefaultValue.DefaultValueForDecimal;
		private decimal _height = DefaultValue.DefaultValueForDecimal;
		private decimal _weight = DefaultValue.DefaultValueForDecimal;
		private string _sleepQuality = string.Empty;
		private string _sleepDuration = string.Empty;
		private string _physicalStrength = string.Empty;
		private string _exerciseCapacity = string.Empty;
		private string _skinCondition = string.Empty;
		private string _skinConditionOther = string.Empty;
		private string _lymphNodeStatus = string.Empty;
		private string _lungBreathSounds = string.Empty;
		private string _lungRales = string.Empty;
		private string _lungGeneralCondition = string.Empty;
		private string _lungOtherFindings = string.Empty;
		/// <summary>
		/// HeartRate is kept separately from PulseRate, and nothing here links or compares the two.
		/// </summary>
		private int _heartRate = DefaultValue.DefaultValueForInt;
		private string _heartRhythm = string.Empty;
		private string _primaryDiseaseCode = string.Empty;
		private string _secondaryDiseaseCode = string.Empty;
		private decimal _hemoglobinLevel = DefaultValue.DefaultValueForDecimal;
		private decimal _bloodSugarLevel = DefaultValue.DefaultValueForDecimal;
		private decimal _cholesterolLevel = DefaultValue.DefaultValueForDecimal;
		private string _otherLabTests = string.Empty;
		private decimal _chestXrayResult = DefaultValue.DefaultValueForDecimal;
		private string _ecgResult = string.Empty;
		private decimal _urineProtein = DefaultValue.DefaultValueForDecimal;
		private decimal _urineGlucose = DefaultValue.DefaultValueForDecimal;
		private string _healthGuidance = string.Empty;
		private string _interventionMeasures = string.Empty;
		private string _examUnit = string.Empty;
		private string _examUnitId = string.Empty;
		/// <summary>
		/// Exam and audit dates start at DefaultValue.DefaultValueForNullDate. NextExamDate is not
		/// computed from ExamDate. Each date holds only what a caller assigns.
		/// </summary>
		private DateTime _examDate = DefaultValue.DefaultValueForNullDate;
		private string _examDoctor = string.Empty;
		private string _examDoctorId = string.Empty;
		private string _unitId = string.Empty;
		private DateTime _nextExamDate = DefaultValue.DefaultValueForNullDate;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _createdById = string.Empty;
		private string _createdByName = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		private string _updatedById = string.Empty;
		private string _updatedByName = string.Empty;
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		private string _deletedById = string.Empty;
		private string _deletedByName = string.Empty;
		/// <summary>
		/// The byte type restricts Status to 0 to 255, and the setter applies no further check.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		/// <summary>
		/// The empty constructor leaves all setup to the field initializers. DataContractSerializer
		/// bypasses both when it creates instances.
		/// </summary>
		public PhysicalExamRecord4()
		{
		}
		
		#region Public Properties

		/// <summary>
		/// With no Name or Order on the attribute, each member is written under its property name.
		/// DataContractSerializer orders such members alphabetically, so BloodSugarLevel is written
		/// before BodyTemperature and both before EventId.
		/// </summary>
		[DataMemberAttribute()]
		public string EventId
		{
		    get { return _eventId; }
		    set { _eventId = value; }
		}
		[DataMemberAttribute()]
		public string GridId
		{
		    get { return _gridId; }
		    set { _gridId = value; }
		}
		[DataMemberAttribute()]
		public string PatientCardId
		{
		    get { return _patientCardId; }
		    set { _patientCardId = value; }
		}
		/// <summary>
		/// BodyTemperature is stored exactly as set, with no rounding and no unit conversion.
		/// </summary>
		[DataMemberAttribute()]
		public decimal BodyTemperature
		{
		    get { return _bodyTemperature; }
		    set { _bodyTemperature = value; }
		}
		[DataMemberAttribute()]
		public int PulseRate
		{
		    get { return _pulseRate; }
		    set { _pulseRate = value; }
		}
		[DataMemberAttribute()]
		public int RespiratoryRate
		{
		    get { return _respiratoryRate; }
		    set { _respiratoryRate = value; }
		}
		/// <summary>
		/// Systolic and diastolic pressures are separate decimals, and no check requires systolic
		/// to exceed diastolic.
		/// </summary>
		[DataMemberAttribute()]
		public decimal SystolicPressure
		{
		    get { return _systolicPressure; }
		    set { _systolicPressure = value; }
		}
		[DataMemberAttribute()]
		public decimal DiastolicPressure
		{
		    get { return _diastolicPressure; }
		    set { _diastolicPressure = value; }
		}
		[DataMemberAttribute()]
		public decimal Height
		{
		    get { return _height; }
		    set { _height = value; }
		}
		[DataMemberAttribute()]
		public decimal Weight
		{
		    get { return _weight; }
		    set { _weight = value; }
		}
		[DataMemberAttribute()]
		public string SleepQuality
		{
		    get { return _sleepQuality; }
		    set { _sleepQuality = value; }
		}
		[DataMemberAttribute()]
		public string SleepDuration
		{
		    get { return _sleepDuration; }
		    set { _sleepDuration = value; }
		}
		[DataMemberAttribute()]
		public string PhysicalStrength
		{
		    get { return _physicalStrength; }
		    set { _physicalStrength = value; }
		}
		[DataMemberAttribute()]
		public string ExerciseCapacity
		{
		    get { return _exerciseCapacity; }
		    set { _exerciseCapacity = value; }
		}
		[DataMemberAttribute()]
		public string SkinCondition
		{
		    get { return _skinCondition; }
		    set { _skinCondition = value; }
		}
		[DataMemberAttribute()]
		public string SkinConditionOther
		{
		    get { return _skinConditionOther; }
		    set { _skinConditionOther = value; }
		}
		[DataMemberAttribute()]
		public string LymphNodeStatus
		{
		    get { return _lymphNodeStatus; }
		    set { _lymphNodeStatus = value; }
		}
		[DataMemberAttribute()]
		public string LungBreathSounds
		{
		    get { return _lungBreathSounds; }
		    set { _lungBreathSounds = value; }
		}
		[DataMemberAttribute()]
		public string LungRales
		{
		    get { return _lungRales; }
		    set { _lungRales = value; }
		}
		[DataMemberAttribute()]
		public string LungGeneralCondition
		{
		    get { return _lungGeneralCondition; }
		    set { _lungGeneralCondition = value; }
		}
		[DataMemberAttribute()]
		public string LungOtherFindings
		{
		    get { return _lungOtherFindings; }
		    set { _lungOtherFindings = value; }
		}
		[DataMemberAttribute()]
		public int HeartRate
		{
		    get { return _heartRate; }
		    set { _heartRate = value; }
		}
		[DataMemberAttribute()]
		public string HeartRhythm
		{
		    get { return _heartRhythm; }
		    set { _heartRhythm = value; }
		}
		[DataMemberAttribute()]
		public string PrimaryDiseaseCode
		{
		    get { return _primaryDiseaseCode; }
		    set { _primaryDiseaseCode = value; }
		}
		[DataMemberAttribute()]
		public string SecondaryDiseaseCode
		{
		    get { return _secondaryDiseaseCode; }
		    set { _secondaryDiseaseCode = value; }
		}
		[DataMemberAttribute()]
		public decimal HemoglobinLevel
		{
		    get { return _hemoglobinLevel; }
		    set { _hemoglobinLevel = value; }
		}
		[DataMemberAttribute()]
		public decimal BloodSugarLevel
		{
		    get { return _bloodSugarLevel; }
		    set { _bloodSugarLevel = value; }
		}
		[DataMemberAttribute()]
		public decimal CholesterolLevel
		{
		    get { return _cholesterolLevel; }
		    set { _cholesterolLevel = value; }
		}
		[DataMemberAttribute()]
		public string OtherLabTests
		{
		    get { return _otherLabTests; }
		    set { _otherLabTests = value; }
		}
		/// <summary>
		/// ChestXrayResult is a decimal while EcgResult is a string. Code filling or reading these
		/// must match each declared type, since the serializer writes them in different forms.
		/// </summary>
		[DataMemberAttribute()]
		public decimal ChestXrayResult
		{
		    get { return _chestXrayResult; }
		    set { _chestXrayResult = value; }
		}
		[DataMemberAttribute()]
		public string EcgResult
		{
		    get { return _ecgResult; }
		    set { _ecgResult = value; }
		}
		[DataMemberAttribute()]
		public decimal UrineProtein
		{
		    get { return _urineProtein; }
		    set { _urineProtein = value; }
		}
		[DataMemberAttribute()]
		public decimal UrineGlucose
		{
		    get { return _urineGlucose; }
		    set { _urineGlucose = value; }
		}
		[DataMemberAttribute()]
		public string HealthGuidance
		{
		    get { return _healthGuidance; }
		    set { _healthGuidance = value; }
		}
		[DataMemberAttribute()]
		public string InterventionMeasures
		{
		    get { return _interventionMeasures; }
		    set { _interventionMeasures = value; }
		}
		[DataMemberAttribute()]
		public string ExamUnit
		{
		    get { return _examUnit; }
		    set { _examUnit = value; }
		}
		[DataMemberAttribute()]
		public string ExamUnitId
		{
		    get { return _examUnitId; }
		    set { _examUnitId = value; }
		}
		[DataMemberAttribute()]
		public DateTime ExamDate
		{
		    get { return _examDate; }
		    set { _examDate = value; }
		}
		[DataMemberAttribute()]
		public string ExamDoctor
		{
		    get { return _examDoctor; }
		    set { _examDoctor = value; }
		}
		[DataMemberAttribute()]
		public string ExamDoctorId
		{
		    get { return _examDoctorId; }
		    set { _examDoctorId = value; }
		}
		[DataMemberAttribute()]
		public string UnitId
		{
		    get { return _unitId; }
		    set { _unitId = value; }
		}
		[DataMemberAttribute()]
		public DateTime NextExamDate
		{
		    get { return _nextExamDate; }
		    set { _nextExamDate = value; }
		}
		[DataMemberAttribute()]
		public DateTime CreatedDate
		{
		    get { return _createdDate; }
		    set { _createdDate = value; }
		}
		[DataMemberAttribute()]
		public string CreatedById
		{
		    get { return _createdById; }
		    set { _createdById = value; }
		}
		[DataMemberAttribute()]
		public string CreatedByName
		{
		    get { return _createdByName; }
		    set { _createdByName = value; }
		}
		[DataMemberAttribute()]
		public DateTime UpdatedDate
		{
		    get { return _updatedDate; }
		    set { _updatedDate = value; }
		}
		[DataMemberAttribute()]
		public string UpdatedById
		{
		    get { return _updatedById; }
		    set { _updatedById = value; }
		}
		/// <summary>
		/// The created, updated and deleted groups each keep a user id and a user name as separate
		/// strings. Setting one does not fill in the other.
		/// </summary>
		[DataMemberAttribute()]
		public string UpdatedByName
		{
		    get { return _updatedByName; }
		    set { _updatedByName = value; }
		}
		/// <summary>
		/// DeletedDate and the DeletedBy fields are plain values. Nothing in this class treats a
		/// set DeletedDate as removing the record or changes other fields.
		/// </summary>
		[DataMemberAttribute()]
		public DateTime DeletedDate
		{
		    get { return _deletedDate; }
		    set { _deletedDate = value; }
		}
		[DataMemberAttribute()]
		public string DeletedById
		{
		    get { return _deletedById; }
		    set { _deletedById = value; }
		}
		[DataMemberAttribute()]
		public string DeletedByName
		{
		    get { return _deletedByName; }
		    set { _deletedByName = value; }
		}
		[DataMemberAttribute()]
		public byte Status
		{
		    get { return _status; }
		    set { _status = value; }
		}
		/// <summary>
		/// The property name last_modified is used verbatim as the serialized member name. Renaming
		/// it alters the contract seen by peers.
		/// </summary>
		[DataMemberAttribute()]
		public DateTime last_modified
		{
		    get { return _last_modified; }
		    set { _last_modified = value; }
		}
		
		#endregion
	}
}
