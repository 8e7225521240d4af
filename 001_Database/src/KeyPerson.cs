/*
 * Holds two serializable record classes, KeyPersonProfile and KeyPersonDoctorSetting. Each is a
 * flat set of get/set properties over private backing fields, and every property carries
 * DataMember so DataContractSerializer can write and read it. Neither class has logic. A setter
 * only stores its value, so no property checks its input, derives from another property or updates
 * one. Field initializers give new instances string.Empty, false, or constants from eroStandComm's
 * DefaultValue. Callers must keep related values consistent themselves, and they may set
 * properties in any order.
 */
namespace Database
{
	using System;
	using System.Data.Odbc;
	using System.Data.SqlClient;
	using System.Data.SqlTypes;

    using System.Runtime.Serialization;

using eroStandComm;

	#region ========= 表名：rz_sj_ycf_jbzl =========

	/// <summary>
	/// The region heading names table rz_sj_ycf_jbzl; this class has one property per value of a
	/// profile record. DataContract is opt-in, so only properties marked DataMember travel over the
	/// wire. Because no Name is given, each member is serialized under its property name, and
	/// without Order the members go out in alphabetical order. Renaming a property changes both its
	/// wire name and its position, and peers still using the old names stop matching it.
	/// </summary>
	[DataContract]
	public class KeyPersonProfile
	{
		#region === 构造方法 ===
        /// <summary>
        /// The empty constructor does add one thing: calling new runs the field initializers, so
        /// every string starts as string.Empty, not null. DataContractSerializer does not run
        /// constructors or initializers when it deserializes. A member missing from the payload
        /// therefore stays null or default(T), not the value shown on its field.
        /// </summary>
        public KeyPersonProfile()
        {
        }
		#endregion //构造方法

		#region === 栏目属性 ===
		/// <summary>
		/// String fields start as string.Empty, so calling Length or Trim on a freshly constructed
		/// instance does not throw. After deserialization, a member absent from the message can
		/// still be null, so code reading these values should allow for both.
		/// </summary>
		private string _logId = string.Empty;
		/// <summary>
		/// The property only reads and writes _logId and applies no format or length check. An
		/// over-long or malformed id is stored as given.
		/// </summary>
		[System.Runtime.Serialization.DataMember]public string LogId { get { return _logId; } set { _logId = value; } }
		
		private string _operatorId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
		
		private string _operatorName = string.Empty;
		[System.Runtime.Serialization.DataMember]public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
		
		/// <summary>
		/// DateTime is a value type and cannot be null, so "no date yet" is represented by the
		/// shared DefaultValue.DefaultValueForNullDate constant. Code that tests whether a date was
		/// filled in must compare against that same constant.
		/// </summary>
		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
		
		private string _status = string.Empty;
		/// <summary>
		/// The property name is lowercase, so its wire name is exactly "status". A peer that sends
		/// "Status" does not match, because DataContract member names are case-sensitive.
		/// </summary>
		[System.Runtime.Serialization.DataMember]public string status { get { return _status; } set { _status = value; } }
		
		private string _logRemark = string.Empty;
		[System.Runtime.Serialization.DataMember]public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }
		
		/// <summary>
		/// The id fields (UserId, KeyPersonId, PersonId, CardId) are plain strings with no link
		/// between them. Setting one never fills or checks another.
		/// </summary>
		private string _userId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string UserId { get { return _userId; } set { _userId = value; } }
		
		private string _keyPersonId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string KeyPersonId { get { return _keyPersonId; } set { _keyPersonId = value; } }
		
		private string _personId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string PersonId { get { return _personId; } set { _personId = value; } }
		
		private string _cardId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string CardId { get { return _cardId; } set { _cardId = value; } }
		
		/// <summary>
		/// Boolean flags default to false. A flag that was never set cannot be told apart from one
		/// explicitly set to false.
		/// </summary>
		private bool _isReceived = false;
		[System.Runtime.Serialization.DataMember]public bool IsReceived { get { return _isReceived; } set { _isReceived = value; } }
		
		/// <summary>
		/// ReportNumber, KeyPersonNumber and CardNumber are strings, not numbers. Leading zeros
		/// survive and no arithmetic or range check applies.
		/// </summary>
		private string _reportNumber = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ReportNumber { get { return _reportNumber; } set { _reportNumber = value; } }
		
