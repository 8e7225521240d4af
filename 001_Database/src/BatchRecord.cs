using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// With no Name or Namespace on [DataContract], the contract name is BatchRecord in a namespace
	/// derived from the CLR namespace Database, so renaming or moving the class changes which
	/// serialized data it matches.
	/// </summary>
	[DataContract]
	public class BatchRecord
	{
		/// <summary>
		/// Empty; only objects made with new receive the field initializer values below.
		/// </summary>
		public BatchRecord()
		{
		}
		
		#region Model

		#region 成员变量
		private string _userId = String.Empty;
		[DataMember]
		public string UserId
		{
  			get{ return _userId; }
			set{ _userId = value; }
		}

		private string _batchId = String.Empty;
		[DataMember]
		public string BatchId
		{
  			get{ return _batchId; }
			set{ _batchId = value; }
		}

		private string _subjectId = String.Empty;
		[DataMember]
		public string SubjectId
		{
  			get{ return _subjectId; }
			set{ _subjectId = value; }
		}

		private string _examId = String.Empty;
		[DataMember]
		public string ExamId
		{
  			get{ return _examId; }
			set{ _examId = value; }
		}

		private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime RecordDate
		{
  			get{ return _recordDate; }
			set{ _recordDate = value; }
		}

		/// <summary>
		/// AgeYears is a byte holding 0 to 255; an unchecked cast from a larger int wraps, so
		/// (byte)300 gives 44, while a checked cast throws OverflowException.
		/// </summary>
		private byte _ageYears = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AgeYears
		{
  			get{ return _ageYears; }
			set{ _ageYears = value; }
		}

		/// <summary>
		/// AgeMonths is a whole int and ExactAgeMonths below is a decimal; nothing here derives one
		/// from the other, so both must be assigned.
		/// </summary>
		private int _ageMonths = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int AgeMonths
		{
  			get{ return _ageMonths; }
			set{ _ageMonths = value; }
		}

		private decimal _exactAgeMonths = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ExactAgeMonths
		{
  			get{ return _exactAgeMonths; }
			set{ _exactAgeMonths = value; }
		}

		/// <summary>
		/// ActualAge and BaselineActualAge are free text stored beside the numeric ages; the class
		/// neither parses them nor checks them against the numbers.
		/// </summary>
		private string _actualAge = String.Empty;
		[DataMember]
		public string ActualAge
		{
  			get{ return _actualAge; }
			set{ _actualAge = value; }
		}

		private int _baselineAgeMonths = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int BaselineAgeMonths
		{
  			get{ return _baselineAgeMonths; }
			set{ _baselineAgeMonths = value; }
		}

		private string _baselineActualAge = String.Empty;
		[DataMember]
		public string BaselineActualAge
		{
  			get{ return _baselineActualAge; }
			set{ _baselineActualAge = value; }
		}

		/// <summary>
		/// dyd_fych, jxdz_fych, yy_fych and grsh_fych are bytes, each followed by a bool property;
		/// the two values in each pair are stored independently, and no setter keeps them in step.
		/// </summary>
		private byte _dyd_fych = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte dyd_fych
		{
  			get{ return _dyd_fych; }
			set{ _dyd_fych = value; }
		}

		/// <summary>
		/// Bools start false, and a deserialized record missing this member also reads false, so
		/// false cannot distinguish not set from set to false.
		/// </summary>
		private bool _grossMotorValid = false;
		[DataMember]
		public bool GrossMotorValid
		{
  			get{ return _grossMotorValid; }
			set{ _grossMotorValid = value; }
		}

		private byte _jxdz_fych = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte jxdz_fych
		{
  			get{ return _jxdz_fych; }
			set{ _jxdz_fych = value; }
		}

		private bool _fineMotorValid = false;
		[DataMember]
		public bool FineMotorValid
		{
  			get{ return _fineMotorValid; }
			set{ _fineMotorValid = value; }
		}

		private byte _yy_fych = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte yy_fych
		{
  			get{ return _yy_fych; }
			set{ _yy_fych = value; }
		}

		private bool _languageValid = false;
		[DataMember]
		public bool LanguageValid
		{
  			get{ return _languageValid; }
			set{ _languageValid = value; }
		}

		private byte _grsh_fych = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte grsh_fych
		{
  			get{ return _grsh_fych; }
			set{ _grsh_fych = value; }
		}

		private bool _personalSocialValid = false;
		[DataMember]
		public bool PersonalSocialValid
		{
  			get{ return _personalSocialValid; }
			set{ _personalSocialValid = value; }
		}

		private string _batchResult = String.Empty;
		[DataMember]
		public string BatchResult
		{
  			get{ return _batchResult; }
			set{ _batchResult = value; }
		}

		private string _guidance = String.Empty;
		[DataMember]
		public string Guidance
		{
  			get{ return _guidance; }
			set{ _guidance = value; }
		}

		private string _batchUnitId = String.Empty;
		[DataMember]
		public string BatchUnitId
		{
  			get{ return _batchUnitId; }
			set{ _batchUnitId = value; }
		}

		private string _batchUnitName = String.Empty;
		[DataMember]
		public string BatchUnitName
		{
  			get{ return _batchUnitName; }
			set{ _batchUnitName = value; }
		}

		private string _batchInspector = String.Empty;
		[DataMember]
		public string BatchInspector
		{
  			get{ return _batchInspector; }
			set{ _batchInspector = value; }
		}

		private DateTime _reportDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ReportDate
		{
  			get{ return _reportDate; }
			set{ _reportDate = value; }
		}

		/// <summary>
		/// ReportWeekday is stored text, not computed from ReportDate, so changing ReportDate
		/// leaves it unchanged.
		/// </summary>
		private string _reportWeekday = String.Empty;
		[DataMember]
		public string ReportWeekday
		{
  			get{ return _reportWeekday; }
			set{ _reportWeekday = value; }
		}

		private string _reportInspector = String.Empty;
		[DataMember]
		public string ReportInspector
		{
  			get{ return _reportInspector; }
			set{ _reportInspector = value; }
		}

		private string _remark = String.Empty;
		[DataMember]
		public string Remark
		{
  			get{ return _remark; }
			set{ _remark = value; }
		}

		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status
		{
  			get{ return _status; }
			set{ _status = value; }
		}

		private string _orgId = String.Empty;
		[DataMember]
		public string OrgId
		{
  			get{ return _orgId; }
			set{ _orgId = value; }
		}

		private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime Version
		{
  			get{ return _version; }
			set{ _version = value; }
		}

		private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime CreatedDate
		{
  			get{ return _createdDate; }
			set{ _createdDate = value; }
		}

		private string _createdByName = String.Empty;
		[DataMember]
		public string CreatedByName
		{
  			get{ return _createdByName; }
			set{ _createdByName = value; }
		}

		private DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ModifiedDate
		{
  			get{ return _modifiedDate; }
			set{ _modifiedDate = value; }
		}

		private string _modifiedByName = String.Empty;
		[DataMember]
		public string ModifiedByName
		{
  			get{ return _modifiedByName; }
			set{ _modifiedByName = value; }
		}

		private string _machineId = String.Empty;
		[DataMember]
		public string MachineId
		{
  			get{ return _machineId; }
			set{ _machineId = value; }
		}

		/// <summary>
		/// No [DataMember] sets an Order, so members are written alphabetically by name; lowercase
		/// names such as dyd_fych and last_modified sort after the capitalized ones, and adding a
		/// member shifts the element order.
		/// </summary>
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime last_modified
		{
  			get{ return _last_modified; }
			set{ _last_modified = value; }
		}

		/// <summary>
		/// IsSynced starts false on new objects, and no setter in this class resets it when other
		/// properties change.
		/// </summary>
		private bool _isSynced = false;
		[DataMember]
		public bool IsSynced
		{
  			get{ return _isSynced; }
			set{ _isSynced = value; }
		}
		#endregion
		

		#endregion

	}
}
