/*
 * Holds one record's values as a plain data holder. Each private field starts at an empty string
 * or a DefaultValue constant and is read and written through one matching property marked
 * [DataMember], so a DataContractSerializer sends and receives the record through those
 * properties. No member reads or changes any other, so properties can be set in any order, and
 * nothing checks that related values agree. Apart from shared identity, status and timestamp
 * members, the fields fall into groups by name prefix: Supplement, Receiving, Review and Writer.
 * The other two record types in this namespace carry the same shared members.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// [DataContract] makes serialization opt-in. The private fields carry no [DataMember], so only
	/// the public properties appear in the serialized form, each under its own property name.
	/// Renaming a property therefore changes the data exchanged with other sides.
	/// </summary>
	[DataContract]
	public class ProcessLogRecord 
	{

		/// <summary>
		/// Field initializers like this one run only when code calls new. A DataContractSerializer
		/// builds the object without running them, so a member missing from incoming data is left
		/// as null, zero or default(DateTime) rather than string.Empty or a DefaultValue constant.
		/// </summary>
		private string _logId = string.Empty;

		private string _operatorId = string.Empty;

		private string _operatorName = string.Empty;

		/// <summary>
		/// Dates start at DefaultValue.DefaultValueForNullDate instead of default(DateTime). Code
		/// that tests whether a date was ever set on a constructed record should compare against
		/// that same constant. The same holds for every DateTime field here.
		/// </summary>
		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;

		private string _status = string.Empty;

		private string _logNote = string.Empty;

		private string _userId = string.Empty;

		private string _registerId = string.Empty;

		private string _groupId = string.Empty;

		private DateTime _expectedDate = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// Byte fields hold only 0 to 255. An int assigned through an unchecked cast wraps, so
		/// (byte)300 stores 44.
		/// </summary>
		private byte _supplementStage = DefaultValue.DefaultValueForByte;

		private string _supplementInquiry = string.Empty;

		private string _supplementVariance = string.Empty;

		private string _bs_gja_byff = string.Empty;

		private byte _bs_gja_byff_byy = DefaultValue.DefaultValueForByte;

		private byte _bs_gja_byff_jyq = DefaultValue.DefaultValueForByte;

		private string _bs_gja_byff_qt = string.Empty;

		private string _receivingSource = string.Empty;

		private string _receivingSourceYear = string.Empty;

		private string _receivingSourceEntry = string.Empty;

		private string _receivingAccount = string.Empty;

		private string _receivingAccountNote = string.Empty;

		private string _receivingBank = string.Empty;

		private string _receivingBankNote = string.Empty;

		private string _receivingSettlement = string.Empty;

		private byte _receivingSettlementCount = DefaultValue.DefaultValueForByte;

		private string _receivingSettlementResult = string.Empty;

		private string _receivingSettlementNote = string.Empty;

		private string _receivingStep = string.Empty;

		private byte _receivingStepCount = DefaultValue.DefaultValueForByte;

		private string _receivingStepResult = string.Empty;

		private string _receivingStepNote = string.Empty;

		private string _receivingCertificate = string.Empty;

		private string _receivingCertificateNote = string.Empty;

		private string _receivingOther = string.Empty;

		private string _receivingRecordSheet = string.Empty;

		private string _receivingRecordSheetNote = string.Empty;

		private string _receivingRecordSheetRelation = string.Empty;

		private string _reviewSource = string.Empty;

		/// <summary>
		/// This is the only int field, so unlike the byte counters it can hold negative values and
		/// values above 255.
		/// </summary>
		private int _reviewSequence = DefaultValue.DefaultValueForInt;

		private string _reviewOutcome = string.Empty;

		private string _reviewHpvResult = string.Empty;

		private string _reviewHpvNote = string.Empty;

		private string _jws_gja_cinyx = string.Empty;

		private string _jws_gja_cinyx_bz = string.Empty;

		private string _reviewCheck = string.Empty;

		private string _reviewCheckNote = string.Empty;

		private string _reviewRegisteredPerson = string.Empty;

		private string _reviewRegisteredPersonNote = string.Empty;

		private string _reviewOtherData = string.Empty;

		private string _reviewOtherDataNote = string.Empty;

		private string _reviewRecordSheet = string.Empty;

		private string _reviewRecordSheetNote = string.Empty;

		private string _reviewRecordSheetRelation = string.Empty;

		private DateTime _writerDate = DefaultValue.DefaultValueForNullDate;

		private string _writerName = string.Empty;

		private string _xwrid = string.Empty;

		private string _writerOrgId = string.Empty;

		private string _writerOrgName = string.Empty;

		/// <summary>
		/// Initialised from DefaultValue.DefaultValueForByte like the other byte fields, so an
		/// untouched record reports that constant rather than being guaranteed 0.
		/// </summary>
		private byte _statusCode = DefaultValue.DefaultValueForByte;

		private string _orgId = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// Does nothing beyond the field initializers, which have already run when this body
		/// starts. Callers create an empty record and fill it through the setters.
		/// </summary>
		public ProcessLogRecord()
		{
		}

		/// <summary>
		/// Each property is a bare pass-through to its field. The setter keeps any value, null
		/// included, with no trimming, length check or change notice, so a null assigned here
		/// replaces the string.Empty default and is returned as null.
		/// </summary>
		[DataMember]
		public string LogId
		{
			get 
			{
				return _logId; 
			}
			set 
			{ 
				_logId = value;
			}
		}

		[DataMember]
		public string OperatorId
		{
			get 
			{
				return _operatorId; 
			}
			set 
			{ 
				_operatorId = value;
			}
		}

		[DataMember]
		public string OperatorName
		{
			get 
			{
				return _operatorName; 
			}
			set 
			{ 
				_operatorName = value;
			}
		}

		[DataMember]
		public DateTime LogDate
		{
			get 
			{
				// DateTime is a value type, so the getter hands back a copy, and changing the
				// returned value does not alter the record.
				return _logDate; 
			}
			set 
			{ 
				_logDate = value;
			}
		}

		/// <summary>
		/// Lower-case status is a string member separate from the byte StatusCode further down;
		/// setting one never changes the other.
		/// </summary>
		[DataMember]
		public string status
		{
			get 
			{
				return _status; 
			}
			set 
			{ 
				_status = value;
			}
		}

		[DataMember]
		public string LogNote
		{
			get 
			{
				return _logNote; 
			}
			set 
			{ 
				_logNote = value;
			}
		}

		[DataMember]
		public string UserId
		{
			get 
			{
				return _userId; 
			}
			set 
			{ 
				_userId = value;
			}
		}

		[DataMember]
		public string RegisterId
		{
			get 
			{
				return _registerId; 
			}
			set 
			{ 
				_registerId = value;
			}
		}

		[DataMember]
		public string GroupId
		{
			get 
			{
				return _groupId; 
			}
			set 
			{ 
				_groupId = value;
			}
		}

		[DataMember]
		public DateTime ExpectedDate
		{
			get 
			{
				return _expectedDate; 
			}
			set 
			{ 
				_expectedDate = value;
			}
		}

		[DataMember]
		public byte SupplementStage
		{
			get 
			{
				return _supplementStage; 
			}
			set 
			{ 
				_supplementStage = value;
			}
		}

		[DataMember]
		public string SupplementInquiry
		{
			get 
			{
				return _supplementInquiry; 
			}
			set 
			{ 
				_supplementInquiry = value;
			}
		}

		[DataMember]
		public string SupplementVariance
		{
			get 
			{
				return _supplementVariance; 
			}
			set 
			{ 
				_supplementVariance = value;
			}
		}

		/// <summary>
		/// Lower-case, underscored property names like this one are used as they stand for the
		/// serialized member name. Data written under this name would no longer bind if the
		/// property were renamed.
		/// </summary>
		[DataMember]
		public string bs_gja_byff
		{
			get 
			{
				return _bs_gja_byff; 
			}
			set 
			{ 
				_bs_gja_byff = value;
			}
		}

		[DataMember]
		public byte bs_gja_byff_byy
		{
			get 
			{
				return _bs_gja_byff_byy; 
			}
			set 
			{ 
				_bs_gja_byff_byy = value;
			}
		}

		[DataMember]
		public byte bs_gja_byff_jyq
		{
			get 
			{
				return _bs_gja_byff_jyq; 
			}
			set 
			{ 
				_bs_gja_byff_jyq = value;
			}
		}

		[DataMember]
		public string bs_gja_byff_qt
		{
			get 
			{
				return _bs_gja_byff_qt; 
			}
			set 
			{ 
				_bs_gja_byff_qt = value;
			}
		}

		[DataMember]
		public string ReceivingSource
		{
			get 
			{
				return _receivingSource; 
			}
			set 
			{ 
				_receivingSource = value;
			}
		}

		[DataMember]
		public string ReceivingSourceYear
		{
			get 
			{
				return _receivingSourceYear; 
			}
			set 
			{ 
				_receivingSourceYear = value;
			}
		}

		[DataMember]
		public string ReceivingSourceEntry
		{
			get 
			{
				return _receivingSourceEntry; 
			}
			set 
			{ 
				_receivingSourceEntry = value;
			}
		}

		[DataMember]
		public string ReceivingAccount
		{
			get 
			{
				return _receivingAccount; 
			}
			set 
			{ 
				_receivingAccount = value;
			}
		}

		[DataMember]
		public string ReceivingAccountNote
		{
			get 
			{
				return _receivingAccountNote; 
			}
			set 
			{ 
				_receivingAccountNote = value;
			}
		}

		[DataMember]
		public string ReceivingBank
		{
			get 
			{
				return _receivingBank; 
			}
			set 
			{ 
				_receivingBank = value;
			}
		}

		[DataMember]
		public string ReceivingBankNote
		{
			get 
			{
				return _receivingBankNote; 
			}
			set 
			{ 
				_receivingBankNote = value;
			}
		}

		[DataMember]
		public string ReceivingSettlement
		{
			get 
			{
				return _receivingSettlement; 
			}
			set 
			{ 
				_receivingSettlement = value;
			}
		}

		/// <summary>
		/// A byte count: assigning an int needs an explicit cast. A count of 256 cast unchecked is
		/// stored as 0, while a checked context throws OverflowException instead.
		/// </summary>
		[DataMember]
		public byte ReceivingSettlementCount
		{
			get 
			{
				return _receivingSettlementCount; 
			}
			set 
			{ 
				_receivingSettlementCount = value;
			}
		}

		[DataMember]
		public string ReceivingSettlementResult
		{
			get 
			{
				return _receivingSettlementResult; 
			}
			set 
			{ 
				_receivingSettlementResult = value;
			}
		}

		[DataMember]
		public string ReceivingSettlementNote
		{
			get 
			{
				return _receivingSettlementNote; 
			}
			set 
			{ 
				_receivingSettlementNote = value;
			}
		}

		[DataMember]
		public string ReceivingStep
		{
			get 
			{
				return _receivingStep; 
			}
			set 
			{ 
				_receivingStep = value;
			}
		}

		/// <summary>
		/// Same byte range as ReceivingSettlementCount. The two counters are independent, and
		/// neither is checked against its matching Result or Note string.
		/// </summary>
		[DataMember]
		public byte ReceivingStepCount
		{
			get 
			{
				return _receivingStepCount; 
			}
			set 
			{ 
				_receivingStepCount = value;
			}
		}

		[DataMember]
		public string ReceivingStepResult
		{
			get 
			{
				return _receivingStepResult; 
			}
			set 
			{ 
				_receivingStepResult = value;
			}
		}

		[DataMember]
		public string ReceivingStepNote
		{
			get 
			{
				return _receivingStepNote; 
			}
			set 
			{ 
				_receivingStepNote = value;
			}
		}

		[DataMember]
		public string ReceivingCertificate
		{
			get 
			{
				return _receivingCertificate; 
			}
			set 
			{ 
				_receivingCertificate = value;
			}
		}

		[DataMember]
		public string ReceivingCertificateNote
		{
			get 
			{
				return _receivingCertificateNote; 
			}
			set 
			{ 
				_receivingCertificateNote = value;
			}
		}

		[DataMember]
		public string ReceivingOther
		{
			get 
			{
				return _receivingOther; 
			}
			set 
			{ 
				_receivingOther = value;
			}
		}

		[DataMember]
		public string ReceivingRecordSheet
		{
			get 
			{
				return _receivingRecordSheet; 
			}
			set 
			{ 
				_receivingRecordSheet = value;
			}
		}

		[DataMember]
		public string ReceivingRecordSheetNote
		{
			get 
			{
				return _receivingRecordSheetNote; 
			}
			set 
			{ 
				_receivingRecordSheetNote = value;
			}
		}

		[DataMember]
		public string ReceivingRecordSheetRelation
		{
			get 
			{
				return _receivingRecordSheetRelation; 
			}
			set 
			{ 
				_receivingRecordSheetRelation = value;
			}
		}

		[DataMember]
		public string ReviewSource
		{
			get 
			{
				return _reviewSource; 
			}
			set 
			{ 
				_reviewSource = value;
			}
		}

		/// <summary>
		/// Unlike the byte properties, this takes any int, including negatives; nothing here
		/// enforces an order or uniqueness for it.
		/// </summary>
		[DataMember]
		public int ReviewSequence
		{
			get 
			{
				return _reviewSequence; 
			}
			set 
			{ 
				_reviewSequence = value;
			}
		}

		[DataMember]
		public string ReviewOutcome
		{
			get 
			{
				return _reviewOutcome; 
			}
			set 
			{ 
				_reviewOutcome = value;
			}
		}

		[DataMember]
		public string ReviewHpvResult
		{
			get 
			{
				return _reviewHpvResult; 
			}
			set 
			{ 
				_reviewHpvResult = value;
			}
		}

		[DataMember]
		public string ReviewHpvNote
		{
			get 
			{
				return _reviewHpvNote; 
			}
			set 
			{ 
				_reviewHpvNote = value;
			}
		}

		[DataMember]
		public string jws_gja_cinyx
		{
			get 
			{
				return _jws_gja_cinyx; 
			}
			set 
			{ 
				_jws_gja_cinyx = value;
			}
		}

		[DataMember]
		public string jws_gja_cinyx_bz
		{
			get 
			{
				return _jws_gja_cinyx_bz; 
			}
			set 
			{ 
				_jws_gja_cinyx_bz = value;
			}
		}

		[DataMember]
		public string ReviewCheck
		{
			get 
			{
				return _reviewCheck; 
			}
			set 
			{ 
				_reviewCheck = value;
			}
		}

		[DataMember]
		public string ReviewCheckNote
		{
			get 
			{
				return _reviewCheckNote; 
			}
			set 
			{ 
				_reviewCheckNote = value;
			}
		}

		[DataMember]
		public string ReviewRegisteredPerson
		{
			get 
			{
				return _reviewRegisteredPerson; 
			}
			set 
			{ 
				_reviewRegisteredPerson = value;
			}
		}

		[DataMember]
		public string ReviewRegisteredPersonNote
		{
			get 
			{
				return _reviewRegisteredPersonNote; 
			}
			set 
			{ 
				_reviewRegisteredPersonNote = value;
			}
		}

		[DataMember]
		public string ReviewOtherData
		{
			get 
			{
				return _reviewOtherData; 
			}
			set 
			{ 
				_reviewOtherData = value;
			}
		}

		[DataMember]
		public string ReviewOtherDataNote
		{
			get 
			{
				return _reviewOtherDataNote; 
			}
			set 
			{ 
				_reviewOtherDataNote = value;
			}
		}

		[DataMember]
		public string ReviewRecordSheet
		{
			get 
			{
				return _reviewRecordSheet; 
			}
			set 
			{ 
				_reviewRecordSheet = value;
			}
		}

		[DataMember]
		public string ReviewRecordSheetNote
		{
			get 
			{
				return _reviewRecordSheetNote; 
			}
			set 
			{ 
				_reviewRecordSheetNote = value;
			}
		}

		[DataMember]
		public string ReviewRecordSheetRelation
		{
			get 
			{
				return _reviewRecordSheetRelation; 
			}
			set 
			{ 
				_reviewRecordSheetRelation = value;
			}
		}

		/// <summary>
		/// Like the other dates, this is a plain DateTime whose Kind is kept as assigned; the class
		/// does no time-zone conversion.
		/// </summary>
		[DataMember]
		public DateTime WriterDate
		{
			get 
			{
				return _writerDate; 
			}
			set 
			{ 
				_writerDate = value;
			}
		}

		[DataMember]
		public string WriterName
		{
			get 
			{
				return _writerName; 
			}
			set 
			{ 
				_writerName = value;
			}
		}

		[DataMember]
		public string xwrid
		{
			get 
			{
				return _xwrid; 
			}
			set 
			{ 
				_xwrid = value;
			}
		}

		[DataMember]
		public string WriterOrgId
		{
			get 
			{
				return _writerOrgId; 
			}
			set 
			{ 
				_writerOrgId = value;
			}
		}

		[DataMember]
		public string WriterOrgName
		{
			get 
			{
				return _writerOrgName; 
			}
			set 
			{ 
				_writerOrgName = value;
			}
		}

		[DataMember]
		public byte StatusCode
		{
			get 
			{
				return _statusCode; 
			}
			set 
			{ 
				_statusCode = value;
			}
		}

		/// <summary>
		/// OrgId is separate from WriterOrgId, and neither is copied from the other.
		/// </summary>
		[DataMember]
		public string OrgId
		{
			get 
			{
				return _orgId; 
			}
			set 
			{ 
				_orgId = value;
			}
		}

		/// <summary>
		/// last_modified is stored like any other member. No setter here updates it, so it changes
		/// only when a caller assigns it.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get 
			{
				return _last_modified; 
			}
			set 
			{ 
				_last_modified = value;
			}
		}
	}
}
