/*
 * Defines six serializable records, each carrying the same seven log fields plus the fields of one
 * entity, then a State byte and a last_modified time. They have no behaviour: every property is a
 * plain get/set over a private field, and the [DataContract]/[DataMember] attributes let the data
 * contract serializer read and write these properties by name. The classes share no base type, so
 * the log fields are declared again in each one, and a change to them has to be repeated in all
 * six. Text fields start as string.Empty, and dates, decimals and bytes start from
 * eroStandComm.DefaultValue. Those initializers run only when code constructs an instance itself.
 */
#region Using Directives

using System;
using System.Runtime.Serialization;

#endregion

namespace Database{

	#region db entities

	/// <summary>
	/// With no Name or Namespace given, the contract name is the class name and the contract
	/// namespace comes from the CLR namespace Database, so renaming the class or moving it to
	/// another namespace changes what the peer must expect on the wire.
	/// </summary>
	[DataContract()]
	public class rz_dm_xtgl_dw_rydm_extend
	{
		/// <summary>
		/// The first seven fields form the log block that every record in this file repeats; the
		/// fields after them describe the entity being logged.
		/// </summary>
		private string _logId = string.Empty;
		/// <summary>
		/// Operator id and operator name are separate strings; nothing here keeps them consistent
		/// with each other.
		/// </summary>
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		/// <summary>
		/// The data contract serializer does not run constructors or field initializers when
		/// deserializing. A date missing from incoming data therefore stays at DateTime.MinValue
		/// rather than this default. Code that tests for an unset date should compare against the
		/// same DefaultValue member that is used here.
		/// </summary>
		private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _unitId = string.Empty;
		private string _staffId = string.Empty;
		private string _groupid = string.Empty;
		private string _medicalSpecialty = string.Empty;
		private string _physicianTitle = string.Empty;
		private string _physicianSkill = string.Empty;
		/// <summary>
		/// ReferralDepartmentId and ReferralDepartmentName are not kept in step here, and neither
		/// is cleared when IsReferral is false.
		/// </summary>
		private string _referralDepartmentId = string.Empty;
		private string _referralDepartmentName = string.Empty;
		/// <summary>
		/// A Byte holds 0 to 255. A wider integer cast to it in unchecked code wraps, for example
		/// (byte)300 becomes 44.
		/// </summary>
		private Byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Bool fields start at false. That is also the value a deserialized instance gets when the
		/// member is absent, so these fields behave the same whether the object was constructed or
		/// deserialized.
		/// </summary>
		private Boolean _isReferral = false;
		/// <summary>
		/// The empty public constructor lets callers build an instance and fill it through the
		/// setters; deserialization does not call it.
		/// </summary>
		public rz_dm_xtgl_dw_rydm_extend()
		{ }
		
