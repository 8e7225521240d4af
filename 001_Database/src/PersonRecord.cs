/*
 * Carries one person's record as a flat set of serializable values: operator and event details,
 * birth and family data, addresses, identity numbers, status flags and closure or exit reasons.
 * Each value is a private backing field with a starting default, exposed through a public property
 * with a plain get and set. No property validates its input, has side effects or updates another
 * value, so callers can set properties in any order and reading never changes state. The class and
 * every property carry data-contract attributes, so DataContractSerializer exchanges the record by
 * property name. Instances hold no static or shared state.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	/// <summary>
	/// DataContract makes serialization opt-in, so only members marked DataMember travel. With no
	/// Name or Namespace set, the contract name comes from the class name and the contract
	/// namespace comes from the CLR namespace Database, so renaming or moving the class changes the
	/// contract. With no Order set, DataContractSerializer writes the members in ordinal
	/// alphabetical order by name, not in the order they appear here.
	/// </summary>
	[DataContract]
	public class PersonRecord
	{
		/// <summary>
		/// The body is empty, so every starting value comes from the field initializers, which run
		/// on new. DataContractSerializer does not run constructors or field initializers when it
		/// creates an instance. An element missing from the payload therefore leaves that member at
		/// its CLR default: null for strings, false, 0 or DateTime.MinValue. It does not get
		/// string.Empty or the DefaultValue member.
		/// </summary>
		public PersonRecord()
		{
		}
		#region LogId
		/// <summary>
		/// String fields start as string.Empty, so a record built with new never returns null from
		/// a string getter until a caller assigns null.
		/// </summary>
		private string _logId = string.Empty;
		/// <summary>
		/// The attribute has no Name and no IsRequired, so the wire name is exactly the property
		/// name and the element may be absent from a payload. Renaming a property breaks matching
		/// with data that was serialized under the old name.
		/// </summary>
		[DataMember]
		public string LogId
		{
			// The setter stores the value exactly as given, with no trimming, length limit or null
			// check, and the getter returns it unchanged; every property below follows this same
			// pattern.
			set { this._logId = value; }
			get { return this._logId; }
		}
		#endregion LogId

		#region OperatorId
		/// <summary>
		/// OperatorId and OperatorName are stored side by side, and nothing here derives one from
		/// the other, so a caller that changes one must set the other too.
		/// </summary>
		private string _operatorId = string.Empty;
		[DataMember]
		public string OperatorId
		{
			set { this._operatorId = value; }
			get { return this._operatorId; }
		}
		#endregion OperatorId

		#region OperatorName
		private string _operatorName = string.Empty;
		[DataMember]
		public string OperatorName
		{
			set { this._operatorName = value; }
			get { return this._operatorName; }
		}
		#endregion OperatorName

		#region RecordDate
		/// <summary>
		/// Every DateTime field starts from DefaultValue.DefaultValueForNullDate. Comparing a date
		/// with that member tells whether a constructed record's date was never set. A deserialized
		/// record that lacks the element holds DateTime.MinValue, unless the two values are equal.
		/// </summary>
		private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime RecordDate
		{
			set { this._recordDate = value; }
			get { return this._recordDate; }
		}
		#endregion RecordDate

		#region status
		/// <summary>
		/// The lower-case property name is the wire name, and DataContractSerializer matches
		/// element names case-sensitively, so an element named Status in a payload would not bind
		/// here.
		/// </summary>
		private string _status = string.Empty;
		[DataMember]
		public string status
		{
			set { this._status = value; }
			get { return this._status; }
		}
		#endregion status

		#region LogRemark
		private string _logRemark = string.Empty;
		[DataMember]
		public string LogRemark
		{
			set { this._logRemark = value; }
			get { return this._logRemark; }
		}
		#endregion LogRemark

		#region UserId
		private string _userId = string.Empty;
		[DataMember]
		public string UserId
		{
			set { this._userId = value; }
			get { return this._userId; }
		}
		#endregion UserId

		#region ProfileId
		private string _profileId = string.Empty;
		[DataMember]
		public string ProfileId
		{
			set { this._profileId = value; }
			get { return this._profileId; }
		}
		#endregion ProfileId

		#region GroupId
		private string _groupId = string.Empty;
		[DataMember]
		public string GroupId
		{
			set { this._groupId = value; }
			get { return this._groupId; }
		}
		#endregion GroupId

		#region EventName
		private string _eventName = string.Empty;
		[DataMember]
		public string EventName
		{
			set { this._eventName = value; }
			get { return this._eventName; }
		}
		#endregion EventName

		#region EventTime
		/// <summary>
		/// EventTime, EventName and RecordDate are independent values; setting one does not stamp
		/// or check the others.
		/// </summary>
		private DateTime _eventTime = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime EventTime
		{
			set { this._eventTime = value; }
			get { return this._eventTime; }
		}
		#endregion EventTime

		#region SourceId
		private string _sourceId = string.Empty;
		[DataMember]
		public string SourceId
		{
			set { this._sourceId = value; }
			get { return this._sourceId; }
		}
		#endregion SourceId

		#region IsHouseholdHead
		/// <summary>
		/// Bool fields start at false, which is also the CLR default, so a fresh instance and a
		/// deserialized one missing the element agree; for strings they do not.
		/// </summary>
		private bool _isHouseholdHead = false;
		[DataMember]
		public bool IsHouseholdHead
		{
			set { this._isHouseholdHead = value; }
			get { return this._isHouseholdHead; }
		}
		#endregion IsHouseholdHead

		#region BirthDate
		/// <summary>
		/// The birth date is held as a DateTime, while the hour and minute live in the two byte
		/// fields that follow; nothing combines them or keeps them in step.
		/// </summary>
		private DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime BirthDate
		{
			set { this._birthDate = value; }
			get { return this._birthDate; }
		}
		#endregion BirthDate

		#region BirthHour
		/// <summary>
		/// A byte holds 0 to 255 and nothing here limits the hour to 0–23. An unchecked cast from a
		/// wider number wraps, so (byte)300 stores 44, which is 300 minus 256.
		/// </summary>
		private byte _birthHour = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte BirthHour
		{
			set { this._birthHour = value; }
			get { return this._birthHour; }
		}
		#endregion BirthHour

		#region BirthMinute
		/// <summary>
		/// As with the hour, any byte value is accepted, so minutes above 59 are stored as given.
		/// </summary>
		private byte _birthMinute = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte BirthMinute
		{
			set { this._birthMinute = value; }
			get { return this._birthMinute; }
		}
		#endregion BirthMinute

		#region DisciplineNotes
		private string _disciplineNotes = string.Empty;
		[DataMember]
		public string DisciplineNotes
		{
			set { this._disciplineNotes = value; }
			get { return this._disciplineNotes; }
		}
		#endregion DisciplineNotes

		#region ItemCount
		/// <summary>
		/// Int16 holds -32768 to 32767; an unchecked (short)40000 becomes -25536, because 40000
		/// minus 65536 is -25536.
		/// </summary>
		private Int16 _itemCount = DefaultValue.DefaultValueForInt16;
		[DataMember]
		public Int16 ItemCount
		{
			set { this._itemCount = value; }
			get { return this._itemCount; }
		}
		#endregion ItemCount

		#region FullName
		private string _fullName = string.Empty;
		[DataMember]
		public string FullName
		{
			set { this._fullName = value; }
			get { return this._fullName; }
		}
		#endregion FullName

		#region Gender
		private string _gender = string.Empty;
		[DataMember]
		public string Gender
		{
			set { this._gender = value; }
			get { return this._gender; }
		}
		#endregion Gender

		#region Nationality
		private string _nationality = string.Empty;
		[DataMember]
		public string Nationality
		{
			set { this._nationality = value; }
			get { return this._nationality; }
		}
		#endregion Nationality

		#region Ethnicity
		private string _ethnicity = string.Empty;
		[DataMember]
		public string Ethnicity
		{
			set { this._ethnicity = value; }
			get { return this._ethnicity; }
		}
		#endregion Ethnicity

		#region ResidenceCategory
		private string _residenceCategory = string.Empty;
		[DataMember]
		public string ResidenceCategory
		{
			set { this._residenceCategory = value; }
			get { return this._residenceCategory; }
		}
		#endregion ResidenceCategory

		#region RegistrationType
		private string _registrationType = string.Empty;
		[DataMember]
		public string RegistrationType
		{
			set { this._registrationType = value; }
			get { return this._registrationType; }
		}
		#endregion RegistrationType

		#region RegistrationYears
		/// <summary>
		/// Being a byte, the largest count this can hold is 255.
		/// </summary>
		private byte _registrationYears = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte RegistrationYears
		{
			set { this._registrationYears = value; }
			get { return this._registrationYears; }
		}
		#endregion RegistrationYears

		#region ResidenceType
		private string _residenceType = string.Empty;
		[DataMember]
		public string ResidenceType
		{
			set { this._residenceType = value; }
			get { return this._residenceType; }
		}
		#endregion ResidenceType

		#region DisabilityCategory
		private string _disabilityCategory = string.Empty;
		[DataMember]
		public string DisabilityCategory
		{
			set { this._disabilityCategory = value; }
			get { return this._disabilityCategory; }
		}
		#endregion DisabilityCategory

		#region IsSpecialGroup
		private bool _isSpecialGroup = false;
		[DataMember]
		public bool IsSpecialGroup
		{
			set { this._isSpecialGroup = value; }
			get { return this._isSpecialGroup; }
		}
		#endregion IsSpecialGroup

		#region PostalCode
		/// <summary>
		/// The postal code is text, so a value such as 0123 keeps its leading zero; only the
		/// sub-part in the next field is numeric.
		/// </summary>
		private string _postalCode = string.Empty;
		[DataMember]
		public string PostalCode
		{
			set { this._postalCode = value; }
			get { return this._postalCode; }
		}
		#endregion PostalCode

		#region PostalSubcode
		/// <summary>
		/// A byte, so the sub-part ranges from 0 to 255 and has no link to PostalCode.
		/// </summary>
		private byte _postalSubcode = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte PostalSubcode
		{
			set { this._postalSubcode = value; }
			get { return this._postalSubcode; }
		}
		#endregion PostalSubcode

		#region ClassCode
		private byte _classCode = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte ClassCode
		{
			set { this._classCode = value; }
			get { return this._classCode; }
		}
		#endregion ClassCode

		#region GradeCode
		private byte _gradeCode = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte GradeCode
		{
			set { this._gradeCode = value; }
			get { return this._gradeCode; }
		}
		#endregion GradeCode

		#region School
		private string _school = string.Empty;
		[DataMember]
		public string School
		{
			set { this._school = value; }
			get { return this._school; }
		}
		#endregion School

		#region SchoolEntry
		private string _schoolEntry = string.Empty;
		[DataMember]
		public string SchoolEntry
		{
			set { this._schoolEntry = value; }
			get { return this._schoolEntry; }
		}
		#endregion SchoolEntry

		#region Salary
		/// <summary>
		/// Decimal keeps exact base-ten values, so 0.1 plus 0.2 stores exactly 0.3, which double
		/// cannot do. The starting value comes from DefaultValue.DefaultValueForDecimal.
		/// </summary>
		private decimal _salary = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal Salary
		{
			set { this._salary = value; }
			get { return this._salary; }
		}
		#endregion Salary

		#region SalaryMethod
		/// <summary>
		/// This text sits beside Salary, but nothing here requires one to be set when the other is.
		/// </summary>
		private string _salaryMethod = string.Empty;
		[DataMember]
		public string SalaryMethod
		{
			set { this._salaryMethod = value; }
			get { return this._salaryMethod; }
		}
		#endregion SalaryMethod

		#region Weight
		/// <summary>
		/// Weight follows the same decimal pattern as Salary, and its paired text in WeightMethod
		/// is likewise independent.
		/// </summary>
		private decimal _weight = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal Weight
		{
			set { this._weight = value; }
			get { return this._weight; }
		}
		#endregion Weight

		#region WeightMethod
		private string _weightMethod = string.Empty;
		[DataMember]
		public string WeightMethod
		{
			set { this._weightMethod = value; }
			get { return this._weightMethod; }
		}
		#endregion WeightMethod

		#region VaccineDoses
		/// <summary>
		/// This and the two following vaccine counts are bytes that start from the same
		/// DefaultValue member and are not checked against one another.
		/// </summary>
		private byte _vaccineDoses = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte VaccineDoses
		{
			set { this._vaccineDoses = value; }
			get { return this._vaccineDoses; }
		}
		#endregion VaccineDoses

		#region Vaccine5Years
		private byte _vaccine5Years = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Vaccine5Years
		{
			set { this._vaccine5Years = value; }
			get { return this._vaccine5Years; }
		}
		#endregion Vaccine5Years

		#region Vaccine10Years
		private byte _vaccine10Years = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Vaccine10Years
		{
			set { this._vaccine10Years = value; }
			get { return this._vaccine10Years; }
		}
		#endregion Vaccine10Years

		#region Specialty
		private string _specialty = string.Empty;
		[DataMember]
		public string Specialty
		{
			set { this._specialty = value; }
			get { return this._specialty; }
		}
		#endregion Specialty

		#region DeliveryMethod
		private string _deliveryMethod = string.Empty;
		[DataMember]
		public string DeliveryMethod
		{
			set { this._deliveryMethod = value; }
			get { return this._deliveryMethod; }
		}
		#endregion DeliveryMethod

		#region ContactMethod
		private string _contactMethod = string.Empty;
		[DataMember]
		public string ContactMethod
		{
			set { this._contactMethod = value; }
			get { return this._contactMethod; }
		}
		#endregion ContactMethod

		#region StudentClassDict
		/// <summary>
		/// The value is an opaque string; nothing in this class parses or splits it.
		/// </summary>
		private string _studentClassDict = string.Empty;
		[DataMember]
		public string StudentClassDict
		{
			set { this._studentClassDict = value; }
			get { return this._studentClassDict; }
		}
		#endregion StudentClassDict

		#region ScoreTotal
		/// <summary>
		/// ScoreTotal is text, not a number, so a caller must parse it before doing arithmetic. Its
		/// empty default is "" rather than "0", and parsing "" fails.
		/// </summary>
		private string _scoreTotal = string.Empty;
		[DataMember]
		public string ScoreTotal
		{
			set { this._scoreTotal = value; }
			get { return this._scoreTotal; }
		}
		#endregion ScoreTotal

		#region IsDisputed
		private bool _isDisputed = false;
		[DataMember]
		public bool IsDisputed
		{
			set { this._isDisputed = value; }
			get { return this._isDisputed; }
		}
		#endregion IsDisputed

		#region IsExempt
		private bool _isExempt = false;
		[DataMember]
		public bool IsExempt
		{
			set { this._isExempt = value; }
			get { return this._isExempt; }
		}
		#endregion IsExempt

		#region Occupation
		private string _occupation = string.Empty;
		[DataMember]
		public string Occupation
		{
			set { this._occupation = value; }
			get { return this._occupation; }
		}
		#endregion Occupation

		#region IsDeceased
		/// <summary>
		/// IsDeceased, DeathReason and DeathDate are stored separately; setting the flag neither
		/// requires nor clears the other two.
		/// </summary>
		private bool _isDeceased = false;
		[DataMember]
		public bool IsDeceased
		{
			set { this._isDeceased = value; }
			get { return this._isDeceased; }
		}
		#endregion IsDeceased

		#region DeathReason
		private string _deathReason = string.Empty;
		[DataMember]
		public string DeathReason
		{
			set { this._deathReason = value; }
			get { return this._deathReason; }
		}
		#endregion DeathReason

		#region DeathDate
		/// <summary>
		/// This date is a string, unlike the DateTime fields, so it starts as string.Empty instead
		/// of DefaultValue.DefaultValueForNullDate, and no date format is enforced.
		/// </summary>
		private string _deathDate = string.Empty;
		[DataMember]
		public string DeathDate
		{
			set { this._deathDate = value; }
			get { return this._deathDate; }
		}
		#endregion DeathDate

		#region Guardian
		private string _guardian = string.Empty;
		[DataMember]
		public string Guardian
		{
			set { this._guardian = value; }
			get { return this._guardian; }
		}
		#endregion Guardian

		#region GuardianRelation
		private string _guardianRelation = string.Empty;
		[DataMember]
		public string GuardianRelation
		{
			set { this._guardianRelation = value; }
			get { return this._guardianRelation; }
		}
		#endregion GuardianRelation

		#region MotherName
		private string _motherName = string.Empty;
		[DataMember]
		public string MotherName
		{
			set { this._motherName = value; }
			get { return this._motherName; }
		}
		#endregion MotherName

		#region MotherHeight
		/// <summary>
		/// Heights use decimal, like Salary and Weight, so fractional values are kept exactly.
		/// </summary>
		private decimal _motherHeight = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal MotherHeight
		{
			set { this._motherHeight = value; }
			get { return this._motherHeight; }
		}
		#endregion MotherHeight

		#region MotherBirthDate
		private DateTime _motherBirthDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime MotherBirthDate
		{
			set { this._motherBirthDate = value; }
			get { return this._motherBirthDate; }
		}
		#endregion MotherBirthDate

		#region MotherAge
		/// <summary>
		/// MotherAge is a byte (0 to 255) and is not computed from MotherBirthDate; the two can
		/// disagree if only one is updated.
		/// </summary>
		private byte _motherAge = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte MotherAge
		{
			set { this._motherAge = value; }
			get { return this._motherAge; }
		}
		#endregion MotherAge

		#region FatherName
		private string _fatherName = string.Empty;
		[DataMember]
		public string FatherName
		{
			set { this._fatherName = value; }
			get { return this._fatherName; }
		}
		#endregion FatherName

		#region FatherHeight
		private decimal _fatherHeight = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal FatherHeight
		{
			set { this._fatherHeight = value; }
			get { return this._fatherHeight; }
		}
		#endregion FatherHeight

		#region FatherBirthDate
		private DateTime _fatherBirthDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime FatherBirthDate
		{
			set { this._fatherBirthDate = value; }
			get { return this._fatherBirthDate; }
		}
		#endregion FatherBirthDate

		#region FatherAge
		/// <summary>
		/// FatherAge is an int, while MotherAge is a byte, so copying a father's age into MotherAge
		/// needs an explicit cast, and values above 255 wrap there.
		/// </summary>
		private int _fatherAge = DefaultValue.DefaultValueForInt;
		[DataMember]
		public int FatherAge
		{
			set { this._fatherAge = value; }
			get { return this._fatherAge; }
		}
		#endregion FatherAge

		#region ContactPhone
		private string _contactPhone = string.Empty;
		[DataMember]
		public string ContactPhone
		{
			set { this._contactPhone = value; }
			get { return this._contactPhone; }
		}
		#endregion ContactPhone

		#region MotherPhone
		private string _motherPhone = string.Empty;
		[DataMember]
		public string MotherPhone
		{
			set { this._motherPhone = value; }
			get { return this._motherPhone; }
		}
		#endregion MotherPhone

		#region FatherPhone
		private string _fatherPhone = string.Empty;
		[DataMember]
		public string FatherPhone
		{
			set { this._fatherPhone = value; }
			get { return this._fatherPhone; }
		}
		#endregion FatherPhone

		#region RegistrationAreaId
		/// <summary>
		/// Each area or unit id is paired with a name field below it; the pair is stored
		/// independently, so changing an id does not refresh its name.
		/// </summary>
		private string _registrationAreaId = string.Empty;
		[DataMember]
		public string RegistrationAreaId
		{
			set { this._registrationAreaId = value; }
			get { return this._registrationAreaId; }
		}
		#endregion RegistrationAreaId

		#region RegistrationAreaName
		private string _registrationAreaName = string.Empty;
		[DataMember]
		public string RegistrationAreaName
		{
			set { this._registrationAreaName = value; }
			get { return this._registrationAreaName; }
		}
		#endregion RegistrationAreaName

		#region RegistrationAddress
		private string _registrationAddress = string.Empty;
		[DataMember]
		public string RegistrationAddress
		{
			set { this._registrationAddress = value; }
			get { return this._registrationAddress; }
		}
		#endregion RegistrationAddress

		#region HomeAreaId
		private string _homeAreaId = string.Empty;
		[DataMember]
		public string HomeAreaId
		{
			set { this._homeAreaId = value; }
			get { return this._homeAreaId; }
		}
		#endregion HomeAreaId

		#region HomeAreaName
		private string _homeAreaName = string.Empty;
		[DataMember]
		public string HomeAreaName
		{
			set { this._homeAreaName = value; }
			get { return this._homeAreaName; }
		}
		#endregion HomeAreaName

		#region HomeAddress
		private string _homeAddress = string.Empty;
		[DataMember]
		public string HomeAddress
		{
			set { this._homeAddress = value; }
			get { return this._homeAddress; }
		}
		#endregion HomeAddress

		#region WorkAreaId
		private string _workAreaId = string.Empty;
		[DataMember]
		public string WorkAreaId
		{
			set { this._workAreaId = value; }
			get { return this._workAreaId; }
		}
		#endregion WorkAreaId

		#region WorkAreaName
		private string _workAreaName = string.Empty;
		[DataMember]
		public string WorkAreaName
		{
			set { this._workAreaName = value; }
			get { return this._workAreaName; }
		}
		#endregion WorkAreaName

		#region WorkUnitId
		private string _workUnitId = string.Empty;
		[DataMember]
		public string WorkUnitId
		{
			set { this._workUnitId = value; }
			get { return this._workUnitId; }
		}
		#endregion WorkUnitId

		#region WorkUnitName
		private string _workUnitName = string.Empty;
		[DataMember]
		public string WorkUnitName
		{
			set { this._workUnitName = value; }
			get { return this._workUnitName; }
		}
		#endregion WorkUnitName

		#region ConditionNotes
		private string _conditionNotes = string.Empty;
		[DataMember]
		public string ConditionNotes
		{
			set { this._conditionNotes = value; }
			get { return this._conditionNotes; }
		}
		#endregion ConditionNotes

		#region IsConditionNormal
		/// <summary>
		/// Starting at false means a newly built record reads as not normal until a caller sets
		/// this; ConditionReviewDate below is likewise not tied to it.
		/// </summary>
		private bool _isConditionNormal = false;
		[DataMember]
		public bool IsConditionNormal
		{
			set { this._isConditionNormal = value; }
			get { return this._isConditionNormal; }
		}
		#endregion IsConditionNormal

		#region ConditionReviewDate
		private DateTime _conditionReviewDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ConditionReviewDate
		{
			set { this._conditionReviewDate = value; }
			get { return this._conditionReviewDate; }
		}
		#endregion ConditionReviewDate

		#region IsInCare
		/// <summary>
		/// IsInCare and the three text fields after it are independent; filling details does not
		/// set the flag.
		/// </summary>
		private bool _isInCare = false;
		[DataMember]
		public bool IsInCare
		{
			set { this._isInCare = value; }
			get { return this._isInCare; }
		}
		#endregion IsInCare

		#region InCareDetails
		private string _inCareDetails = string.Empty;
		[DataMember]
		public string InCareDetails
		{
			set { this._inCareDetails = value; }
			get { return this._inCareDetails; }
		}
		#endregion InCareDetails

		#region InCareOther
		private string _inCareOther = string.Empty;
		[DataMember]
		public string InCareOther
		{
			set { this._inCareOther = value; }
			get { return this._inCareOther; }
		}
		#endregion InCareOther

		#region InCareRelation
		private string _inCareRelation = string.Empty;
		[DataMember]
		public string InCareRelation
		{
			set { this._inCareRelation = value; }
			get { return this._inCareRelation; }
		}
		#endregion InCareRelation

		#region HasIdentityRecord
		private bool _hasIdentityRecord = false;
		[DataMember]
		public bool HasIdentityRecord
		{
			set { this._hasIdentityRecord = value; }
			get { return this._hasIdentityRecord; }
		}
		#endregion HasIdentityRecord

		#region IdentityDetails
		private string _identityDetails = string.Empty;
		[DataMember]
		public string IdentityDetails
		{
			set { this._identityDetails = value; }
			get { return this._identityDetails; }
		}
		#endregion IdentityDetails

		#region xsesc
		/// <summary>
		/// The name is used as the wire name exactly as written, lower case included, and the flag
		/// is not tied to xsesc_sm below.
		/// </summary>
		private bool _xsesc = false;
		[DataMember]
		public bool xsesc
		{
			set { this._xsesc = value; }
			get { return this._xsesc; }
		}
		#endregion xsesc

		#region xsesc_sm
		/// <summary>
		/// This is a free string stored alongside xsesc; nothing requires one when the other is
		/// set.
		/// </summary>
		private string _xsesc_sm = string.Empty;
		[DataMember]
		public string xsesc_sm
		{
			set { this._xsesc_sm = value; }
			get { return this._xsesc_sm; }
		}
		#endregion xsesc_sm

		#region ClosureReasonId
		private string _closureReasonId = string.Empty;
		[DataMember]
		public string ClosureReasonId
		{
			set { this._closureReasonId = value; }
			get { return this._closureReasonId; }
		}
		#endregion ClosureReasonId

		#region ClosureTypeCategory
		private string _closureTypeCategory = string.Empty;
		[DataMember]
		public string ClosureTypeCategory
		{
			set { this._closureTypeCategory = value; }
			get { return this._closureTypeCategory; }
		}
		#endregion ClosureTypeCategory

		#region ClosureReason
		private string _closureReason = string.Empty;
		[DataMember]
		public string ClosureReason
		{
			set { this._closureReason = value; }
			get { return this._closureReason; }
		}
		#endregion ClosureReason

		#region ClosureOfficer
		private string _closureOfficer = string.Empty;
		[DataMember]
		public string ClosureOfficer
		{
			set { this._closureOfficer = value; }
			get { return this._closureOfficer; }
		}
		#endregion ClosureOfficer

		#region jsys_zc
		/// <summary>
		/// Underscored lower-case names such as this one and jsys_lx are sent verbatim as element
		/// names.
		/// </summary>
		private string _jsys_zc = string.Empty;
		[DataMember]
		public string jsys_zc
		{
			set { this._jsys_zc = value; }
			get { return this._jsys_zc; }
		}
		#endregion jsys_zc

		#region jsys_lx
		private string _jsys_lx = string.Empty;
		[DataMember]
		public string jsys_lx
		{
			set { this._jsys_lx = value; }
			get { return this._jsys_lx; }
		}
		#endregion jsys_lx

		#region ExitReasonId
		/// <summary>
		/// The exit reason id and its text are separate, as with the closure fields above; neither
		/// is looked up from the other.
		/// </summary>
		private string _exitReasonId = string.Empty;
		[DataMember]
		public string ExitReasonId
		{
			set { this._exitReasonId = value; }
			get { return this._exitReasonId; }
		}
		#endregion ExitReasonId

		#region ExitReason
		private string _exitReason = string.Empty;
		[DataMember]
		public string ExitReason
		{
			set { this._exitReason = value; }
			get { return this._exitReason; }
		}
		#endregion ExitReason

		#region IdType
		/// <summary>
		/// IdType and IdNumber are plain strings with no format check, so any length or character
		/// set is stored.
		/// </summary>
		private string _idType = string.Empty;
		[DataMember]
		public string IdType
		{
			set { this._idType = value; }
			get { return this._idType; }
		}
		#endregion IdType

		#region IdNumber
		private string _idNumber = string.Empty;
		[DataMember]
		public string IdNumber
		{
			set { this._idNumber = value; }
			get { return this._idNumber; }
		}
		#endregion IdNumber

		#region BirthCertNumber
		private string _birthCertNumber = string.Empty;
		[DataMember]
		public string BirthCertNumber
		{
			set { this._birthCertNumber = value; }
			get { return this._birthCertNumber; }
		}
		#endregion BirthCertNumber

		#region IsStaff
		private bool _isStaff = false;
		[DataMember]
		public bool IsStaff
		{
			set { this._isStaff = value; }
			get { return this._isStaff; }
		}
		#endregion IsStaff

		#region ShortCode
		private string _shortCode = string.Empty;
		[DataMember]
		public string ShortCode
		{
			set { this._shortCode = value; }
			get { return this._shortCode; }
		}
		#endregion ShortCode

		#region LanguageCode
		private string _languageCode = string.Empty;
		[DataMember]
		public string LanguageCode
		{
			set { this._languageCode = value; }
			get { return this._languageCode; }
		}
		#endregion LanguageCode

		#region ForeignLanguage
		private string _foreignLanguage = string.Empty;
		[DataMember]
		public string ForeignLanguage
		{
			set { this._foreignLanguage = value; }
			get { return this._foreignLanguage; }
		}
		#endregion ForeignLanguage

		#region ForeignLanguageLevel
		private string _foreignLanguageLevel = string.Empty;
		[DataMember]
		public string ForeignLanguageLevel
		{
			set { this._foreignLanguageLevel = value; }
			get { return this._foreignLanguageLevel; }
		}
		#endregion ForeignLanguageLevel

		#region StatusCode
		/// <summary>
		/// StatusCode is a byte and exists beside the text property status; nothing here keeps them
		/// consistent.
		/// </summary>
		private byte _statusCode = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte StatusCode
		{
			set { this._statusCode = value; }
			get { return this._statusCode; }
		}
		#endregion StatusCode

		#region UnitId
		private string _unitId = string.Empty;
		[DataMember]
		public string UnitId
		{
			set { this._unitId = value; }
			get { return this._unitId; }
		}
		#endregion UnitId

		#region CaseId
		private string _caseId = string.Empty;
		[DataMember]
		public string CaseId
		{
			set { this._caseId = value; }
			get { return this._caseId; }
		}
		#endregion CaseId

		#region last_modified
		/// <summary>
		/// Nothing in this class updates this timestamp when another property changes; callers must
		/// set it themselves.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime last_modified
		{
			set { this._last_modified = value; }
			get { return this._last_modified; }
		}
		#endregion last_modified

		#region IsRemoved
		/// <summary>
		/// IsRemoved and IsSoftDeleted are separate flags with no rule between them, so both,
		/// either or neither can be true.
		/// </summary>
		private bool _isRemoved = false;
		[DataMember]
		public bool IsRemoved
		{
			set { this._isRemoved = value; }
			get { return this._isRemoved; }
		}
		#endregion IsRemoved

		#region IsSoftDeleted
		private bool _isSoftDeleted = false;
		[DataMember]
		public bool IsSoftDeleted
		{
			set { this._isSoftDeleted = value; }
			get { return this._isSoftDeleted; }
		}
		#endregion IsSoftDeleted

		#region Identifier
		private string _identifier = string.Empty;
		[DataMember]
		public string Identifier
		{
			set { this._identifier = value; }
			get { return this._identifier; }
		}
		#endregion Identifier

		#region IdentifierName
		private string _identifierName = string.Empty;
		[DataMember]
		public string IdentifierName
		{
			set { this._identifierName = value; }
			get { return this._identifierName; }
		}
		#endregion IdentifierName

		#region HealthFileNumber
		private string _healthFileNumber = string.Empty;
		[DataMember]
		public string HealthFileNumber
		{
			set { this._healthFileNumber = value; }
			get { return this._healthFileNumber; }
		}
		#endregion HealthFileNumber

		#region IsHealthFileRemoved
		/// <summary>
		/// The health-file and profile-file removal flags are each independent of IsRemoved and of
		/// each other.
		/// </summary>
		private bool _isHealthFileRemoved = false;
		[DataMember]
		public bool IsHealthFileRemoved
		{
			set { this._isHealthFileRemoved = value; }
			get { return this._isHealthFileRemoved; }
		}
		#endregion IsHealthFileRemoved

		#region IsProfileFileRemoved
		private bool _isProfileFileRemoved = false;
		[DataMember]
		public bool IsProfileFileRemoved
		{
			set { this._isProfileFileRemoved = value; }
			get { return this._isProfileFileRemoved; }
		}
		#endregion IsProfileFileRemoved

		#region jw_etfs_ysc
		/// <summary>
		/// Like xsesc, this name and only_tz below are used as they stand for both the property and
		/// the wire element.
		/// </summary>
		private bool _jw_etfs_ysc = false;
		[DataMember]
		public bool jw_etfs_ysc
		{
			set { this._jw_etfs_ysc = value; }
			get { return this._jw_etfs_ysc; }
		}
		#endregion jw_etfs_ysc

		#region only_tz
		private bool _only_tz = false;
		[DataMember]
		public bool only_tz
		{
			set { this._only_tz = value; }
			get { return this._only_tz; }
		}
		#endregion only_tz

		#region IsHeld
		private bool _isHeld = false;
		[DataMember]
		public bool IsHeld
		{
			set { this._isHeld = value; }
			get { return this._isHeld; }
		}
		#endregion IsHeld

		#region GroupCode
		/// <summary>
		/// GroupCode and GroupId are separate strings; setting one leaves the other unchanged.
		/// </summary>
		private string _groupCode = string.Empty;
		[DataMember]
		public string GroupCode
		{
			set { this._groupCode = value; }
			get { return this._groupCode; }
		}
		#endregion GroupCode
	}
}
