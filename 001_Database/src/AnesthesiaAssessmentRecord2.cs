/*
 * Holds one assessment record as flat values: each private field sits behind a public property
 * whose getter returns it and whose setter overwrites it, with no checks and no side effects. The
 * class is a data contract and every property carries DataMember, so a data contract serializer
 * writes and reads all of them by property name, while the private fields are not contract
 * members. A new instance starts with empty strings and with the shared DefaultValue constants for
 * its byte, decimal and date fields. No call order is needed: callers set the properties they
 * have, and the rest read as their initial values.
 */
using System;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 表映射类:麻醉评估记录
	/// </summary>
    [System.Runtime.Serialization.DataContract]
	public class AnesthesiaAssessmentRecord2
	{
		#region      成员字段集合
		/// <summary>
		/// Every string field starts as string.Empty, so a freshly constructed object returns ""
		/// rather than null. The setters do not enforce this, so assigning null stores null and
		/// later reads return null.
		/// </summary>
		private string _userId = string.Empty;
		/// <summary>
		/// UserId, ArchiveId and AssessmentId are plain strings. Nothing in the class generates,
		/// formats or checks them, so any uniqueness has to be kept by the code that stores the
		/// record.
		/// </summary>
		private string _archiveId = string.Empty;
		private string _assessmentId = string.Empty;
		private string _wardName = string.Empty;
		private string _bedNumber = string.Empty;
		private string _hospitalizationNumber = string.Empty;
		private string _patientName = string.Empty;
		private string _patientGender = string.Empty;
		/// <summary>
		/// As a byte, the age can only hold 0 to 255. An int must be cast to assign it. Unchecked,
		/// a value of 300 wraps to 44 (300 − 256). In a checked context the same cast throws an
		/// OverflowException.
		/// </summary>
		private byte _patientAge = DefaultValue.DefaultValueForByte;
		private string _department = string.Empty;
		/// <summary>
		/// Height and Weight start from DefaultValue.DefaultValueForDecimal rather than a literal.
		/// Code that tests for an unentered value should compare against that same constant so the
		/// test follows any change to it.
		/// </summary>
		private decimal _height = DefaultValue.DefaultValueForDecimal;
		private decimal _weight = DefaultValue.DefaultValueForDecimal;
		private string _preoperativeDiagnosis = string.Empty;
		private string _surgeryName = string.Empty;
		/// <summary>
		/// The History* fields are independent free-text strings. Nothing here links them or reads
		/// their contents, so whatever encoding they use is decided by the code that fills them.
		/// </summary>
		private string _historyRespiratory = string.Empty;
		private string _historyCirculatory = string.Empty;
		private string _historyCerebrovascular = string.Empty;
		private string _historyThyroid = string.Empty;
		private string _historyHypertension = string.Empty;
		private string _historyDrugAllergy = string.Empty;
		private string _historyKidney = string.Empty;
		private string _historyBlood = string.Empty;
		private string _historyLongTermMedication = string.Empty;
		private string _historyOther = string.Empty;
		private string _anesthesiaRiskAssessment = string.Empty;
		/// <summary>
		/// PlannedAnesthesiaMethod, PrimaryAnesthesia and SecondaryAnesthesia are stored
		/// separately. The class does not require the primary or secondary value to match the
		/// planned method.
		/// </summary>
		private string _plannedAnesthesiaMethod = string.Empty;
		private string _primaryAnesthesia = string.Empty;
		private string _secondaryAnesthesia = string.Empty;
		private string _postoperativeAnalgesia = string.Empty;
		/// <summary>
		/// IntubationMethod and IntubationOther sit side by side with no rule tying them together.
		/// Either one may be set without the other.
		/// </summary>
		private string _intubationMethod = string.Empty;
		private string _intubationOther = string.Empty;
		private string _preoperativeConsultation = string.Empty;
		private string _anesthesiaPreparation = string.Empty;
		private string _specialEquipment = string.Empty;
		/// <summary>
		/// RiskGrade and AnesthesiaRiskAssessment are both plain strings. No conversion or
		/// consistency check between them happens in this class.
		/// </summary>
		private string _riskGrade = string.Empty;
		private string _anesthesiologistId = string.Empty;
		private string _anesthesiologistName = string.Empty;
		private string _unitName = string.Empty;
		private string _anesthesiaUnitId = string.Empty;
		/// <summary>
		/// Starts at DefaultValue.DefaultValueForNullDate, the same constant used for
		/// last_modified. Both dates can therefore be tested for "unset" against one value.
		/// </summary>
		private DateTime _anesthesiaDate = DefaultValue.DefaultValueForNullDate;
		private string _unitId = string.Empty;
		/// <summary>
		/// Status is a byte with no enumeration declared here. Its codes are whatever the storing
		/// code writes. Like PatientAge, its initial value comes from
		/// DefaultValue.DefaultValueForByte.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The lower-case, underscored name is carried into the property of the same name, and so
		/// into the serialized member name.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region  构造函数
		/// <summary>
		/// 构造表映射类:AnesthesiaAssessmentRecord2
		/// </summary>
		public AnesthesiaAssessmentRecord2()
		{
		}
		#endregion

		#region      属性

		/// <summary>
        /// UserId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string UserId
		{
			// Getters return the field directly. DataContractSerializer does not run constructors
			// or field initializers when it deserializes. A member missing from the input
			// therefore comes back as null for strings, or as the type default (0,
			// DateTime.MinValue) for the other types, instead of the initial values set above.
			get { return _userId; }
			// Stores the value unchanged: no trimming, no length limit and no change notification.
			// Bound user interfaces are not told when it changes.
			set { _userId = value; }
		}

		/// <summary>
        /// ArchiveId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ArchiveId
		{
			get { return _archiveId; }
			set { _archiveId = value; }
		}

		/// <summary>
        /// AssessmentId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AssessmentId
		{
			get { return _assessmentId; }
			set { _assessmentId = value; }
		}

		/// <summary>
        /// WardName
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string WardName
		{
			// No DataMember here sets Name or Order. Each contract member is therefore named
			// exactly like its property, case included, and the serializer writes members in
			// alphabetical order. Renaming a property changes the wire format.
			get { return _wardName; }
			set { _wardName = value; }
		}

		/// <summary>
        /// BedNumber
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string BedNumber
		{
			// DataMember leaves IsRequired false. Input that lacks BedNumber, or any other member,
			// still deserializes without error.
			get { return _bedNumber; }
			set { _bedNumber = value; }
		}

		/// <summary>
        /// HospitalizationNumber
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HospitalizationNumber
		{
			get { return _hospitalizationNumber; }
			set { _hospitalizationNumber = value; }
		}

		/// <summary>
        /// PatientName
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PatientName
		{
			get { return _patientName; }
			set { _patientName = value; }
		}

		/// <summary>
        /// PatientGender
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PatientGender
		{
			get { return _patientGender; }
			set { _patientGender = value; }
		}

		/// <summary>
        /// PatientAge
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public byte PatientAge
		{
			get { return _patientAge; }
			set { _patientAge = value; }
		}

		/// <summary>
        /// Department
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string Department
		{
			get { return _department; }
			set { _department = value; }
		}

		/// <summary>
        /// Height
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public decimal Height
		{
			// A decimal keeps the digits it was given, including scale. For example, 1.70 stays
			// 1.70 with its trailing zero, and no binary floating-point rounding occurs.
			get { return _height; }
			set { _height = value; }
		}

		/// <summary>
        /// Weight
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public decimal Weight
		{
			get { return _weight; }
			set { _weight = value; }
		}

		/// <summary>
        /// PreoperativeDiagnosis
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PreoperativeDiagnosis
		{
			get { return _preoperativeDiagnosis; }
			set { _preoperativeDiagnosis = value; }
		}

		/// <summary>
        /// SurgeryName
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string SurgeryName
		{
			get { return _surgeryName; }
			set { _surgeryName = value; }
		}

		/// <summary>
        /// HistoryRespiratory
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryRespiratory
		{
			get { return _historyRespiratory; }
			set { _historyRespiratory = value; }
		}

		/// <summary>
        /// HistoryCirculatory
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryCirculatory
		{
			get { return _historyCirculatory; }
			set { _historyCirculatory = value; }
		}

		/// <summary>
        /// HistoryCerebrovascular
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryCerebrovascular
		{
			get { return _historyCerebrovascular; }
			set { _historyCerebrovascular = value; }
		}

		/// <summary>
        /// HistoryThyroid
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryThyroid
		{
			get { return _historyThyroid; }
			set { _historyThyroid = value; }
		}

		/// <summary>
        /// HistoryHypertension
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryHypertension
		{
			get { return _historyHypertension; }
			set { _historyHypertension = value; }
		}

		/// <summary>
        /// HistoryDrugAllergy
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryDrugAllergy
		{
			get { return _historyDrugAllergy; }
			set { _historyDrugAllergy = value; }
		}

		/// <summary>
        /// HistoryKidney
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryKidney
		{
			get { return _historyKidney; }
			set { _historyKidney = value; }
		}

		/// <summary>
        /// HistoryBlood
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryBlood
		{
			get { return _historyBlood; }
			set { _historyBlood = value; }
		}

		/// <summary>
        /// HistoryLongTermMedication
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryLongTermMedication
		{
			get { return _historyLongTermMedication; }
			set { _historyLongTermMedication = value; }
		}

		/// <summary>
        /// HistoryOther
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string HistoryOther
		{
			get { return _historyOther; }
			set { _historyOther = value; }
		}

		/// <summary>
        /// AnesthesiaRiskAssessment
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnesthesiaRiskAssessment
		{
			get { return _anesthesiaRiskAssessment; }
			set { _anesthesiaRiskAssessment = value; }
		}

		/// <summary>
        /// PlannedAnesthesiaMethod
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PlannedAnesthesiaMethod
		{
			get { return _plannedAnesthesiaMethod; }
			set { _plannedAnesthesiaMethod = value; }
		}

		/// <summary>
        /// PrimaryAnesthesia
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PrimaryAnesthesia
		{
			get { return _primaryAnesthesia; }
			set { _primaryAnesthesia = value; }
		}

		/// <summary>
        /// SecondaryAnesthesia
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string SecondaryAnesthesia
		{
			get { return _secondaryAnesthesia; }
			set { _secondaryAnesthesia = value; }
		}

		/// <summary>
        /// PostoperativeAnalgesia
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PostoperativeAnalgesia
		{
			get { return _postoperativeAnalgesia; }
			set { _postoperativeAnalgesia = value; }
		}

		/// <summary>
        /// IntubationMethod
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string IntubationMethod
		{
			get { return _intubationMethod; }
			set { _intubationMethod = value; }
		}

		/// <summary>
        /// IntubationOther
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string IntubationOther
		{
			get { return _intubationOther; }
			set { _intubationOther = value; }
		}

		/// <summary>
        /// PreoperativeConsultation
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PreoperativeConsultation
		{
			get { return _preoperativeConsultation; }
			set { _preoperativeConsultation = value; }
		}

		/// <summary>
        /// AnesthesiaPreparation
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnesthesiaPreparation
		{
			get { return _anesthesiaPreparation; }
			set { _anesthesiaPreparation = value; }
		}

		/// <summary>
        /// SpecialEquipment
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string SpecialEquipment
		{
			get { return _specialEquipment; }
			set { _specialEquipment = value; }
		}

		/// <summary>
        /// RiskGrade
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string RiskGrade
		{
			get { return _riskGrade; }
			set { _riskGrade = value; }
		}

		/// <summary>
        /// AnesthesiologistId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnesthesiologistId
		{
			get { return _anesthesiologistId; }
			set { _anesthesiologistId = value; }
		}

		/// <summary>
        /// AnesthesiologistName
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnesthesiologistName
		{
			get { return _anesthesiologistName; }
			set { _anesthesiologistName = value; }
		}

		/// <summary>
        /// UnitName
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string UnitName
		{
			get { return _unitName; }
			set { _unitName = value; }
		}

		/// <summary>
        /// AnesthesiaUnitId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnesthesiaUnitId
		{
			get { return _anesthesiaUnitId; }
			set { _anesthesiaUnitId = value; }
		}

		/// <summary>
        /// AnesthesiaDate
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public DateTime AnesthesiaDate
		{
			// The DateTime is returned with whatever Kind it was given. The class does no
			// time-zone conversion, so the serializer writes a UTC, a local and an unspecified
			// value in different forms.
			get { return _anesthesiaDate; }
			set { _anesthesiaDate = value; }
		}

		/// <summary>
        /// UnitId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}

		/// <summary>
        /// Status
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public byte Status
		{
			get { return _status; }
			set { _status = value; }
		}

		/// <summary>
        /// last_modified
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public DateTime last_modified
		{
			// Nothing in the class updates this timestamp when other properties change. It
			// reflects only what a caller last assigned.
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	}
}
