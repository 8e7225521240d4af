using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// [DataContract] is opt-in: a property added without [DataMember] is left out of serialized
	/// data.
	/// </summary>
	[DataContract]
	public class sj_etzqfz_gesell
	{
		/// <summary>
		/// Empty; field initializers apply only to instances created with new.
		/// </summary>
		public sj_etzqfz_gesell()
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

		private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime RecordDate
		{
  			get{ return _recordDate; }
			set{ _recordDate = value; }
		}

		/// <summary>
		/// TotalScore and BaselineTotal are decimal, so fractional values round-trip without binary
		/// rounding; 0.1 plus 0.2 is exactly 0.3 in decimal.
		/// </summary>
		private decimal _totalScore = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal TotalScore
		{
  			get{ return _totalScore; }
			set{ _totalScore = value; }
		}

		/// <summary>
		/// AgeMonths is decimal here but an int on BatchRecord; copying 18.5 into that int needs an
		/// explicit cast, which truncates it to 18.
		/// </summary>
		private decimal _ageMonths = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal AgeMonths
		{
  			get{ return _ageMonths; }
			set{ _ageMonths = value; }
		}

		/// <summary>
		/// ActualAge and BaselineActualAge are free text; nothing here parses them or checks them
		/// against AgeMonths or BaselineAgeMonths.
		/// </summary>
		private string _actualAge = String.Empty;
		[DataMember]
		public string ActualAge
		{
  			get{ return _actualAge; }
			set{ _actualAge = value; }
		}

		private bool _isNormal = false;
		[DataMember]
		public bool IsNormal
		{
  			get{ return _isNormal; }
			set{ _isNormal = value; }
		}

		private decimal _baselineTotal = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal BaselineTotal
		{
  			get{ return _baselineTotal; }
			set{ _baselineTotal = value; }
		}

		private string _baselineActualAge = String.Empty;
		[DataMember]
		public string BaselineActualAge
		{
  			get{ return _baselineActualAge; }
			set{ _baselineActualAge = value; }
		}

		private decimal _baselineAgeMonths = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal BaselineAgeMonths
		{
  			get{ return _baselineAgeMonths; }
			set{ _baselineAgeMonths = value; }
		}

		private string _abilityUnit = String.Empty;
		[DataMember]
		public string AbilityUnit
		{
  			get{ return _abilityUnit; }
			set{ _abilityUnit = value; }
		}

		/// <summary>
		/// Each domain keeps a decimal total, a byte score and a string rating as separate fields;
		/// setting the total updates neither the score nor the rating, so all three must be set
		/// together.
		/// </summary>
		private decimal _grossMotorTotal = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal GrossMotorTotal
		{
  			get{ return _grossMotorTotal; }
			set{ _grossMotorTotal = value; }
		}

		/// <summary>
		/// Byte scores hold 0 to 255; a computed int must be cast, and (byte)256 gives 0 when
		/// unchecked, while a checked cast throws OverflowException.
		/// </summary>
		private byte _grossMotorScore = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte GrossMotorScore
		{
  			get{ return _grossMotorScore; }
			set{ _grossMotorScore = value; }
		}

		private string _grossMotorRating = String.Empty;
		[DataMember]
		public string GrossMotorRating
		{
  			get{ return _grossMotorRating; }
			set{ _grossMotorRating = value; }
		}

		private decimal _fineMotorTotal = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal FineMotorTotal
		{
  			get{ return _fineMotorTotal; }
			set{ _fineMotorTotal = value; }
		}

		private byte _fineMotorScore = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte FineMotorScore
		{
  			get{ return _fineMotorScore; }
			set{ _fineMotorScore = value; }
		}

		private string _fineMotorRating = String.Empty;
		[DataMember]
		public string FineMotorRating
		{
  			get{ return _fineMotorRating; }
			set{ _fineMotorRating = value; }
		}

		private decimal _adaptiveTotal = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal AdaptiveTotal
		{
  			get{ return _adaptiveTotal; }
			set{ _adaptiveTotal = value; }
		}

		private byte _adaptiveScore = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AdaptiveScore
		{
  			get{ return _adaptiveScore; }
			set{ _adaptiveScore = value; }
		}

		private string _adaptiveRating = String.Empty;
		[DataMember]
		public string AdaptiveRating
		{
  			get{ return _adaptiveRating; }
			set{ _adaptiveRating = value; }
		}

		private decimal _languageTotal = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal LanguageTotal
		{
  			get{ return _languageTotal; }
			set{ _languageTotal = value; }
		}

		private byte _languageScore = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte LanguageScore
		{
  			get{ return _languageScore; }
			set{ _languageScore = value; }
		}

		private string _languageRating = String.Empty;
		[DataMember]
		public string LanguageRating
		{
  			get{ return _languageRating; }
			set{ _languageRating = value; }
		}

		private decimal _personalSocialTotal = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal PersonalSocialTotal
		{
  			get{ return _personalSocialTotal; }
			set{ _personalSocialTotal = value; }
		}

		private byte _personalSocialScore = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte PersonalSocialScore
		{
  			get{ return _personalSocialScore; }
			set{ _personalSocialScore = value; }
		}

		private string _personalSocialRating = String.Empty;
		[DataMember]
		public string PersonalSocialRating
		{
  			get{ return _personalSocialRating; }
			set{ _personalSocialRating = value; }
		}

		/// <summary>
		/// ReportWeekday is stored separately and is not derived from ReportDate, so the two can
		/// disagree if only one is changed.
		/// </summary>
		private DateTime _reportDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ReportDate
		{
  			get{ return _reportDate; }
			set{ _reportDate = value; }
		}

		private string _reportWeekday = String.Empty;
		[DataMember]
		public string ReportWeekday
		{
  			get{ return _reportWeekday; }
			set{ _reportWeekday = value; }
		}

		private string _conclusion = String.Empty;
		[DataMember]
		public string Conclusion
		{
  			get{ return _conclusion; }
			set{ _conclusion = value; }
		}

		/// <summary>
		/// The serialized member name is exactly scdwid in lowercase; data contract names are
		/// matched case-sensitively, so a payload spelled any other way leaves it empty.
		/// </summary>
		private string _scdwid = String.Empty;
		[DataMember]
		public string scdwid
		{
  			get{ return _scdwid; }
			set{ _scdwid = value; }
		}

		private string _creatingUnitName = String.Empty;
		[DataMember]
		public string CreatingUnitName
		{
  			get{ return _creatingUnitName; }
			set{ _creatingUnitName = value; }
		}

		private string _creatingInspector = String.Empty;
		[DataMember]
		public string CreatingInspector
		{
  			get{ return _creatingInspector; }
			set{ _creatingInspector = value; }
		}

		private string _examiner = String.Empty;
		[DataMember]
		public string Examiner
		{
  			get{ return _examiner; }
			set{ _examiner = value; }
		}

		private string _examinerRelation = String.Empty;
		[DataMember]
		public string ExaminerRelation
		{
  			get{ return _examinerRelation; }
			set{ _examinerRelation = value; }
		}

		/// <summary>
		/// IsUntestable and IsNormal are independent bools, and the class enforces no rule between
		/// them, so both can be true at once.
		/// </summary>
		private bool _isUntestable = false;
		[DataMember]
		public bool IsUntestable
		{
  			get{ return _isUntestable; }
			set{ _isUntestable = value; }
		}

		private string _orgId = String.Empty;
		[DataMember]
		public string OrgId
		{
  			get{ return _orgId; }
			set{ _orgId = value; }
		}

		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status
		{
  			get{ return _status; }
			set{ _status = value; }
		}

		/// <summary>
		/// The created, updated and modified dates are never set automatically; unassigned ones
		/// keep the DefaultValueForNullDate initializer, or DateTime.MinValue after
		/// deserialization.
		/// </summary>
		private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime CreatedDate
		{
  			get{ return _createdDate; }
			set{ _createdDate = value; }
		}

		private string _createdById = String.Empty;
		[DataMember]
		public string CreatedById
		{
  			get{ return _createdById; }
			set{ _createdById = value; }
		}

		private DateTime _updatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime UpdatedDate
		{
  			get{ return _updatedDate; }
			set{ _updatedDate = value; }
		}

		private string _updatedByName = String.Empty;
		[DataMember]
		public string UpdatedByName
		{
  			get{ return _updatedByName; }
			set{ _updatedByName = value; }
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

		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime last_modified
		{
  			get{ return _last_modified; }
			set{ _last_modified = value; }
		}

		/// <summary>
		/// Declaration order has no effect on serialized order; without Order values, members are
		/// written alphabetically, so Remark does not come last.
		/// </summary>
		private string _remark = String.Empty;
		[DataMember]
		public string Remark
		{
  			get{ return _remark; }
			set{ _remark = value; }
		}
		#endregion
		

		#endregion

	}
}