		private string _keyPersonNumber = string.Empty;
		[System.Runtime.Serialization.DataMember]public string KeyPersonNumber { get { return _keyPersonNumber; } set { _keyPersonNumber = value; } }
		
		private string _cardNumber = string.Empty;
		[System.Runtime.Serialization.DataMember]public string CardNumber { get { return _cardNumber; } set { _cardNumber = value; } }
		
		private string _name = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Name { get { return _name; } set { _name = value; } }
		
		private string _contactPhone = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ContactPhone { get { return _contactPhone; } set { _contactPhone = value; } }
		
		/// <summary>
		/// Byte properties hold only 0 to 255. A caller converting from int with an unchecked cast
		/// wraps around; for example, (byte)300 stores 44.
		/// </summary>
		private byte _firstCategory = DefaultValue.DefaultValueForByte;
		[System.Runtime.Serialization.DataMember]public byte FirstCategory { get { return _firstCategory; } set { _firstCategory = value; } }
		
		private byte _secondCategory = DefaultValue.DefaultValueForByte;
		[System.Runtime.Serialization.DataMember]public byte SecondCategory { get { return _secondCategory; } set { _secondCategory = value; } }
		
		private string _idCardType = string.Empty;
		[System.Runtime.Serialization.DataMember]public string IdCardType { get { return _idCardType; } set { _idCardType = value; } }
		
		private string _idCardNumber = string.Empty;
		[System.Runtime.Serialization.DataMember]public string IdCardNumber { get { return _idCardNumber; } set { _idCardNumber = value; } }
		
		/// <summary>
		/// BirthDate and Age are stored separately. Setting BirthDate does not recompute Age, so
		/// the two can disagree unless the caller keeps them in step.
		/// </summary>
		private DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime BirthDate { get { return _birthDate; } set { _birthDate = value; } }
		
		/// <summary>
		/// Because Age is a byte, values above 255 cannot be stored. An unchecked cast of 256
		/// stores 0.
		/// </summary>
		private byte _age = DefaultValue.DefaultValueForByte;
		[System.Runtime.Serialization.DataMember]public byte Age { get { return _age; } set { _age = value; } }
		
		private string _currentResidenceType = string.Empty;
		[System.Runtime.Serialization.DataMember]public string CurrentResidenceType { get { return _currentResidenceType; } set { _currentResidenceType = value; } }
		
		private string _householdType = string.Empty;
		[System.Runtime.Serialization.DataMember]public string HouseholdType { get { return _householdType; } set { _householdType = value; } }
		
		/// <summary>
		/// HouseholdTypeCode (byte) and HouseholdType (string) are independent fields. Changing one
		/// leaves the other as it was.
		/// </summary>
		private byte _householdTypeCode = DefaultValue.DefaultValueForByte;
		[System.Runtime.Serialization.DataMember]public byte HouseholdTypeCode { get { return _householdTypeCode; } set { _householdTypeCode = value; } }
		
		private string _permanentResidenceType = string.Empty;
		[System.Runtime.Serialization.DataMember]public string PermanentResidenceType { get { return _permanentResidenceType; } set { _permanentResidenceType = value; } }
		
		private string _otherResidenceType = string.Empty;
		[System.Runtime.Serialization.DataMember]public string OtherResidenceType { get { return _otherResidenceType; } set { _otherResidenceType = value; } }
		
		private string _registrationType = string.Empty;
		[System.Runtime.Serialization.DataMember]public string RegistrationType { get { return _registrationType; } set { _registrationType = value; } }
		
		/// <summary>
		/// RegistrationFlagN and RegistrationFlagY are separate strings with no rule between them.
		/// Both, either, or neither can hold a value at the same time.
		/// </summary>
		private string _registrationFlagN = string.Empty;
		[System.Runtime.Serialization.DataMember]public string RegistrationFlagN { get { return _registrationFlagN; } set { _registrationFlagN = value; } }
		
		private string _registrationFlagY = string.Empty;
		[System.Runtime.Serialization.DataMember]public string RegistrationFlagY { get { return _registrationFlagY; } set { _registrationFlagY = value; } }
		
		private string _ethnicity = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Ethnicity { get { return _ethnicity; } set { _ethnicity = value; } }
		
