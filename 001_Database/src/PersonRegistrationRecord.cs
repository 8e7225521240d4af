/*
 * Holds one person's registration record as a flat set of values that the data contract serializer
 * can carry, grouped into the operator, the person and their addresses, an agent, a contact,
 * graduation details, assessment scores, confirmation details and record status. Every property
 * reads and writes its own private field with no checks and no link to any other property, so
 * setting one value never changes another. Each field starts at a fixed initial value: strings at
 * string.Empty, dates and bytes at constants from DefaultValue, and flags at false.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// Data contract serialization is opt-in here: only the members marked DataMember are written
	/// or read, and the contract's XML namespace is derived from the CLR namespace, so moving the
	/// class to another namespace changes what peers must send. Members without an Order are
	/// written in ordinal name order, so the capitalised names come first and ar_aboxx,
	/// last_modified, the qr_ members and status come last.
	/// </summary>
	[DataContract]
	public class PersonRegistrationRecord
	{
		/// <summary>
		/// The constructor does nothing, so a new instance gets its starting values only from the
		/// field initializers below. The data contract serializer creates instances without running
		/// constructors or field initializers, so after deserialization any member absent from the
		/// input holds its type's default (null, DateTime.MinValue, 0 or false) rather than these
		/// starting values.
		/// </summary>
		public PersonRegistrationRecord()
		{
		}

		#region fields
		/// <summary>
		/// Starting at string.Empty means a freshly constructed record never returns null from a
		/// string property, but the setters accept null and store it as given.
		/// </summary>
		private string _recordId = string.Empty;
		/// <summary>
		/// The attribute sits on the property, not the field, so the serialized element takes the
		/// property's name and renaming a property breaks compatibility with data already written.
		/// </summary>
		[DataMember]
		public string RecordId
		{
			get{ return _recordId;}
			set{ _recordId = value;}
		}
		private string _operatorId = string.Empty;
		[DataMember]
		public string OperatorId
		{
			get{ return _operatorId;}
			set{ _operatorId = value;}
		}
		private string _operatorName = string.Empty;
		[DataMember]
		public string OperatorName
		{
			get{ return _operatorName;}
			set{ _operatorName = value;}
		}
		/// <summary>
		/// DateTime cannot be null, so an unset date holds DefaultValue.DefaultValueForNullDate;
		/// any code that tests whether a date was filled in should compare against that same
		/// constant.
		/// </summary>
		private DateTime  _recordDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime RecordDate
		{
			get{ return _recordDate;}
			set{ _recordDate = value;}
		}
		private string _status = string.Empty;
		/// <summary>
		/// This name is lower case, and data contract names are case-sensitive, so incoming data
		/// must use exactly "status". It is a separate value from the byte State further down;
		/// neither is derived from the other.
		/// </summary>
		[DataMember]
		public string status
		{
			get{ return _status;}
			set{ _status = value;}
		}
		private string _recordRemark = string.Empty;
		[DataMember]
		public string RecordRemark
		{
			get{ return _recordRemark;}
			set{ _recordRemark = value;}
		}
		private string _userId = string.Empty;
		[DataMember]
		public string UserId
		{
			get{ return _userId;}
			set{ _userId = value;}
		}
		private string _taxId = string.Empty;
		[DataMember]
		public string TaxId
		{
			get{ return _taxId;}
			set{ _taxId = value;}
		}
		private string _personName = string.Empty;
		[DataMember]
		public string PersonName
		{
			get{ return _personName;}
			set{ _personName = value;}
		}
		private string _idCardNumber = string.Empty;
		[DataMember]
		public string IdCardNumber
		{
			get{ return _idCardNumber;}
			set{ _idCardNumber = value;}
		}
		/// <summary>
		/// Uses the same unset-date constant as RecordDate, so a birth date that was never filled
		/// in cannot be told apart from one deliberately set to that value.
		/// </summary>
		private DateTime  _birthDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime BirthDate
		{
			get{ return _birthDate;}
			set{ _birthDate = value;}
		}
		private string _ethnicity = string.Empty;
		[DataMember]
		public string Ethnicity
		{
			get{ return _ethnicity;}
			set{ _ethnicity = value;}
		}
		private string _phoneNumber = string.Empty;
		[DataMember]
		public string PhoneNumber
		{
			get{ return _phoneNumber;}
			set{ _phoneNumber = value;}
		}
		private string _educationLevel = string.Empty;
		[DataMember]
		public string EducationLevel
		{
			get{ return _educationLevel;}
			set{ _educationLevel = value;}
		}
		private string _maritalStatus = string.Empty;
		[DataMember]
		public string MaritalStatus
		{
			get{ return _maritalStatus;}
			set{ _maritalStatus = value;}
		}
		/// <summary>
		/// The person's registered address and current residence address are stored as two
		/// independent sets of area id, region id, region name and street; the region name is not
		/// looked up from the region id.
		/// </summary>
		private string _registeredAreaId = string.Empty;
		[DataMember]
		public string RegisteredAreaId
		{
			get{ return _registeredAreaId;}
			set{ _registeredAreaId = value;}
		}
		private string _registeredRegionId = string.Empty;
		[DataMember]
		public string RegisteredRegionId
		{
			get{ return _registeredRegionId;}
			set{ _registeredRegionId = value;}
		}
		private string _registeredRegionName = string.Empty;
		[DataMember]
		public string RegisteredRegionName
		{
			get{ return _registeredRegionName;}
			set{ _registeredRegionName = value;}
		}
		private string _registeredStreetAddress = string.Empty;
		[DataMember]
		public string RegisteredStreetAddress
		{
			get{ return _registeredStreetAddress;}
			set{ _registeredStreetAddress = value;}
		}
		private string _residenceAreaId = string.Empty;
		[DataMember]
		public string ResidenceAreaId
		{
			get{ return _residenceAreaId;}
			set{ _residenceAreaId = value;}
		}
		private string _residenceRegionId = string.Empty;
		[DataMember]
		public string ResidenceRegionId
		{
			get{ return _residenceRegionId;}
			set{ _residenceRegionId = value;}
		}
		private string _residenceRegionName = string.Empty;
		[DataMember]
		public string ResidenceRegionName
		{
			get{ return _residenceRegionName;}
			set{ _residenceRegionName = value;}
		}
		private string _residenceStreetAddress = string.Empty;
		[DataMember]
		public string ResidenceStreetAddress
		{
			get{ return _residenceStreetAddress;}
			set{ _residenceStreetAddress = value;}
		}
		/// <summary>
		/// Byte fields start at DefaultValue.DefaultValueForByte and accept any value from 0 to 255
		/// unchecked; meaning is left to whatever code reads them.
		/// </summary>
		private byte  _yearCode = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte YearCode
		{
			get{ return _yearCode;}
			set{ _yearCode = value;}
		}
		private byte  _classCode = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte ClassCode
		{
			get{ return _classCode;}
			set{ _classCode = value;}
		}
		private string _entryMethod = string.Empty;
		[DataMember]
		public string EntryMethod
		{
			get{ return _entryMethod;}
			set{ _entryMethod = value;}
		}
		/// <summary>
		/// ReviewDate, DecisionReason and DecisionReasonId are set independently; nothing here
		/// requires a reason when a review date is present.
		/// </summary>
		private DateTime  _reviewDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ReviewDate
		{
			get{ return _reviewDate;}
			set{ _reviewDate = value;}
		}
		private string _decisionReason = string.Empty;
		[DataMember]
		public string DecisionReason
		{
			get{ return _decisionReason;}
			set{ _decisionReason = value;}
		}
		private string _decisionReasonId = string.Empty;
		[DataMember]
		public string DecisionReasonId
		{
			get{ return _decisionReasonId;}
			set{ _decisionReasonId = value;}
		}
		/// <summary>
		/// The agent fields mirror the person's own fields but are stored separately, so copying
		/// person details to the agent has to be done one property at a time.
		/// </summary>
		private string _agentName = string.Empty;
		[DataMember]
		public string AgentName
		{
			get{ return _agentName;}
			set{ _agentName = value;}
		}
		private string _agentIdNumber = string.Empty;
		[DataMember]
		public string AgentIdNumber
		{
			get{ return _agentIdNumber;}
			set{ _agentIdNumber = value;}
		}
		private string _agentPhone = string.Empty;
		[DataMember]
		public string AgentPhone
		{
			get{ return _agentPhone;}
			set{ _agentPhone = value;}
		}
		private string _agentEducation = string.Empty;
		[DataMember]
		public string AgentEducation
		{
			get{ return _agentEducation;}
			set{ _agentEducation = value;}
		}
		private string _agentEthnicity = string.Empty;
		[DataMember]
		public string AgentEthnicity
		{
			get{ return _agentEthnicity;}
			set{ _agentEthnicity = value;}
		}
		private string _agentRegisteredAreaId = string.Empty;
		[DataMember]
		public string AgentRegisteredAreaId
		{
			get{ return _agentRegisteredAreaId;}
			set{ _agentRegisteredAreaId = value;}
		}
		private string _agentRegisteredRegionId = string.Empty;
		[DataMember]
		public string AgentRegisteredRegionId
		{
			get{ return _agentRegisteredRegionId;}
			set{ _agentRegisteredRegionId = value;}
		}
		private string _agentRegisteredRegionName = string.Empty;
		[DataMember]
		public string AgentRegisteredRegionName
		{
			get{ return _agentRegisteredRegionName;}
			set{ _agentRegisteredRegionName = value;}
		}
		private string _agentRegisteredStreetAddress = string.Empty;
		[DataMember]
		public string AgentRegisteredStreetAddress
		{
			get{ return _agentRegisteredStreetAddress;}
			set{ _agentRegisteredStreetAddress = value;}
		}
		private string _agentSchool = string.Empty;
		[DataMember]
		public string AgentSchool
		{
			get{ return _agentSchool;}
			set{ _agentSchool = value;}
		}
		private string _agentOpinion = string.Empty;
		[DataMember]
		public string AgentOpinion
		{
			get{ return _agentOpinion;}
			set{ _agentOpinion = value;}
		}
		private string _agentHealthStatus = string.Empty;
		[DataMember]
		public string AgentHealthStatus
		{
			get{ return _agentHealthStatus;}
			set{ _agentHealthStatus = value;}
		}
		/// <summary>
		/// This property's name is kept exactly as written and is also its serialized name.
		/// </summary>
		private string _ar_aboxx = string.Empty;
		[DataMember]
		public string ar_aboxx
		{
			get{ return _ar_aboxx;}
			set{ _ar_aboxx = value;}
		}
		private string _contactName = string.Empty;
		[DataMember]
		public string ContactName
		{
			get{ return _contactName;}
			set{ _contactName = value;}
		}
		private string _contactRelation = string.Empty;
		[DataMember]
		public string ContactRelation
		{
			get{ return _contactRelation;}
			set{ _contactRelation = value;}
		}
		private string _contactPhone = string.Empty;
		[DataMember]
		public string ContactPhone
		{
			get{ return _contactPhone;}
			set{ _contactPhone = value;}
		}
		/// <summary>
		/// The graduate bytes follow the same unchecked 0 to 255 rule as YearCode and ClassCode.
		/// </summary>
		private byte  _graduateCategory = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte GraduateCategory
		{
			get{ return _graduateCategory;}
			set{ _graduateCategory = value;}
		}
		private byte  _graduateDegreeLevel = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte GraduateDegreeLevel
		{
			get{ return _graduateDegreeLevel;}
			set{ _graduateDegreeLevel = value;}
		}
		private byte  _graduateStatus = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte GraduateStatus
		{
			get{ return _graduateStatus;}
			set{ _graduateStatus = value;}
		}
		private string _graduateSchool = string.Empty;
		[DataMember]
		public string GraduateSchool
		{
			get{ return _graduateSchool;}
			set{ _graduateSchool = value;}
		}
		private string _graduateLocation = string.Empty;
		[DataMember]
		public string GraduateLocation
		{
			get{ return _graduateLocation;}
			set{ _graduateLocation = value;}
		}
		private string _graduateDiscipline = string.Empty;
		[DataMember]
		public string GraduateDiscipline
		{
			get{ return _graduateDiscipline;}
			set{ _graduateDiscipline = value;}
		}
		private string _graduateRecommender = string.Empty;
		[DataMember]
		public string GraduateRecommender
		{
			get{ return _graduateRecommender;}
			set{ _graduateRecommender = value;}
		}
		/// <summary>
		/// The assessment scores are stored as independent bytes; AssessmentFinalResult is not
		/// computed from the other six and must be set on its own.
		/// </summary>
		private byte  _assessmentMobility = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AssessmentMobility
		{
			get{ return _assessmentMobility;}
			set{ _assessmentMobility = value;}
		}
		private byte  _assessmentEvaluation = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AssessmentEvaluation
		{
			get{ return _assessmentEvaluation;}
			set{ _assessmentEvaluation = value;}
		}
		private byte  _assessmentResponsibility = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AssessmentResponsibility
		{
			get{ return _assessmentResponsibility;}
			set{ _assessmentResponsibility = value;}
		}
		private byte  _assessmentManualSkill = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AssessmentManualSkill
		{
			get{ return _assessmentManualSkill;}
			set{ _assessmentManualSkill = value;}
		}
		private byte  _assessmentServiceLevel = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AssessmentServiceLevel
		{
			get{ return _assessmentServiceLevel;}
			set{ _assessmentServiceLevel = value;}
		}
		private byte  _assessmentCapability = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AssessmentCapability
		{
			get{ return _assessmentCapability;}
			set{ _assessmentCapability = value;}
		}
		private byte  _assessmentFinalResult = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AssessmentFinalResult
		{
			get{ return _assessmentFinalResult;}
			set{ _assessmentFinalResult = value;}
		}
		private string _remarks = string.Empty;
		[DataMember]
		public string Remarks
		{
			get{ return _remarks;}
			set{ _remarks = value;}
		}
		/// <summary>
		/// Both confirmation flags start false and are independent: setting IsConfirmed changes
		/// neither IsConfirmationReviewed nor ConfirmationDate.
		/// </summary>
		private bool  _isConfirmed = false;
		[DataMember]
		public bool IsConfirmed
		{
			get{ return _isConfirmed;}
			set{ _isConfirmed = value;}
		}
		private bool  _isConfirmationReviewed = false;
		[DataMember]
		public bool IsConfirmationReviewed
		{
			get{ return _isConfirmationReviewed;}
			set{ _isConfirmationReviewed = value;}
		}
		/// <summary>
		/// Starts at the same unset-date constant as the other dates, so a confirmed record can
		/// still hold that constant if the caller never sets the date.
		/// </summary>
		private DateTime  _confirmationDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ConfirmationDate
		{
			get{ return _confirmationDate;}
			set{ _confirmationDate = value;}
		}
		private string _confirmerName = string.Empty;
		[DataMember]
		public string ConfirmerName
		{
			get{ return _confirmerName;}
			set{ _confirmerName = value;}
		}
		/// <summary>
		/// The qr_ property names are kept exactly as written; like status, they are lower case and
		/// sort after every capitalised member when serialized.
		/// </summary>
		private string _qr_ysid = string.Empty;
		[DataMember]
		public string qr_ysid
		{
			get{ return _qr_ysid;}
			set{ _qr_ysid = value;}
		}
		private string _qr_status = string.Empty;
		[DataMember]
		public string qr_status
		{
			get{ return _qr_status;}
			set{ _qr_status = value;}
		}
		private string _confirmationNote = string.Empty;
		[DataMember]
		public string ConfirmationNote
		{
			get{ return _confirmationNote;}
			set{ _confirmationNote = value;}
		}
		private string _confirmationSource = string.Empty;
		[DataMember]
		public string ConfirmationSource
		{
			get{ return _confirmationSource;}
			set{ _confirmationSource = value;}
		}
		private string _qr_dybid = string.Empty;
		[DataMember]
		public string qr_dybid
		{
			get{ return _qr_dybid;}
			set{ _qr_dybid = value;}
		}
		private string _unitId = string.Empty;
		[DataMember]
		public string UnitId
		{
			get{ return _unitId;}
			set{ _unitId = value;}
		}
		/// <summary>
		/// A byte distinct from the string status; a record can carry both and they are never kept
		/// in step here.
		/// </summary>
		private byte  _state = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte State
		{
			get{ return _state;}
			set{ _state = value;}
		}
		/// <summary>
		/// No setter in this class updates last_modified, so it changes only when a caller assigns
		/// it.
		/// </summary>
		private DateTime  _last_modified = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime last_modified
		{
			get{ return _last_modified;}
			set{ _last_modified = value;}
		}

		#endregion
	}
}
