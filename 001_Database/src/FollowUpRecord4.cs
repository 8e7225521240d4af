/*
 * Holds one follow-up record as private fields behind public get/set properties, with no logic
 * besides an empty constructor. The class is a data contract and every property is a DataMember,
 * so a data contract serializer carries all of them under their property names. Besides free-text
 * notes, it holds several byte codes, two decimals and two follow-up-specific dates. These start
 * from the DefaultValue constants, while strings start empty. No property depends on another, and
 * no call order is required.
 */
using System;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 表映射类:随访记录
	/// </summary>
    [System.Runtime.Serialization.DataContract]
	public class FollowUpRecord4
	{
		#region      成员字段集合
		/// <summary>
		/// Strings start as "" so a new instance never returns null. Setters store null if given
		/// it.
		/// </summary>
		private string _userId = string.Empty;
		private string _archiveId = string.Empty;
		private string _followUpId = string.Empty;
		private string _surgeryType = string.Empty;
		private string _followUpMethod = string.Empty;
		/// <summary>
		/// FollowUpDate and LastExamDate are independent. No ordering check exists, so LastExamDate
		/// may be later than FollowUpDate, or may stay at the null-date default.
		/// </summary>
		private DateTime _followUpDate = DefaultValue.DefaultValueForNullDate;
		private string _chiefComplaint = string.Empty;
		private DateTime _lastExamDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Three parallel finding strings, kept under the names shown. Each one is set and read on
		/// its own.
		/// </summary>
		private string _examFindingBc = string.Empty;
		private string _examFindingX = string.Empty;
		private string _examFindingWs = string.Empty;
		private string _examStatus = string.Empty;
		private string _complicationNote = string.Empty;
		private string _postoperativeExamStatus = string.Empty;
		/// <summary>
		/// PostoperativeWeight starts from DefaultValue.DefaultValueForDecimal. A test for an
		/// unentered weight should compare against that constant.
		/// </summary>
		private decimal _postoperativeWeight = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// A pair of byte codes with no enumeration in this class. Each holds 0 to 255, and the
		/// meaning of each value comes from the code that writes it.
		/// </summary>
		private byte _postoperativeStatusCode1 = DefaultValue.DefaultValueForByte;
		private byte _postoperativeStatusCode2 = DefaultValue.DefaultValueForByte;
		private string _postoperativeConditionNote = string.Empty;
		private string _postoperativeComplicationNote = string.Empty;
		private string _followUpConditionNote = string.Empty;
		private string _followUpTestResult = string.Empty;
		private string _followUpComplicationNote = string.Empty;
		private string _examResult = string.Empty;
		private string _medicationFollowUp = string.Empty;
		/// <summary>
		/// ProgressCode1 and ProgressCode2 follow the same byte pattern as the postoperative codes.
		/// Nothing here keeps the pairs consistent with each other.
		/// </summary>
		private byte _progressCode1 = DefaultValue.DefaultValueForByte;
		private byte _progressCode2 = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// A decimal holds a reading such as 36.7 exactly, where a double could only approximate
		/// it.
		/// </summary>
		private decimal _progressTemperature = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// A byte limits the pulse to 0 to 255. Casting an int of 260 unchecked stores 4 (260 −
		/// 256), and a checked cast throws instead.
		/// </summary>
		private byte _progressPulse = DefaultValue.DefaultValueForByte;
		private string _progressSymptomNote = string.Empty;
		private string _progressCourse = string.Empty;
		/// <summary>
		/// Kept as one string, so nothing here parses, splits or range-checks the reading.
		/// </summary>
		private string _progressBloodPressure = string.Empty;
		/// <summary>
		/// A byte code, initialised from DefaultValue.DefaultValueForByte like the other byte
		/// fields. Its values are defined by the writer.
		/// </summary>
		private byte _progressCoughStatus = DefaultValue.DefaultValueForByte;
		private string _progressRecoveryNote = string.Empty;
		private string _diagnosisOpinion = string.Empty;
		/// <summary>
		/// FollowUpStaffName, FollowUpStaffId and FollowUpDoctorName are separate strings. Setting
		/// an id does not fill in a name, and the reverse is also true.
		/// </summary>
		private string _followUpStaffName = string.Empty;
		private string _followUpStaffId = string.Empty;
		private string _followUpDoctorName = string.Empty;
		private string _sfysid = string.Empty;
		private string _unitId = string.Empty;
		/// <summary>
		/// A byte status code, with no enumeration here. It starts from the shared byte default.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region  构造函数
		/// <summary>
		/// 构造表映射类:FollowUpRecord4
		/// </summary>
		public FollowUpRecord4()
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
			// Getters return fields directly. After data contract deserialization, initializers
			// have not run, so missing members read as null or as the type default.
			get { return _userId; }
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
        /// FollowUpId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string FollowUpId
		{
			get { return _followUpId; }
			set { _followUpId = value; }
		}

		/// <summary>
        /// SurgeryType
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string SurgeryType
		{
			get { return _surgeryType; }
			set { _surgeryType = value; }
		}

		/// <summary>
        /// FollowUpMethod
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string FollowUpMethod
		{
			get { return _followUpMethod; }
			set { _followUpMethod = value; }
		}

		/// <summary>
        /// FollowUpDate
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public DateTime FollowUpDate
		{
			// The date comes back with whatever DateTime Kind it was given. No time-zone
			// adjustment is made.
			get { return _followUpDate; }
			set { _followUpDate = value; }
		}

		/// <summary>
        /// ChiefComplaint
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ChiefComplaint
		{
			get { return _chiefComplaint; }
			set { _chiefComplaint = value; }
		}

		/// <summary>
        /// LastExamDate
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public DateTime LastExamDate
		{
			get { return _lastExamDate; }
			set { _lastExamDate = value; }
		}

		/// <summary>
        /// ExamFindingBc
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ExamFindingBc
		{
			get { return _examFindingBc; }
			set { _examFindingBc = value; }
		}

		/// <summary>
        /// ExamFindingX
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ExamFindingX
		{
			get { return _examFindingX; }
			set { _examFindingX = value; }
		}

		/// <summary>
        /// ExamFindingWs
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ExamFindingWs
		{
			get { return _examFindingWs; }
			set { _examFindingWs = value; }
		}

		/// <summary>
        /// ExamStatus
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ExamStatus
		{
			get { return _examStatus; }
			set { _examStatus = value; }
		}

		/// <summary>
        /// ComplicationNote
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ComplicationNote
		{
			get { return _complicationNote; }
			set { _complicationNote = value; }
		}

		/// <summary>
        /// PostoperativeExamStatus
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PostoperativeExamStatus
		{
			get { return _postoperativeExamStatus; }
			set { _postoperativeExamStatus = value; }
		}

		/// <summary>
        /// PostoperativeWeight
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public decimal PostoperativeWeight
		{
			// Returns the decimal with its original scale. For example, 65.0 stays 65.0.
			get { return _postoperativeWeight; }
			set { _postoperativeWeight = value; }
		}

		/// <summary>
        /// PostoperativeStatusCode1
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public byte PostoperativeStatusCode1
		{
			// Returns the raw byte code. Translating it into anything readable is left to callers.
			get { return _postoperativeStatusCode1; }
			set { _postoperativeStatusCode1 = value; }
		}

		/// <summary>
        /// PostoperativeStatusCode2
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public byte PostoperativeStatusCode2
		{
			get { return _postoperativeStatusCode2; }
			set { _postoperativeStatusCode2 = value; }
		}

		/// <summary>
        /// PostoperativeConditionNote
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PostoperativeConditionNote
		{
			get { return _postoperativeConditionNote; }
			set { _postoperativeConditionNote = value; }
		}

		/// <summary>
        /// PostoperativeComplicationNote
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PostoperativeComplicationNote
		{
			get { return _postoperativeComplicationNote; }
			set { _postoperativeComplicationNote = value; }
		}

		/// <summary>
        /// FollowUpConditionNote
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string FollowUpConditionNote
		{
			get { return _followUpConditionNote; }
			set { _followUpConditionNote = value; }
		}

		/// <summary>
        /// FollowUpTestResult
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string FollowUpTestResult
		{
			get { return _followUpTestResult; }
			set { _followUpTestResult = value; }
		}

		/// <summary>
        /// FollowUpComplicationNote
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string FollowUpComplicationNote
		{
			get { return _followUpComplicationNote; }
			set { _followUpComplicationNote = value; }
		}

		/// <summary>
        /// ExamResult
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ExamResult
		{
			get { return _examResult; }
			set { _examResult = value; }
		}

		/// <summary>
        /// MedicationFollowUp
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string MedicationFollowUp
		{
			get { return _medicationFollowUp; }
			set { _medicationFollowUp = value; }
		}

		/// <summary>
        /// ProgressCode1
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public byte ProgressCode1
		{
			get { return _progressCode1; }
			set { _progressCode1 = value; }
		}

		/// <summary>
        /// ProgressCode2
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public byte ProgressCode2
		{
			get { return _progressCode2; }
			set { _progressCode2 = value; }
		}

		/// <summary>
        /// ProgressTemperature
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public decimal ProgressTemperature
		{
			// The decimal is serialized as a decimal number, so the exact digits survive a
			// serialize/deserialize round trip.
			get { return _progressTemperature; }
			set { _progressTemperature = value; }
		}

		/// <summary>
        /// ProgressPulse
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public byte ProgressPulse
		{
			get { return _progressPulse; }
			// Accepts any byte with no range check, so 0 is stored just like any other value.
			set { _progressPulse = value; }
		}

		/// <summary>
        /// ProgressSymptomNote
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ProgressSymptomNote
		{
			get { return _progressSymptomNote; }
			set { _progressSymptomNote = value; }
		}

		/// <summary>
        /// ProgressCourse
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ProgressCourse
		{
			get { return _progressCourse; }
			set { _progressCourse = value; }
		}

		/// <summary>
        /// ProgressBloodPressure
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ProgressBloodPressure
		{
			// Returns the stored text verbatim, which may be empty or null.
			get { return _progressBloodPressure; }
			set { _progressBloodPressure = value; }
		}

		/// <summary>
        /// ProgressCoughStatus
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public byte ProgressCoughStatus
		{
			get { return _progressCoughStatus; }
			set { _progressCoughStatus = value; }
		}

		/// <summary>
        /// ProgressRecoveryNote
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ProgressRecoveryNote
		{
			get { return _progressRecoveryNote; }
			set { _progressRecoveryNote = value; }
		}

		/// <summary>
        /// DiagnosisOpinion
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string DiagnosisOpinion
		{
			get { return _diagnosisOpinion; }
			set { _diagnosisOpinion = value; }
		}

		/// <summary>
        /// FollowUpStaffName
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string FollowUpStaffName
		{
			get { return _followUpStaffName; }
			set { _followUpStaffName = value; }
		}

		/// <summary>
        /// FollowUpStaffId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string FollowUpStaffId
		{
			get { return _followUpStaffId; }
			set { _followUpStaffId = value; }
		}

		/// <summary>
        /// FollowUpDoctorName
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string FollowUpDoctorName
		{
			get { return _followUpDoctorName; }
			set { _followUpDoctorName = value; }
		}

		/// <summary>
        /// sfysid
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string sfysid
		{
			// The contract member name is this exact lower-case name, because no DataMember Name
			// is given.
			get { return _sfysid; }
			set { _sfysid = value; }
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
			// Nothing updates this automatically. It holds the caller's last assignment.
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	}
}