		private string _educationLevel = string.Empty;
		[System.Runtime.Serialization.DataMember]public string EducationLevel { get { return _educationLevel; } set { _educationLevel = value; } }
		
		private string _maritalStatus = string.Empty;
		[System.Runtime.Serialization.DataMember]public string MaritalStatus { get { return _maritalStatus; } set { _maritalStatus = value; } }
		
		/// <summary>
		/// Rate is a double starting at DefaultValue.DefaultValueForDouble. Compare it against that
		/// constant, not against a literal, to detect an unset value.
		/// </summary>
		private double _rate = DefaultValue.DefaultValueForDouble;
		[System.Runtime.Serialization.DataMember]public double Rate { get { return _rate; } set { _rate = value; } }
		
		private string _nationality = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Nationality { get { return _nationality; } set { _nationality = value; } }
		
		private string _occupation = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Occupation { get { return _occupation; } set { _occupation = value; } }
		
		private string _jobTitle = string.Empty;
		[System.Runtime.Serialization.DataMember]public string JobTitle { get { return _jobTitle; } set { _jobTitle = value; } }
		
		private string _employer = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Employer { get { return _employer; } set { _employer = value; } }
		
		private DateTime _reportDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime ReportDate { get { return _reportDate; } set { _reportDate = value; } }
		
		/// <summary>
		/// KeyPersonPeriod is typed as a single DateTime, so it holds one point in time, not a
		/// range.
		/// </summary>
		private DateTime _keyPersonPeriod = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime KeyPersonPeriod { get { return _keyPersonPeriod; } set { _keyPersonPeriod = value; } }
		
		private string _entryMethod = string.Empty;
		[System.Runtime.Serialization.DataMember]public string EntryMethod { get { return _entryMethod; } set { _entryMethod = value; } }
		
		private DateTime _receptionDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime ReceptionDate { get { return _receptionDate; } set { _receptionDate = value; } }
		
		private string _receptionReason = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ReceptionReason { get { return _receptionReason; } set { _receptionReason = value; } }
		
		/// <summary>
		/// ReceptionReason, ReceptionCode and ReceptionReasonId describe the same entry three ways
		/// but are stored independently. Changing the code does not update the text or the id.
		/// </summary>
		private int _receptionCode = DefaultValue.DefaultValueForInt;
		[System.Runtime.Serialization.DataMember]public int ReceptionCode { get { return _receptionCode; } set { _receptionCode = value; } }
		
		private string _receptionReasonId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ReceptionReasonId { get { return _receptionReasonId; } set { _receptionReasonId = value; } }
		
		private string _receptionNote = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ReceptionNote { get { return _receptionNote; } set { _receptionNote = value; } }
		
		private string _receptionist = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Receptionist { get { return _receptionist; } set { _receptionist = value; } }
		
		/// <summary>
		/// Like the other lowercase members, jdysid keeps its exact casing as its wire name.
		/// </summary>
		private string _jdysid = string.Empty;
		[System.Runtime.Serialization.DataMember]public string jdysid { get { return _jdysid; } set { _jdysid = value; } }
		
		/// <summary>
		/// Each place is kept as an area id, a full area id, an area name and a detail string. The
		/// class never derives the name or full id from the id, so all of them must be set together
		/// to stay consistent.
		/// </summary>
		private string _householdAreaId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string HouseholdAreaId { get { return _householdAreaId; } set { _householdAreaId = value; } }
		
		private string _householdFullAreaId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string HouseholdFullAreaId { get { return _householdFullAreaId; } set { _householdFullAreaId = value; } }
		
		private string _householdAreaName = string.Empty;
		[System.Runtime.Serialization.DataMember]public string HouseholdAreaName { get { return _householdAreaName; } set { _householdAreaName = value; } }
		
		private string _householdAddressDetail = string.Empty;
		[System.Runtime.Serialization.DataMember]public string HouseholdAddressDetail { get { return _householdAddressDetail; } set { _householdAddressDetail = value; } }
		
		/// <summary>
		/// The residence block follows the same id, full id, name and detail pattern as the
		/// household block, and likewise has no cross-checks.
		/// </summary>
		private string _residenceAreaId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ResidenceAreaId { get { return _residenceAreaId; } set { _residenceAreaId = value; } }
		
