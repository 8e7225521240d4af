/*
 * Holds one screening record as plain state for DataContractSerializer. Each private field starts
 * at an empty string, false or a DefaultValue constant, and each DataMember property returns or
 * replaces its field without checks. The score bytes, TotalScore and the three Judge flags are all
 * stored values, so the code that sets them must work out any total or judgement and keep them in
 * step. Serialized member names follow the property names, including the lowercase last_modified
 * and appid.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
	// Database.ScreeningRecord2
	[DataContractAttribute ()]
	public class ScreeningRecord2
	{

        #region Constructors...................
		/// <summary>
		/// Only code that creates the object directly runs the field initializers.
		/// DataContractSerializer skips both this constructor and the initializers.
		/// </summary>
		public ScreeningRecord2 ()
		{

		}
        #endregion

		#region Private Variateles...........
		private string _userId = string.Empty;
		private string _batchId = string.Empty;
		private string _evaluationId = string.Empty;
		private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
		private byte _age = DefaultValue.DefaultValueForByte;
		private int _ageMonths = DefaultValue.DefaultValueForInt;
		private string _residence = string.Empty;
		private string _caregiverName = string.Empty;
		private string _caregiverRelation = string.Empty;
		/// <summary>
		/// The phone is kept as a string, so leading zeros and separators survive exactly as
		/// entered.
		/// </summary>
		private string _caregiverPhone = string.Empty;
		/// <summary>
		/// IsReturned and IsPendingReturn are separate flags; setting one never changes the other.
		/// </summary>
		private Boolean _isReturned = false;
		private byte _scoreW1 = DefaultValue.DefaultValueForByte;
		private byte _scoreW2 = DefaultValue.DefaultValueForByte;
		private byte _scoreW3 = DefaultValue.DefaultValueForByte;
		private byte _scoreW4 = DefaultValue.DefaultValueForByte;
		private byte _scoreW5 = DefaultValue.DefaultValueForByte;
		private byte _scoreYes = DefaultValue.DefaultValueForByte;
		private byte _scoreNo = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// TotalScore is not computed from the score fields above. In C#, byte plus byte gives int,
		/// so a caller summing five scores of 60 gets 300 and must cast; unchecked, that stores 44.
		/// </summary>
		private byte _totalScore = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The three Judge flags have no exclusivity rule here, so JudgeYes and JudgeNo may both be
		/// true.
		/// </summary>
		private Boolean _judgeYes = false;
		private Boolean _judgeNo = false;
		private Boolean _judgeRisk = false;
		private string _batchUnitId = string.Empty;
		private string _batchUnitName = string.Empty;
		private string _batchOfficer = string.Empty;
		private string _advice = string.Empty;
		private string _remark = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		/// <summary>
		/// VersionDate, like the other dates, stays at DefaultValueForNullDate until assigned. A
		/// deserialized record missing it gets DateTime.MinValue instead.
		/// </summary>
		private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _createdBy = string.Empty;
		private DateTime _syncDate = DefaultValue.DefaultValueForNullDate;
		private string _syncBy = string.Empty;
		private string _machineId = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private Boolean _isUploaded = false;
		private string _source = string.Empty;
		private Boolean _hasReport = false;
		/// <summary>
		/// IsEnabled starts false on a new instance and stays so until set.
		/// </summary>
		private Boolean _isEnabled = false;
		private Boolean _isPendingReturn = false;
		private string _appid = string.Empty;
		#endregion

        #region Public Variateles...........
		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
		[DataMember]
		public string BatchId
		{
			get { return _batchId; }
			set { _batchId = value; }
		}
		[DataMember]
		public string EvaluationId
		{
			get { return _evaluationId; }
			set { _evaluationId = value; }
		}
		[DataMember]
		public DateTime RecordDate
		{
			get { return _recordDate; }
			set { _recordDate = value; }
		}
		[DataMember]
		public Byte Age
		{
			get { return _age; }
			set { _age = value; }
		}
		[DataMember]
		public int AgeMonths
		{
			get { return _ageMonths; }
			set { _ageMonths = value; }
		}
		[DataMember]
		public string Residence
		{
			get { return _residence; }
			set { _residence = value; }
		}
		[DataMember]
		public string CaregiverName
		{
			get { return _caregiverName; }
			set { _caregiverName = value; }
		}
		[DataMember]
		public string CaregiverRelation
		{
			get { return _caregiverRelation; }
			set { _caregiverRelation = value; }
		}
		[DataMember]
		public string CaregiverPhone
		{
			get { return _caregiverPhone; }
			set { _caregiverPhone = value; }
		}
		[DataMember]
		public Boolean IsReturned
		{
			get { return _isReturned; }
			set { _isReturned = value; }
		}
		/// <summary>
		/// Setters store the byte as given, so the caller must enforce any range narrower than 0 to
		/// 255.
		/// </summary>
		[DataMember]
		public Byte ScoreW1
		{
			get { return _scoreW1; }
			set { _scoreW1 = value; }
		}
		[DataMember]
		public Byte ScoreW2
		{
			get { return _scoreW2; }
			set { _scoreW2 = value; }
		}
		[DataMember]
		public Byte ScoreW3
		{
			get { return _scoreW3; }
			set { _scoreW3 = value; }
		}
		[DataMember]
		public Byte ScoreW4
		{
			get { return _scoreW4; }
			set { _scoreW4 = value; }
		}
		[DataMember]
		public Byte ScoreW5
		{
			get { return _scoreW5; }
			set { _scoreW5 = value; }
		}
		[DataMember]
		public Byte ScoreYes
		{
			get { return _scoreYes; }
			set { _scoreYes = value; }
		}
		[DataMember]
		public Byte ScoreNo
		{
			get { return _scoreNo; }
			set { _scoreNo = value; }
		}
		/// <summary>
		/// Reading TotalScore returns only the stored byte; it does not reflect later changes to
		/// ScoreW1 through ScoreNo.
		/// </summary>
		[DataMember]
		public Byte TotalScore
		{
			get { return _totalScore; }
			set { _totalScore = value; }
		}
		[DataMember]
		public Boolean JudgeYes
		{
			get { return _judgeYes; }
			set { _judgeYes = value; }
		}
		[DataMember]
		public Boolean JudgeNo
		{
			get { return _judgeNo; }
			set { _judgeNo = value; }
		}
		[DataMember]
		public Boolean JudgeRisk
		{
			get { return _judgeRisk; }
			set { _judgeRisk = value; }
		}
		[DataMember]
		public string BatchUnitId
		{
			get { return _batchUnitId; }
			set { _batchUnitId = value; }
		}
		[DataMember]
		public string BatchUnitName
		{
			get { return _batchUnitName; }
			set { _batchUnitName = value; }
		}
		[DataMember]
		public string BatchOfficer
		{
			get { return _batchOfficer; }
			set { _batchOfficer = value; }
		}
		/// <summary>
		/// Advice and Remark are free text with no length limit in this class.
		/// </summary>
		[DataMember]
		public string Advice
		{
			get { return _advice; }
			set { _advice = value; }
		}
		[DataMember]
		public string Remark
		{
			get { return _remark; }
			set { _remark = value; }
		}
		[DataMember]
		public Byte Status
		{
			get { return _status; }
			set { _status = value; }
		}
		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
		[DataMember]
		public DateTime VersionDate
		{
			get { return _versionDate; }
			set { _versionDate = value; }
		}
		[DataMember]
		public DateTime CreatedDate
		{
			get { return _createdDate; }
			set { _createdDate = value; }
		}
		[DataMember]
		public string CreatedBy
		{
			get { return _createdBy; }
			set { _createdBy = value; }
		}
		[DataMember]
		public DateTime SyncDate
		{
			get { return _syncDate; }
			set { _syncDate = value; }
		}
		[DataMember]
		public string SyncBy
		{
			get { return _syncBy; }
			set { _syncBy = value; }
		}
		[DataMember]
		public string MachineId
		{
			get { return _machineId; }
			set { _machineId = value; }
		}
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		[DataMember]
		public Boolean IsUploaded
		{
			get { return _isUploaded; }
			set { _isUploaded = value; }
		}
		/// <summary>
		/// Source accepts any string, including null; this class defines no list of allowed values.
		/// </summary>
		[DataMember]
		public string Source
		{
			get { return _source; }
			set { _source = value; }
		}
		[DataMember]
		public Boolean HasReport
		{
			get { return _hasReport; }
			set { _hasReport = value; }
		}
		[DataMember]
		public Boolean IsEnabled
		{
			get { return _isEnabled; }
			set { _isEnabled = value; }
		}
		[DataMember]
		public Boolean IsPendingReturn
		{
			get { return _isPendingReturn; }
			set { _isPendingReturn = value; }
		}
		/// <summary>
		/// The lowercase property name is also the serialized member name, so renaming it changes
		/// the format for every party reading this contract.
		/// </summary>
		[DataMember]
		public string appid
		{
			get { return _appid; }
			set { _appid = value; }
		}
		#endregion
	}
// Database.ScreeningRecord2
}
