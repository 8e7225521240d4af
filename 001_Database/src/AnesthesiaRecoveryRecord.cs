/*
 * Holds one recovery-handover record as private fields behind public get/set properties, with
 * nothing computed and no method besides an empty constructor. The class is a data contract with
 * DataMember on every property, so each property is serialized under its own name. It shares names
 * and initial values with the assessment record for UserId, ArchiveId, the patient fields,
 * AnesthesiologistName, AnesthesiologistId, UnitId, Status and last_modified. The department,
 * however, is DepartmentName here rather than Department, so any mapping between the two classes
 * must rename it. Instances share no static state.
 */
using System;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 表映射类:麻醉恢复交接记录
	/// </summary>
    [System.Runtime.Serialization.DataContract]
	public class AnesthesiaRecoveryRecord
	{
		#region      成员字段集合
		/// <summary>
		/// Each string field starts as "" rather than null. Its setter still accepts null.
		/// </summary>
		private string _userId = string.Empty;
		private string _archiveId = string.Empty;
		private string _recoveryId = string.Empty;
		private string _patientName = string.Empty;
		private string _patientGender = string.Empty;
		/// <summary>
		/// The byte type limits the age to 0 to 255. Out-of-range ints wrap when cast unchecked, or
		/// throw when cast checked.
		/// </summary>
		private byte _patientAge = DefaultValue.DefaultValueForByte;
		private string _departmentName = string.Empty;
		private string _bedNumber = string.Empty;
		private string _hospitalizationNumber = string.Empty;
		private string _diagnosisAndSurgery = string.Empty;
		private string _anesthesiaMethod = string.Empty;
		/// <summary>
		/// The duration is a string, not a TimeSpan or a number. No arithmetic or unit check
		/// happens here, and the text stored is the text returned.
		/// </summary>
		private string _anesthesiaDuration = string.Empty;
		private string _patientDisposition = string.Empty;
		private string _vitalSignsStatus = string.Empty;
		/// <summary>
		/// Stored and serialized under exactly this spelling. The property has the same name, so
		/// changing either spelling changes the contract member name.
		/// </summary>
		private string _cs_stewerd = string.Empty;
		private string _airwayManagement = string.Empty;
		private string _respiratoryStatus = string.Empty;
		private string _consciousnessState = string.Empty;
		private string _anesthesiaComplication = string.Empty;
		private string _analgesiaMethod = string.Empty;
		/// <summary>
		/// PainScore, NauseaScore and SedationLevel are strings, so a score of 3 is held as "3".
		/// They compare as text: in ordinal order, "10" sorts before "3".
		/// </summary>
		private string _painScore = string.Empty;
		private string _nauseaScore = string.Empty;
		private string _sedationLevel = string.Empty;
		private string _indwellingCatheterStatus = string.Empty;
		/// <summary>
		/// EntryTime starts at DefaultValue.DefaultValueForNullDate, and last_modified uses the
		/// same constant. Either can be tested for "unset" against that value.
		/// </summary>
		private DateTime _entryTime = DefaultValue.DefaultValueForNullDate;
		private string _anesthesiologistName = string.Empty;
		private string _anesthesiologistId = string.Empty;
		private string _unitId = string.Empty;
		/// <summary>
		/// Status is a byte whose codes are defined by the code that writes it. No enumeration is
		/// declared here.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region  构造函数
		/// <summary>
		/// 构造表映射类:AnesthesiaRecoveryRecord
		/// </summary>
		public AnesthesiaRecoveryRecord()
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
			// If the object came from a data contract deserializer, field initializers did not
			// run. A member absent from the input reads as null here rather than "".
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
        /// RecoveryId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string RecoveryId
		{
			get { return _recoveryId; }
			set { _recoveryId = value; }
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
			// Returns the stored byte as is. A caller that widens it to int gets a value from 0 to
			// 255.
			get { return _patientAge; }
			set { _patientAge = value; }
		}

		/// <summary>
        /// DepartmentName
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string DepartmentName
		{
			// Unlike the assessment record, this class names the department DepartmentName.
			// Serialized data therefore uses that member name too.
			get { return _departmentName; }
			set { _departmentName = value; }
		}

		/// <summary>
        /// BedNumber
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string BedNumber
		{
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
        /// DiagnosisAndSurgery
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string DiagnosisAndSurgery
		{
			get { return _diagnosisAndSurgery; }
			set { _diagnosisAndSurgery = value; }
		}

		/// <summary>
        /// AnesthesiaMethod
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnesthesiaMethod
		{
			get { return _anesthesiaMethod; }
			set { _anesthesiaMethod = value; }
		}

		/// <summary>
        /// AnesthesiaDuration
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnesthesiaDuration
		{
			get { return _anesthesiaDuration; }
			set { _anesthesiaDuration = value; }
		}

		/// <summary>
        /// PatientDisposition
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PatientDisposition
		{
			get { return _patientDisposition; }
			set { _patientDisposition = value; }
		}

		/// <summary>
        /// VitalSignsStatus
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string VitalSignsStatus
		{
			get { return _vitalSignsStatus; }
			set { _vitalSignsStatus = value; }
		}

		/// <summary>
        /// cs_stewerd
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string cs_stewerd
		{
			// The getter returns the field unchanged. Nothing validates or formats its text.
			get { return _cs_stewerd; }
			set { _cs_stewerd = value; }
		}

		/// <summary>
        /// AirwayManagement
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AirwayManagement
		{
			get { return _airwayManagement; }
			set { _airwayManagement = value; }
		}

		/// <summary>
        /// RespiratoryStatus
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string RespiratoryStatus
		{
			get { return _respiratoryStatus; }
			set { _respiratoryStatus = value; }
		}

		/// <summary>
        /// ConsciousnessState
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string ConsciousnessState
		{
			get { return _consciousnessState; }
			set { _consciousnessState = value; }
		}

		/// <summary>
        /// AnesthesiaComplication
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnesthesiaComplication
		{
			get { return _anesthesiaComplication; }
			set { _anesthesiaComplication = value; }
		}

		/// <summary>
        /// AnalgesiaMethod
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnalgesiaMethod
		{
			get { return _analgesiaMethod; }
			set { _analgesiaMethod = value; }
		}

		/// <summary>
        /// PainScore
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string PainScore
		{
			// Whatever text was set comes back verbatim, including an empty string or null.
			// Numeric use needs parsing by the caller.
			get { return _painScore; }
			set { _painScore = value; }
		}

		/// <summary>
        /// NauseaScore
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string NauseaScore
		{
			get { return _nauseaScore; }
			set { _nauseaScore = value; }
		}

		/// <summary>
        /// SedationLevel
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string SedationLevel
		{
			get { return _sedationLevel; }
			set { _sedationLevel = value; }
		}

		/// <summary>
        /// IndwellingCatheterStatus
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string IndwellingCatheterStatus
		{
			get { return _indwellingCatheterStatus; }
			set { _indwellingCatheterStatus = value; }
		}

		/// <summary>
        /// EntryTime
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public DateTime EntryTime
		{
			// Returned with the Kind it was assigned. No conversion to local or UTC time happens
			// here.
			get { return _entryTime; }
			set { _entryTime = value; }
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
        /// AnesthesiologistId
		/// </summary>
        [System.Runtime.Serialization.DataMember]
		public string AnesthesiologistId
		{
			get { return _anesthesiologistId; }
			set { _anesthesiologistId = value; }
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
			// Holds only what a caller last assigned. Setting other properties never refreshes it.
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	}
}