		private string _residenceFullAreaId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ResidenceFullAreaId { get { return _residenceFullAreaId; } set { _residenceFullAreaId = value; } }
		
		private string _residenceAreaName = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ResidenceAreaName { get { return _residenceAreaName; } set { _residenceAreaName = value; } }
		
		private string _residenceAddressDetail = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ResidenceAddressDetail { get { return _residenceAddressDetail; } set { _residenceAddressDetail = value; } }
		
		/// <summary>
		/// The workplace block adds a unit id and unit name alongside the area values. All of them
		/// are set independently.
		/// </summary>
		private string _workplaceAreaId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string WorkplaceAreaId { get { return _workplaceAreaId; } set { _workplaceAreaId = value; } }
		
		private string _workplaceFullAreaId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string WorkplaceFullAreaId { get { return _workplaceFullAreaId; } set { _workplaceFullAreaId = value; } }
		
		private string _workplaceAreaName = string.Empty;
		[System.Runtime.Serialization.DataMember]public string WorkplaceAreaName { get { return _workplaceAreaName; } set { _workplaceAreaName = value; } }
		
		private string _workplaceUnitId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string WorkplaceUnitId { get { return _workplaceUnitId; } set { _workplaceUnitId = value; } }
		
		private string _workplaceUnitName = string.Empty;
		[System.Runtime.Serialization.DataMember]public string WorkplaceUnitName { get { return _workplaceUnitName; } set { _workplaceUnitName = value; } }
		
		/// <summary>
		/// The usual-address block also carries a move-reason id and name. Both are plain strings,
		/// unaffected by the address fields.
		/// </summary>
		private string _usualAddressAreaId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string UsualAddressAreaId { get { return _usualAddressAreaId; } set { _usualAddressAreaId = value; } }
		
		private string _usualAddressFullAreaId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string UsualAddressFullAreaId { get { return _usualAddressFullAreaId; } set { _usualAddressFullAreaId = value; } }
		
		private string _usualAddressAreaName = string.Empty;
		[System.Runtime.Serialization.DataMember]public string UsualAddressAreaName { get { return _usualAddressAreaName; } set { _usualAddressAreaName = value; } }
		
		private string _usualAddressDetail = string.Empty;
		[System.Runtime.Serialization.DataMember]public string UsualAddressDetail { get { return _usualAddressDetail; } set { _usualAddressDetail = value; } }
		
		private string _usualAddressMoveReasonId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string UsualAddressMoveReasonId { get { return _usualAddressMoveReasonId; } set { _usualAddressMoveReasonId = value; } }
		
		private string _usualAddressMoveReasonName = string.Empty;
		[System.Runtime.Serialization.DataMember]public string UsualAddressMoveReasonName { get { return _usualAddressMoveReasonName; } set { _usualAddressMoveReasonName = value; } }
		
		/// <summary>
		/// IsRelocated and RelocationType are not tied together. RelocationType can stay filled
		/// after IsRelocated is set back to false.
		/// </summary>
		private bool _isRelocated = false;
		[System.Runtime.Serialization.DataMember]public bool IsRelocated { get { return _isRelocated; } set { _isRelocated = value; } }
		
		private string _relocationType = string.Empty;
		[System.Runtime.Serialization.DataMember]public string RelocationType { get { return _relocationType; } set { _relocationType = value; } }
		
		private bool _isUnsafeSex = false;
		[System.Runtime.Serialization.DataMember]public bool IsUnsafeSex { get { return _isUnsafeSex; } set { _isUnsafeSex = value; } }
		
		/// <summary>
		/// Setting IsSubmittedForTest to false does not clear the submission result, department,
		/// date or unit fields that follow.
		/// </summary>
		private bool _isSubmittedForTest = false;
		[System.Runtime.Serialization.DataMember]public bool IsSubmittedForTest { get { return _isSubmittedForTest; } set { _isSubmittedForTest = value; } }
		
		private string _submissionResult = string.Empty;
		[System.Runtime.Serialization.DataMember]public string SubmissionResult { get { return _submissionResult; } set { _submissionResult = value; } }
		