		/// <summary>
		/// [DataMember] without a Name uses the property name as the element name, and matching is
		/// case-sensitive. Renaming a property stops it matching data written under the old name.
		/// </summary>
		[DataMember]
		public string LogId
		{
			set { _logId = value; }
			get { return _logId; }
		}
		[DataMember]
		public string OperatorId
		{
			set { _operatorId = value; }
			get { return _operatorId; }
		}
		[DataMember]
		public string OperatorName
		{
			set { _operatorName = value; }
			get { return _operatorName; }
		}
		/// <summary>
		/// Date and last_modified are separate DateTime members with the same starting default;
		/// setting one leaves the other untouched.
		/// </summary>
		[DataMember]
		public DateTime Date
		{
			set { _date = value; }
			get { return _date; }
		}
		/// <summary>
		/// The lower-case name is part of the contract: the element is written as status, not
		/// Status. It is independent of the numeric State byte further down.
		/// </summary>
		[DataMember]
		public string status
		{
			set { _status = value; }
			get { return _status; }
		}
		[DataMember]
		public string LogRemark
		{
			set { _logRemark = value; }
			get { return _logRemark; }
		}
		[DataMember]
		public string UserId
		{
			set { _userId = value; }
			get { return _userId; }
		}
		[DataMember]
		public string UnitId
		{
			set { _unitId = value; }
			get { return _unitId; }
		}
		[DataMember]
		public string StaffId
		{
			set { _staffId = value; }
			get { return _staffId; }
		}
		/// <summary>
		/// Serialized as groupid, exactly as spelled here.
		/// </summary>
		[DataMember]
		public string groupid
		{
			set { _groupid = value; }
			get { return _groupid; }
		}
		[DataMember]
		public string MedicalSpecialty
		{
			set { _medicalSpecialty = value; }
			get { return _medicalSpecialty; }
		}
		[DataMember]
		public string PhysicianTitle
		{
			set { _physicianTitle = value; }
			get { return _physicianTitle; }
		}
		[DataMember]
		public string PhysicianSkill
		{
			set { _physicianSkill = value; }
			get { return _physicianSkill; }
		}
		[DataMember]
		public string ReferralDepartmentId
		{
			set { _referralDepartmentId = value; }
			get { return _referralDepartmentId; }
		}
		[DataMember]
		public string ReferralDepartmentName
		{
			set { _referralDepartmentName = value; }
			get { return _referralDepartmentName; }
		}
		[DataMember]
		public Byte State
		{
			set { _state = value; }
			get { return _state; }
		}
		/// <summary>
		/// No member sets an Order, so the serializer writes members in alphabetical order. Moving
		/// properties around in this class does not change the serialized layout.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			set { _last_modified = value; }
			get { return _last_modified; }
		}
		[DataMember]
		public Boolean IsReferral
		{
			set { _isReferral = value; }
			get { return _isReferral; }
		}
	}
	/// <summary>
	/// Adds four identity strings and eight decimal values to the shared log block, with UnitId
	/// placed after State.
	/// </summary>
	[DataContract()]
	public class SystemLogEtbjStandardScore
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _indicatorId = string.Empty;
		private string _indicatorType = string.Empty;
		private string _majorCategory = string.Empty;
		private string _gender = string.Empty;
		/// <summary>
		/// Decimal fields start at the shared decimal default. A deserialized instance that lacks
		/// one of these members holds 0 instead, because initializers are skipped.
		/// </summary>
		private decimal _xaxis = eroStandComm.DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The three Diff fields, the three Upper fields and average are independent. Nothing here
		/// derives one from another, so any consistency between them is up to whoever fills the
		/// object.
		/// </summary>
		private decimal _diffYear3 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _diffYear2 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _diffYear1 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _average = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _upperYear1 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _upperYear2 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _upperYear3 = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private Byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// UnitId follows State here but precedes it in the first record; field order has no effect
		/// on the serialized form.
		/// </summary>
		private string _unitId = string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		public SystemLogEtbjStandardScore()
		{ }
		
		[DataMember]
		public string LogId
		{
			set { _logId = value; }
			get { return _logId; }
		}
		[DataMember]
		public string OperatorId
		{
			set { _operatorId = value; }
			get { return _operatorId; }
		}
		[DataMember]
		public string OperatorName
		{
			set { _operatorName = value; }
			get { return _operatorName; }
		}
		[DataMember]
		public DateTime Date
		{
			set { _date = value; }
			get { return _date; }
		}
		[DataMember]
		public string status
		{
			set { _status = value; }
			get { return _status; }
		}
		[DataMember]
		public string LogRemark
		{
			set { _logRemark = value; }
			get { return _logRemark; }
		}
		[DataMember]
		public string UserId
		{
			set { _userId = value; }
			get { return _userId; }
		}
		[DataMember]
		public string IndicatorId
		{
			set { _indicatorId = value; }
			get { return _indicatorId; }
		}
		[DataMember]
		public string IndicatorType
		{
			set { _indicatorType = value; }
			get { return _indicatorType; }
		}
		[DataMember]
		public string MajorCategory
		{
			set { _majorCategory = value; }
			get { return _majorCategory; }
		}
		[DataMember]
		public string Gender
		{
			set { _gender = value; }
			get { return _gender; }
		}
		/// <summary>
		/// Named xaxis in lower case, which is also its element name on the wire.
		/// </summary>
		[DataMember]
		public decimal xaxis
		{
			set { _xaxis = value; }
			get { return _xaxis; }
		}
		[DataMember]
		public decimal DiffYear3
		{
			set { _diffYear3 = value; }
			get { return _diffYear3; }
		}
		[DataMember]
		public decimal DiffYear2
		{
			set { _diffYear2 = value; }
			get { return _diffYear2; }
		}
		[DataMember]
		public decimal DiffYear1
		{
			set { _diffYear1 = value; }
			get { return _diffYear1; }
		}
		/// <summary>
		/// The lower-case name average is the serialized name as well, unlike the capitalised Diff
		/// and Upper members around it.
		/// </summary>
		[DataMember]
		public decimal average
		{
			set { _average = value; }
			get { return _average; }
		}
		[DataMember]
		public decimal UpperYear1
		{
			set { _upperYear1 = value; }
			get { return _upperYear1; }
		}
		[DataMember]
		public decimal UpperYear2
		{
			set { _upperYear2 = value; }
			get { return _upperYear2; }
		}
		[DataMember]
		public decimal UpperYear3
		{
			set { _upperYear3 = value; }
			get { return _upperYear3; }
		}
		[DataMember]
		public Byte State
		{
			set { _state = value; }
			get { return _state; }
		}
		[DataMember]
		public string UnitId
		{
			set { _unitId = value; }
			get { return _unitId; }
		}
		[DataMember]
		public DateTime last_modified
		{
			set { _last_modified = value; }
			get { return _last_modified; }
		}
	}
	/// <summary>
	/// Adds category and code identifiers, several descriptive text fields, three criteria strings
	/// and three flags to the shared log block.
	/// </summary>
	[DataContract()]
	public class SystemLogRiskFactorDictionary
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _riskId = string.Empty;
		private string _categoryId = string.Empty;
		private string _code = string.Empty;
		/// <summary>
		/// Sequence is a string. If it is sorted as text, it orders character by character under
		/// ordinal comparison, so "10" comes before "9".
		/// </summary>
		private string _sequence = string.Empty;
		private string _belongingItem = string.Empty;
		private string _itemName = string.Empty;
		/// <summary>
		/// The field and the property keep the spelling colunm_id, and that spelling is the
		/// serialized name; changing it would stop it matching data already written under it.
		/// </summary>
		private string _colunm_id = string.Empty;
		private string _riskElement = string.Empty;
		private string _details = string.Empty;
		private string _exceptionDescription = string.Empty;
		private string _applicableScope = string.Empty;
		private string _unit = string.Empty;
		private string _mandatoryCriteria = string.Empty;
		private string _optionalCriteria = string.Empty;
		private string _extendedCriteria = string.Empty;
		private Byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Three independent flags, all starting false; nothing in this class ties IsLocked,
		/// IsRequired and IsEnabled together.
		/// </summary>
		private Boolean _isLocked = false;
		private Boolean _isRequired = false;
		private Boolean _isEnabled = false;
		/// <summary>
		/// last_modified is only a settable member; nothing here refreshes it when another property
		/// changes.
		/// </summary>
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		public SystemLogRiskFactorDictionary()
		{ }
		
		[DataMember]
		public string LogId
		{
			set { _logId = value; }
			get { return _logId; }
		}
		[DataMember]
		public string OperatorId
		{
			set { _operatorId = value; }
			get { return _operatorId; }
		}
		[DataMember]
		public string OperatorName
		{
			set { _operatorName = value; }
			get { return _operatorName; }
		}
		[DataMember]
		public DateTime Date
		{
			set { _date = value; }
			get { return _date; }
		}
		[DataMember]
		public string status
		{
			set { _status = value; }
			get { return _status; }
		}
		[DataMember]
		public string LogRemark
		{
			set { _logRemark = value; }
			get { return _logRemark; }
		}
		[DataMember]
		public string UserId
		{
			set { _userId = value; }
			get { return _userId; }
		}
		[DataMember]
		public string RiskId
		{
			set { _riskId = value; }
			get { return _riskId; }
		}
		[DataMember]
		public string CategoryId
		{
			set { _categoryId = value; }
			get { return _categoryId; }
		}
		[DataMember]
		public string Code
		{
			set { _code = value; }
			get { return _code; }
		}
		[DataMember]
		public string Sequence
		{
			set { _sequence = value; }
			get { return _sequence; }
		}
		[DataMember]
		public string BelongingItem
		{
			set { _belongingItem = value; }
			get { return _belongingItem; }
		}
		[DataMember]
		public string ItemName
		{
			set { _itemName = value; }
			get { return _itemName; }
		}
		[DataMember]
		public string colunm_id
		{
			set { _colunm_id = value; }
			get { return _colunm_id; }
		}
		[DataMember]
		public string RiskElement
		{
			set { _riskElement = value; }
			get { return _riskElement; }
		}
		[DataMember]
		public string Details
		{
			set { _details = value; }
			get { return _details; }
		}
		[DataMember]
		public string ExceptionDescription
		{
			set { _exceptionDescription = value; }
			get { return _exceptionDescription; }
		}
		[DataMember]
		public string ApplicableScope
		{
			set { _applicableScope = value; }
			get { return _applicableScope; }
		}
		[DataMember]
		public string Unit
		{
			set { _unit = value; }
			get { return _unit; }
		}
		[DataMember]
		public string MandatoryCriteria
		{
			set { _mandatoryCriteria = value; }
			get { return _mandatoryCriteria; }
		}
		[DataMember]
		public string OptionalCriteria
		{
			set { _optionalCriteria = value; }
			get { return _optionalCriteria; }
		}
		[DataMember]
		public string ExtendedCriteria
		{
			set { _extendedCriteria = value; }
			get { return _extendedCriteria; }
		}
		[DataMember]
		public Byte State
		{
			set { _state = value; }
			get { return _state; }
		}
		[DataMember]
		public Boolean IsLocked
		{
			set { _isLocked = value; }
			get { return _isLocked; }
		}
		[DataMember]
		public Boolean IsRequired
		{
			set { _isRequired = value; }
			get { return _isRequired; }
		}
		[DataMember]
		public Boolean IsEnabled
		{
			set { _isEnabled = value; }
			get { return _isEnabled; }
		}
		[DataMember]
		public DateTime last_modified
		{
			set { _last_modified = value; }
			get { return _last_modified; }
		}
	}
	/// <summary>
	/// Adds a CategoryId, a ModuleId and a ParentCategoryId to the shared log block, along with
	/// naming and code strings, three flags, a StandardLevel string, a DateTime Version and a
	/// Description.
	/// </summary>
	[DataContract()]
	public class SystemLogRiskFactorDictionaryCategory
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		/// <summary>
		/// CategoryId uses the same name as the CategoryId fields on the risk factor and item
		/// records, but nothing here enforces a link between them.
		/// </summary>
		private string _categoryId = string.Empty;
		private string _moduleId = string.Empty;
		/// <summary>
		/// ParentCategoryId is a plain string. Nothing checks that it names an existing category or
		/// that it differs from CategoryId.
		/// </summary>
		private string _parentCategoryId = string.Empty;
		/// <summary>
		/// A string again, like Sequence on the risk factor record, so text ordering applies ("10"
		/// before "9").
		/// </summary>
		private string _sequence = string.Empty;
		private string _category = string.Empty;
		private string _subCategory = string.Empty;
		private string _code = string.Empty;
		private string _name = string.Empty;
		private Boolean _isLocked = false;
		private Boolean _isEnabled = false;
		private Boolean _isRequired = false;
		/// <summary>
		/// StandardLevel is free text here and on the item and detail records; no set of allowed
		/// values is enforced.
		/// </summary>
		private string _standardLevel = string.Empty;
		private Byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Version is typed DateTime, not a number, and starts at the same null-date default as
		/// Date and last_modified.
		/// </summary>
		private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _description = string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		public SystemLogRiskFactorDictionaryCategory()
		{ }
		
		[DataMember]
		public string LogId
		{
			set { _logId = value; }
			get { return _logId; }
		}
		[DataMember]
		public string OperatorId
		{
			set { _operatorId = value; }
			get { return _operatorId; }
		}
		[DataMember]
		public string OperatorName
		{
			set { _operatorName = value; }
			get { return _operatorName; }
		}
		[DataMember]
		public DateTime Date
		{
			set { _date = value; }
			get { return _date; }
		}
		[DataMember]
		public string status
		{
			set { _status = value; }
			get { return _status; }
		}
		[DataMember]
		public string LogRemark
		{
			set { _logRemark = value; }
			get { return _logRemark; }
		}
		[DataMember]
		public string UserId
		{
			set { _userId = value; }
			get { return _userId; }
		}
		[DataMember]
		public string CategoryId
		{
			set { _categoryId = value; }
			get { return _categoryId; }
		}
		[DataMember]
		public string ModuleId
		{
			set { _moduleId = value; }
			get { return _moduleId; }
		}
		[DataMember]
		public string ParentCategoryId
		{
			set { _parentCategoryId = value; }
			get { return _parentCategoryId; }
		}
		[DataMember]
		public string Sequence
		{
			set { _sequence = value; }
			get { return _sequence; }
		}
		[DataMember]
		public string Category
		{
			set { _category = value; }
			get { return _category; }
		}
		[DataMember]
		public string SubCategory
		{
			set { _subCategory = value; }
			get { return _subCategory; }
		}
		[DataMember]
		public string Code
		{
			set { _code = value; }
			get { return _code; }
		}
		[DataMember]
		public string Name
		{
			set { _name = value; }
			get { return _name; }
		}
		[DataMember]
		public Boolean IsLocked
		{
			set { _isLocked = value; }
			get { return _isLocked; }
		}
		[DataMember]
		public Boolean IsEnabled
		{
			set { _isEnabled = value; }
			get { return _isEnabled; }
		}
		[DataMember]
		public Boolean IsRequired
		{
			set { _isRequired = value; }
			get { return _isRequired; }
		}
		[DataMember]
		public string StandardLevel
		{
			set { _standardLevel = value; }
			get { return _standardLevel; }
		}
		[DataMember]
		public Byte State
		{
			set { _state = value; }
			get { return _state; }
		}
		[DataMember]
		public DateTime Version
		{
			set { _version = value; }
			get { return _version; }
		}
		[DataMember]
		public string Description
		{
			set { _description = value; }
			get { return _description; }
		}
		[DataMember]
		public DateTime last_modified
		{
			set { _last_modified = value; }
			get { return _last_modified; }
		}
	}
	/// <summary>
	/// Adds an ItemId, a CategoryId, Category and SubCategory strings, a SubCode, a DataType,
	/// flags, a byte SortOrder and a DateTime Version to the shared log block.
	/// </summary>
	[DataContract()]
	public class SystemLogRiskFactorDictionaryItem
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _itemId = string.Empty;
		private string _categoryId = string.Empty;
		/// <summary>
		/// Category and SubCategory are kept beside CategoryId; nothing here keeps them in step
		/// with the record that CategoryId refers to.
		/// </summary>
		private string _category = string.Empty;
		private string _subCategory = string.Empty;
		private string _code = string.Empty;
		private string _name = string.Empty;
		private string _subCode = string.Empty;
		/// <summary>
		/// DataType is free text; this class does not limit it to a fixed set of values.
		/// </summary>
		private string _dataType = string.Empty;
		private Boolean _isLocked = false;
		private Boolean _isEnabled = false;
		private string _standardLevel = string.Empty;
		/// <summary>
		/// As a Byte, SortOrder allows only 256 positions, 0 to 255. A wider value cast in
		/// unchecked code wraps: 256 becomes 0 and would then sort first.
		/// </summary>
		private Byte _sortOrder = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _description = string.Empty;
		private Byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		public SystemLogRiskFactorDictionaryItem()
		{ }
		
		[DataMember]
		public string LogId
		{
			set { _logId = value; }
			get { return _logId; }
		}
		[DataMember]
		public string OperatorId
		{
			set { _operatorId = value; }
			get { return _operatorId; }
		}
		[DataMember]
		public string OperatorName
		{
			set { _operatorName = value; }
			get { return _operatorName; }
		}
		[DataMember]
		public DateTime Date
		{
			set { _date = value; }
			get { return _date; }
		}
		[DataMember]
		public string status
		{
			set { _status = value; }
			get { return _status; }
		}
		[DataMember]
		public string LogRemark
		{
			set { _logRemark = value; }
			get { return _logRemark; }
		}
		[DataMember]
		public string UserId
		{
			set { _userId = value; }
			get { return _userId; }
		}
		/// <summary>
		/// ItemId also appears on the detail record, where it is the only field that points back to
		/// an item.
		/// </summary>
		[DataMember]
		public string ItemId
		{
			set { _itemId = value; }
			get { return _itemId; }
		}
		[DataMember]
		public string CategoryId
		{
			set { _categoryId = value; }
			get { return _categoryId; }
		}
		[DataMember]
		public string Category
		{
			set { _category = value; }
			get { return _category; }
		}
		[DataMember]
		public string SubCategory
		{
			set { _subCategory = value; }
			get { return _subCategory; }
		}
		[DataMember]
		public string Code
		{
			set { _code = value; }
			get { return _code; }
		}
		[DataMember]
		public string Name
		{
			set { _name = value; }
			get { return _name; }
		}
		[DataMember]
		public string SubCode
		{
			set { _subCode = value; }
			get { return _subCode; }
		}
		[DataMember]
		public string DataType
		{
			set { _dataType = value; }
			get { return _dataType; }
		}
		[DataMember]
		public Boolean IsLocked
		{
			set { _isLocked = value; }
			get { return _isLocked; }
		}
		[DataMember]
		public Boolean IsEnabled
		{
			set { _isEnabled = value; }
			get { return _isEnabled; }
		}
		[DataMember]
		public string StandardLevel
		{
			set { _standardLevel = value; }
			get { return _standardLevel; }
		}
		[DataMember]
		public Byte SortOrder
		{
			set { _sortOrder = value; }
			get { return _sortOrder; }
		}
		[DataMember]
		public string Description
		{
			set { _description = value; }
			get { return _description; }
		}
		[DataMember]
		public Byte State
		{
			set { _state = value; }
			get { return _state; }
		}
		[DataMember]
		public DateTime Version
		{
			set { _version = value; }
			get { return _version; }
		}
		[DataMember]
		public DateTime last_modified
		{
			set { _last_modified = value; }
			get { return _last_modified; }
		}
	}
	/// <summary>
	/// Mirrors the item record, except that it adds DetailId and has no CategoryId or DataType, so
	/// it refers upward only through ItemId.
	/// </summary>
	[DataContract()]
	public class SystemLogRiskFactorDictionaryItemDetail
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		/// <summary>
		/// DetailId is the detail's own identifier; nothing here checks it for uniqueness or for
		/// non-empty content.
		/// </summary>
		private string _detailId = string.Empty;
		private string _itemId = string.Empty;
		private string _category = string.Empty;
		private string _subCategory = string.Empty;
		private string _code = string.Empty;
		private string _name = string.Empty;
		private string _subCode = string.Empty;
		private Boolean _isLocked = false;
		private Boolean _isEnabled = false;
		private string _standardLevel = string.Empty;
		/// <summary>
		/// Same Byte range as SortOrder on the item record, so detail positions are also bounded to
		/// 0 to 255 and wrap on an unchecked cast.
		/// </summary>
		private Byte _sortOrder = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _description = string.Empty;
		private Byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Version starts at the null-date default, and a deserialized record missing it holds
		/// DateTime.MinValue instead.
		/// </summary>
		private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		public SystemLogRiskFactorDictionaryItemDetail()
		{ }
		
		[DataMember]
		public string LogId
		{
			set { _logId = value; }
			get { return _logId; }
		}
		[DataMember]
		public string OperatorId
		{
			set { _operatorId = value; }
			get { return _operatorId; }
		}
		[DataMember]
		public string OperatorName
		{
			set { _operatorName = value; }
			get { return _operatorName; }
		}
		[DataMember]
		public DateTime Date
		{
			set { _date = value; }
			get { return _date; }
		}
		[DataMember]
		public string status
		{
			set { _status = value; }
			get { return _status; }
		}
		[DataMember]
		public string LogRemark
		{
			set { _logRemark = value; }
			get { return _logRemark; }
		}
		[DataMember]
		public string UserId
		{
			set { _userId = value; }
			get { return _userId; }
		}
		[DataMember]
		public string DetailId
		{
			set { _detailId = value; }
			get { return _detailId; }
		}
		[DataMember]
		public string ItemId
		{
			set { _itemId = value; }
			get { return _itemId; }
		}
		[DataMember]
		public string Category
		{
			set { _category = value; }
			get { return _category; }
		}
		[DataMember]
		public string SubCategory
		{
			set { _subCategory = value; }
			get { return _subCategory; }
		}
		[DataMember]
		public string Code
		{
			set { _code = value; }
			get { return _code; }
		}
		[DataMember]
		public string Name
		{
			set { _name = value; }
			get { return _name; }
		}
		[DataMember]
		public string SubCode
		{
			set { _subCode = value; }
			get { return _subCode; }
		}
		[DataMember]
		public Boolean IsLocked
		{
			set { _isLocked = value; }
			get { return _isLocked; }
		}
		[DataMember]
		public Boolean IsEnabled
		{
			set { _isEnabled = value; }
			get { return _isEnabled; }
		}
		[DataMember]
		public string StandardLevel
		{
			set { _standardLevel = value; }
			get { return _standardLevel; }
		}
		[DataMember]
		public Byte SortOrder
		{
			set { _sortOrder = value; }
			get { return _sortOrder; }
		}
		[DataMember]
		public string Description
		{
			set { _description = value; }
			get { return _description; }
		}
		[DataMember]
		public Byte State
		{
			set { _state = value; }
			get { return _state; }
		}
		[DataMember]
		public DateTime Version
		{
			set { _version = value; }
			get { return _version; }
		}
		/// <summary>
		/// Nothing in this class updates last_modified when other members change, so whoever writes
		/// the record must set it.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			set { _last_modified = value; }
			get { return _last_modified; }
		}
	}
	#endregion
}