		/// <summary>
		/// SubmissionResultCode starts at DefaultValue.DefaultValueForInt, not automatically at
		/// zero. Compare against that constant to tell "no code" from a real one.
		/// </summary>
		private int _submissionResultCode = DefaultValue.DefaultValueForInt;
		[System.Runtime.Serialization.DataMember]public int SubmissionResultCode { get { return _submissionResultCode; } set { _submissionResultCode = value; } }
		
		private string _submissionDepartment = string.Empty;
		[System.Runtime.Serialization.DataMember]public string SubmissionDepartment { get { return _submissionDepartment; } set { _submissionDepartment = value; } }
		
		private DateTime _submissionDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime SubmissionDate { get { return _submissionDate; } set { _submissionDate = value; } }
		
		private string _sbsc_scdwid = string.Empty;
		[System.Runtime.Serialization.DataMember]public string sbsc_scdwid { get { return _sbsc_scdwid; } set { _sbsc_scdwid = value; } }
		
		private string _submissionUnitName = string.Empty;
		[System.Runtime.Serialization.DataMember]public string SubmissionUnitName { get { return _submissionUnitName; } set { _submissionUnitName = value; } }
		
		/// <summary>
		/// Each result string has its own validity flag (HivResult with HivValid, SyphilisResult
		/// with SyphilisValid). The flag is not derived from the string, so an empty result can
		/// still be marked valid.
		/// </summary>
		private string _hivResult = string.Empty;
		[System.Runtime.Serialization.DataMember]public string HivResult { get { return _hivResult; } set { _hivResult = value; } }
		
		private bool _hivValid = false;
		[System.Runtime.Serialization.DataMember]public bool HivValid { get { return _hivValid; } set { _hivValid = value; } }
		
		private string _syphilisResult = string.Empty;
		[System.Runtime.Serialization.DataMember]public string SyphilisResult { get { return _syphilisResult; } set { _syphilisResult = value; } }
		
		private bool _syphilisValid = false;
		[System.Runtime.Serialization.DataMember]public bool SyphilisValid { get { return _syphilisValid; } set { _syphilisValid = value; } }
		
		/// <summary>
		/// The sbsc_ members keep their lowercase names as wire names, so the payload mixes casing
		/// styles within one contract.
		/// </summary>
		private string _sbsc_hbsag = string.Empty;
		[System.Runtime.Serialization.DataMember]public string sbsc_hbsag { get { return _sbsc_hbsag; } set { _sbsc_hbsag = value; } }
		
		private string _hbsAbResult = string.Empty;
		[System.Runtime.Serialization.DataMember]public string HbsAbResult { get { return _hbsAbResult; } set { _hbsAbResult = value; } }
		
		private string _sbsc_hbeag = string.Empty;
		[System.Runtime.Serialization.DataMember]public string sbsc_hbeag { get { return _sbsc_hbeag; } set { _sbsc_hbeag = value; } }
		
		private string _sbsc_hbeab = string.Empty;
		[System.Runtime.Serialization.DataMember]public string sbsc_hbeab { get { return _sbsc_hbeab; } set { _sbsc_hbeab = value; } }
		
		private string _hbcAbResult = string.Empty;
		[System.Runtime.Serialization.DataMember]public string HbcAbResult { get { return _hbcAbResult; } set { _hbcAbResult = value; } }
		
		/// <summary>
		/// TestValidFlag is a separate stored value. It is not computed from HivValid,
		/// SyphilisValid or the result strings.
		/// </summary>
		private bool _testValidFlag = false;
		[System.Runtime.Serialization.DataMember]public bool TestValidFlag { get { return _testValidFlag; } set { _testValidFlag = value; } }
		
		private bool _isMonitored = false;
		[System.Runtime.Serialization.DataMember]public bool IsMonitored { get { return _isMonitored; } set { _isMonitored = value; } }
		
		private bool _isPendingProcessing = false;
		[System.Runtime.Serialization.DataMember]public bool IsPendingProcessing { get { return _isPendingProcessing; } set { _isPendingProcessing = value; } }
		
		/// <summary>
		/// Each status flag here has a matching date (registered, exit registered, transferred in).
		/// Setting a flag to true leaves its date at the default constant until the caller assigns
		/// it.
		/// </summary>
		private bool _isRegistered = false;
		[System.Runtime.Serialization.DataMember]public bool IsRegistered { get { return _isRegistered; } set { _isRegistered = value; } }
		
		private DateTime _registeredDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime RegisteredDate { get { return _registeredDate; } set { _registeredDate = value; } }
		
		private bool _isExitRegistered = false;
		[System.Runtime.Serialization.DataMember]public bool IsExitRegistered { get { return _isExitRegistered; } set { _isExitRegistered = value; } }
		
		private DateTime _exitRegisterDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime ExitRegisterDate { get { return _exitRegisterDate; } set { _exitRegisterDate = value; } }
		
		private bool _isTransferredIn = false;
		[System.Runtime.Serialization.DataMember]public bool IsTransferredIn { get { return _isTransferredIn; } set { _isTransferredIn = value; } }
		
		private DateTime _transferredInDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime TransferredInDate { get { return _transferredInDate; } set { _transferredInDate = value; } }
		
		private string _admissionNote = string.Empty;
		[System.Runtime.Serialization.DataMember]public string AdmissionNote { get { return _admissionNote; } set { _admissionNote = value; } }
		
		/// <summary>
		/// IsDeceased and DeathDate are independent. A true flag with DeathDate still equal to
		/// DefaultValue.DefaultValueForNullDate is possible and must be handled by readers.
		/// </summary>
		private bool _isDeceased = false;
		[System.Runtime.Serialization.DataMember]public bool IsDeceased { get { return _isDeceased; } set { _isDeceased = value; } }
		
		private DateTime _deathDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime DeathDate { get { return _deathDate; } set { _deathDate = value; } }
		
		/// <summary>
		/// IsCaseClosed and CaseClosedDate follow the same rule as the other flag and date pairs:
		/// neither updates the other.
		/// </summary>
		private bool _isCaseClosed = false;
		[System.Runtime.Serialization.DataMember]public bool IsCaseClosed { get { return _isCaseClosed; } set { _isCaseClosed = value; } }
		
		private DateTime _caseClosedDate = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime CaseClosedDate { get { return _caseClosedDate; } set { _caseClosedDate = value; } }
		
		private string _remark = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Remark { get { return _remark; } set { _remark = value; } }
		
		/// <summary>
		/// RecordState is a byte, so any state code must fit in 0 to 255.
		/// </summary>
		private byte _recordState = DefaultValue.DefaultValueForByte;
		[System.Runtime.Serialization.DataMember]public byte RecordState { get { return _recordState; } set { _recordState = value; } }
		
		private string _unitId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string UnitId { get { return _unitId; } set { _unitId = value; } }
		
		/// <summary>
		/// No setter touches last_modified. It only changes when a caller assigns it, so it does
		/// not record edits made through the other properties.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
		#endregion //栏目属性
	}
	#endregion 表名：rz_sj_ycf_jbzl

	#region ========= 表名：dm_xtgl_ycf_gwys =========

	/// <summary>
	/// The region heading names table dm_xtgl_ycf_gwys. This class follows the same pattern as the
	/// profile class: DataMember properties over initialized private fields, with no behaviour of
	/// its own.
	/// </summary>
	[DataContract]
	public class KeyPersonDoctorSetting
	{
		#region === 构造方法 ===
        /// <summary>
        /// As with the profile class, initializers run only for new; deserialized instances get
        /// default(T) for members absent from the payload.
        /// </summary>
        public KeyPersonDoctorSetting()
        {
        }
		#endregion //构造方法

		#region === 栏目属性 ===
		private string _userId = string.Empty;
		[System.Runtime.Serialization.DataMember]public string UserId { get { return _userId; } set { _userId = value; } }
		
		/// <summary>
		/// Code and CodeFull are independent strings. CodeFull is never built from Code, so both
		/// must be set explicitly.
		/// </summary>
		private string _code = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Code { get { return _code; } set { _code = value; } }
		
		private string _codeFull = string.Empty;
		[System.Runtime.Serialization.DataMember]public string CodeFull { get { return _codeFull; } set { _codeFull = value; } }
		
		/// <summary>
		/// Color and ys_font are free-form strings with no format check. Any text is stored as
		/// given.
		/// </summary>
		private string _color = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Color { get { return _color; } set { _color = value; } }
		
		private string _ys_font = string.Empty;
		[System.Runtime.Serialization.DataMember]public string ys_font { get { return _ys_font; } set { _ys_font = value; } }
		
		private string _displayName = string.Empty;
		[System.Runtime.Serialization.DataMember]public string DisplayName { get { return _displayName; } set { _displayName = value; } }
		
		/// <summary>
		/// IsValid, IsHidden and IsOnline are separate flags with no rule linking them. An entry
		/// can be hidden and valid at the same time.
		/// </summary>
		private bool _isValid = false;
		[System.Runtime.Serialization.DataMember]public bool IsValid { get { return _isValid; } set { _isValid = value; } }
		
		private bool _isHidden = false;
		[System.Runtime.Serialization.DataMember]public bool IsHidden { get { return _isHidden; } set { _isHidden = value; } }
		
		private bool _isOnline = false;
		[System.Runtime.Serialization.DataMember]public bool IsOnline { get { return _isOnline; } set { _isOnline = value; } }
		
		private string _level = string.Empty;
		[System.Runtime.Serialization.DataMember]public string Level { get { return _level; } set { _level = value; } }
		
		/// <summary>
		/// SortOrder starts at DefaultValue.DefaultValueForInt. Entries whose order was never
		/// assigned all share that value, so sorting by it alone leaves their relative order
		/// undefined.
		/// </summary>
		private int _sortOrder = DefaultValue.DefaultValueForInt;
		[System.Runtime.Serialization.DataMember]public int SortOrder { get { return _sortOrder; } set { _sortOrder = value; } }
		
		private bool _isAutoJudged = false;
		[System.Runtime.Serialization.DataMember]public bool IsAutoJudged { get { return _isAutoJudged; } set { _isAutoJudged = value; } }
		
		private bool _isSourceType = false;
		[System.Runtime.Serialization.DataMember]public bool IsSourceType { get { return _isSourceType; } set { _isSourceType = value; } }
		
		private bool _isCheckEnabled = false;
		[System.Runtime.Serialization.DataMember]public bool IsCheckEnabled { get { return _isCheckEnabled; } set { _isCheckEnabled = value; } }
		
		private string _checkCode = string.Empty;
		[System.Runtime.Serialization.DataMember]public string CheckCode { get { return _checkCode; } set { _checkCode = value; } }
		
		private bool _isFixed = false;
		[System.Runtime.Serialization.DataMember]public bool IsFixed { get { return _isFixed; } set { _isFixed = value; } }
		
		private bool _isForeign = false;
		[System.Runtime.Serialization.DataMember]public bool IsForeign { get { return _isForeign; } set { _isForeign = value; } }
		
		/// <summary>
		/// CountryCode is not tied to IsForeign. A code can be present while IsForeign is false,
		/// and the reverse.
		/// </summary>
		private string _countryCode = string.Empty;
		[System.Runtime.Serialization.DataMember]public string CountryCode { get { return _countryCode; } set { _countryCode = value; } }
		
		/// <summary>
		/// The lowercase property sheng is serialized as "sheng". Like the other flags, it defaults
		/// to false.
		/// </summary>
		private bool _sheng = false;
		[System.Runtime.Serialization.DataMember]public bool sheng { get { return _sheng; } set { _sheng = value; } }
		
		private bool _isCity = false;
		[System.Runtime.Serialization.DataMember]public bool IsCity { get { return _isCity; } set { _isCity = value; } }
		
		private string _serialNumber = string.Empty;
		[System.Runtime.Serialization.DataMember]public string SerialNumber { get { return _serialNumber; } set { _serialNumber = value; } }
		
		private bool _isSuspended = false;
		[System.Runtime.Serialization.DataMember]public bool IsSuspended { get { return _isSuspended; } set { _isSuspended = value; } }
		
		/// <summary>
		/// Here Status is a byte, while the profile class has a string member named status. The
		/// names differ only in case and the types differ, so the two must not be mapped to each
		/// other by name.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		[System.Runtime.Serialization.DataMember]public byte Status { get { return _status; } set { _status = value; } }
		
		/// <summary>
		/// As in the profile class, last_modified is never updated by the other setters; callers
		/// assign it themselves.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		[System.Runtime.Serialization.DataMember]public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
		#endregion //栏目属性
	}
	#endregion 表名：dm_xtgl_ycf_gwys

}
