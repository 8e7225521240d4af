/*
 * Holds one case record as a flat set of settable properties, each backed by a private field, with
 * no methods, validation or links between them. Every property is a data member of a data
 * contract, so DataContractSerializer reads and writes the record by property name. Strings start
 * as string.Empty and flags as false, while dates, the byte, the short and the decimals start from
 * constants in DefaultValue from eroStandComm. These start values apply only to objects made with
 * new, because deserialization bypasses field initializers and the constructor. Many audit members
 * match AppointmentNotice2's, but the two classes share no base type, so a change to one is not
 * carried over to the other.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

 namespace Database { 
/// <summary>
/// No DataMember sets Order, Name or IsRequired, so members are written alphabetically under their
/// property names, and a payload that leaves any member out still deserializes without error.
/// </summary>
[DataContract] 
public class CaseRecord3
 { 
 
		#region 属性定义
		/// <summary>
		/// Does nothing itself; callers using new get the field initializer values, whereas a
		/// deserialized instance skips both this constructor and those initializers.
		/// </summary>
		public CaseRecord3()
		{}
				
		/// <summary>
		/// Setters do not check input: a null string, a zero amount or a negative grade is stored
		/// exactly as given.
		/// </summary>
		private string _userId = string.Empty;
	[DataMember]
	public string UserId
	{
		get { return _userId;}
		set{ _userId=value;}
	}
		
		private string _caseId = string.Empty;
	[DataMember]
	public string CaseId
	{
		get { return _caseId;}
		set{ _caseId=value;}
	}
		
		private string _entityId = string.Empty;
	[DataMember]
	public string EntityId
	{
		get { return _entityId;}
		set{ _entityId=value;}
	}
		
		private string _caseNumber = string.Empty;
	[DataMember]
	public string CaseNumber
	{
		get { return _caseNumber;}
		set{ _caseNumber=value;}
	}
		
		private string _source = string.Empty;
	[DataMember]
	public string Source
	{
		get { return _source;}
		set{ _source=value;}
	}
		
		private string _reportCode = string.Empty;
	[DataMember]
	public string ReportCode
	{
		get { return _reportCode;}
		set{ _reportCode=value;}
	}
		
		private string _businessId = string.Empty;
	[DataMember]
	public string BusinessId
	{
		get { return _businessId;}
		set{ _businessId=value;}
	}
		
		private string _businessName = string.Empty;
	[DataMember]
	public string BusinessName
	{
		get { return _businessName;}
		set{ _businessName=value;}
	}
		
		private string _formName = string.Empty;
	[DataMember]
	public string FormName
	{
		get { return _formName;}
		set{ _formName=value;}
	}
		
		/// <summary>
		/// Number is a string, so leading zeros and non-digit characters are kept as given, and
		/// sorting follows string order, where "10" comes before "9".
		/// </summary>
		private string _number = string.Empty;
	[DataMember]
	public string Number
	{
		get { return _number;}
		set{ _number=value;}
	}
		
		/// <summary>
		/// Dates start at DefaultValue.DefaultValueForNullDate, so a check for an unset date should
		/// compare with that constant; a deserialized record missing the member holds
		/// default(DateTime) instead.
		/// </summary>
		private DateTime _reviewDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime ReviewDate
	{
		get { return _reviewDate;}
		set{ _reviewDate=value;}
	}
		
		/// <summary>
		/// Age is a byte, 0 to 255; an int needs an explicit cast to be assigned, and in an
		/// unchecked context (byte)256 stores 0.
		/// </summary>
		private byte _age = DefaultValue.DefaultValueForByte;
	[DataMember]
	public byte Age
	{
		get { return _age;}
		set{ _age=value;}
	}
		
		/// <summary>
		/// Grade is a short, so it accepts -32768 to 32767, negatives included, and starts from
		/// DefaultValue.DefaultValueForInt16.
		/// </summary>
		private short _grade = DefaultValue.DefaultValueForInt16;
	[DataMember]
	public short Grade
	{
		get { return _grade;}
		set{ _grade=value;}
	}
		
		private string _classification = string.Empty;
	[DataMember]
	public string Classification
	{
		get { return _classification;}
		set{ _classification=value;}
	}
		
		/// <summary>
		/// IsAutoJudged has no tie to JudgingOfficer or the judgment reason fields; setting it
		/// neither fills nor clears them.
		/// </summary>
		private bool _isAutoJudged = false;
	[DataMember]
	public bool IsAutoJudged
	{
		get { return _isAutoJudged;}
		set{ _isAutoJudged=value;}
	}
		
		private string _submissionId = string.Empty;
	[DataMember]
	public string SubmissionId
	{
		get { return _submissionId;}
		set{ _submissionId=value;}
	}
		
		/// <summary>
		/// Each ID and its name are kept as two strings that are not kept in step: changing
		/// JudgmentReasonId leaves JudgmentReasonName as it was, and the same holds for the
		/// rectification and conclusion reason pairs and for Category with CategoryName.
		/// </summary>
		private string _judgmentReasonId = string.Empty;
	[DataMember]
	public string JudgmentReasonId
	{
		get { return _judgmentReasonId;}
		set{ _judgmentReasonId=value;}
	}
		
		private string _judgmentReasonName = string.Empty;
	[DataMember]
	public string JudgmentReasonName
	{
		get { return _judgmentReasonName;}
		set{ _judgmentReasonName=value;}
	}
		
		private string _judgingOfficer = string.Empty;
	[DataMember]
	public string JudgingOfficer
	{
		get { return _judgingOfficer;}
		set{ _judgingOfficer=value;}
	}
		
		/// <summary>
		/// IsRectified is stored apart from the rectification date, reason, officer and result;
		/// changing the flag leaves those fields untouched.
		/// </summary>
		private bool _isRectified = false;
	[DataMember]
	public bool IsRectified
	{
		get { return _isRectified;}
		set{ _isRectified=value;}
	}
		
		private DateTime _rectificationDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime RectificationDate
	{
		get { return _rectificationDate;}
		set{ _rectificationDate=value;}
	}
		
		private string _rectificationReason = string.Empty;
	[DataMember]
	public string RectificationReason
	{
		get { return _rectificationReason;}
		set{ _rectificationReason=value;}
	}
		
		private string _rectificationReasonName = string.Empty;
	[DataMember]
	public string RectificationReasonName
	{
		get { return _rectificationReasonName;}
		set{ _rectificationReasonName=value;}
	}
		
		private string _rectifyingOfficer = string.Empty;
	[DataMember]
	public string RectifyingOfficer
	{
		get { return _rectifyingOfficer;}
		set{ _rectifyingOfficer=value;}
	}
		
		private string _rectificationResult = string.Empty;
	[DataMember]
	public string RectificationResult
	{
		get { return _rectificationResult;}
		set{ _rectificationResult=value;}
	}
		
		/// <summary>
		/// IsConcluded likewise does not set ConclusionDate or the conclusion reason fields, so a
		/// concluded record can still carry the start date.
		/// </summary>
		private bool _isConcluded = false;
	[DataMember]
	public bool IsConcluded
	{
		get { return _isConcluded;}
		set{ _isConcluded=value;}
	}
		
		private DateTime _conclusionDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime ConclusionDate
	{
		get { return _conclusionDate;}
		set{ _conclusionDate=value;}
	}
		
		/// <summary>
		/// jayyid is serialized under that exact name; renaming it changes the element name, and
		/// data written under the old name would no longer bind.
		/// </summary>
		private string _jayyid = string.Empty;
	[DataMember]
	public string jayyid
	{
		get { return _jayyid;}
		set{ _jayyid=value;}
	}
		
		private string _conclusionReason = string.Empty;
	[DataMember]
	public string ConclusionReason
	{
		get { return _conclusionReason;}
		set{ _conclusionReason=value;}
	}
		
		private string _conclusionReasonName = string.Empty;
	[DataMember]
	public string ConclusionReasonName
	{
		get { return _conclusionReasonName;}
		set{ _conclusionReasonName=value;}
	}
		
		private string _concludingOfficer = string.Empty;
	[DataMember]
	public string ConcludingOfficer
	{
		get { return _concludingOfficer;}
		set{ _concludingOfficer=value;}
	}
		
		private string _category = string.Empty;
	[DataMember]
	public string Category
	{
		get { return _category;}
		set{ _category=value;}
	}
		
		/// <summary>
		/// IsFixedCategory is a plain flag; nothing here stops Category or CategoryName from being
		/// changed while it is true.
		/// </summary>
		private bool _isFixedCategory = false;
	[DataMember]
	public bool IsFixedCategory
	{
		get { return _isFixedCategory;}
		set{ _isFixedCategory=value;}
	}
		
		private string _categoryName = string.Empty;
	[DataMember]
	public string CategoryName
	{
		get { return _categoryName;}
		set{ _categoryName=value;}
	}
		
		private string _responsibleOfficer = string.Empty;
	[DataMember]
	public string ResponsibleOfficer
	{
		get { return _responsibleOfficer;}
		set{ _responsibleOfficer=value;}
	}
		
		private string _managementBasis = string.Empty;
	[DataMember]
	public string ManagementBasis
	{
		get { return _managementBasis;}
		set{ _managementBasis=value;}
	}
		
		/// <summary>
		/// Amount and Fine are decimals, so a value such as 0.1 is stored exactly rather than as a
		/// binary fraction; both start from DefaultValue.DefaultValueForDecimal and neither is
		/// computed from the other.
		/// </summary>
		private decimal _amount = DefaultValue.DefaultValueForDecimal;
	[DataMember]
	public decimal Amount
	{
		get { return _amount;}
		set{ _amount=value;}
	}
		
		private decimal _fine = DefaultValue.DefaultValueForDecimal;
	[DataMember]
	public decimal Fine
	{
		get { return _fine;}
		set{ _fine=value;}
	}
		
		private string _sourceMethod = string.Empty;
	[DataMember]
	public string SourceMethod
	{
		get { return _sourceMethod;}
		set{ _sourceMethod=value;}
	}
		
		private string _processFlow = string.Empty;
	[DataMember]
	public string ProcessFlow
	{
		get { return _processFlow;}
		set{ _processFlow=value;}
	}
		
		private string _approvalCheck = string.Empty;
	[DataMember]
	public string ApprovalCheck
	{
		get { return _approvalCheck;}
		set{ _approvalCheck=value;}
	}
		
		private string _reviewCheck = string.Empty;
	[DataMember]
	public string ReviewCheck
	{
		get { return _reviewCheck;}
		set{ _reviewCheck=value;}
	}
		
		private string _complaintCheck = string.Empty;
	[DataMember]
	public string ComplaintCheck
	{
		get { return _complaintCheck;}
		set{ _complaintCheck=value;}
	}
		
		private string _dataSystem = string.Empty;
	[DataMember]
	public string DataSystem
	{
		get { return _dataSystem;}
		set{ _dataSystem=value;}
	}
		
		private string _autoProcessing = string.Empty;
	[DataMember]
	public string AutoProcessing
	{
		get { return _autoProcessing;}
		set{ _autoProcessing=value;}
	}
		
		private string _reportField = string.Empty;
	[DataMember]
	public string ReportField
	{
		get { return _reportField;}
		set{ _reportField=value;}
	}
		
		private string _usage = string.Empty;
	[DataMember]
	public string Usage
	{
		get { return _usage;}
		set{ _usage=value;}
	}
		
		private string _modificationFlag = string.Empty;
	[DataMember]
	public string ModificationFlag
	{
		get { return _modificationFlag;}
		set{ _modificationFlag=value;}
	}
		
		private string _checkList = string.Empty;
	[DataMember]
	public string CheckList
	{
		get { return _checkList;}
		set{ _checkList=value;}
	}
		
		/// <summary>
		/// BaseCount and BaseSum are strings while the balances below are decimals, so arithmetic
		/// on them needs parsing first, and decimal.Parse throws a FormatException for the empty
		/// start value.
		/// </summary>
		private string _baseCount = string.Empty;
	[DataMember]
	public string BaseCount
	{
		get { return _baseCount;}
		set{ _baseCount=value;}
	}
		
		private string _baseSum = string.Empty;
	[DataMember]
	public string BaseSum
	{
		get { return _baseSum;}
		set{ _baseSum=value;}
	}
		
		/// <summary>
		/// Both balances are stored values only; neither is derived from Amount, Fine or the base
		/// fields, so each keeps its start value until assigned.
		/// </summary>
		private decimal _firstStageBalance = DefaultValue.DefaultValueForDecimal;
	[DataMember]
	public decimal FirstStageBalance
	{
		get { return _firstStageBalance;}
		set{ _firstStageBalance=value;}
	}
		
		private decimal _monthlyBalance = DefaultValue.DefaultValueForDecimal;
	[DataMember]
	public decimal MonthlyBalance
	{
		get { return _monthlyBalance;}
		set{ _monthlyBalance=value;}
	}
		
		private string _extraMethod = string.Empty;
	[DataMember]
	public string ExtraMethod
	{
		get { return _extraMethod;}
		set{ _extraMethod=value;}
	}
		
		private string _processingStage = string.Empty;
	[DataMember]
	public string ProcessingStage
	{
		get { return _processingStage;}
		set{ _processingStage=value;}
	}
		
		private string _entityNote = string.Empty;
	[DataMember]
	public string EntityNote
	{
		get { return _entityNote;}
		set{ _entityNote=value;}
	}
		
		/// <summary>
		/// Status is a byte, 0 to 255. Unlike AppointmentNotice2, this class has no Revision,
		/// DeletionReason or IsInUse members, so code that copies between the two cannot carry
		/// those over.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
	[DataMember]
	public byte Status
	{
		get { return _status;}
		set{ _status=value;}
	}
		
		private string _unitId = string.Empty;
	[DataMember]
	public string UnitId
	{
		get { return _unitId;}
		set{ _unitId=value;}
	}
		
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime CreatedDate
	{
		get { return _createdDate;}
		set{ _createdDate=value;}
	}
		
		private string _createdByUserId = string.Empty;
	[DataMember]
	public string CreatedByUserId
	{
		get { return _createdByUserId;}
		set{ _createdByUserId=value;}
	}
		
		private string _createdByName = string.Empty;
	[DataMember]
	public string CreatedByName
	{
		get { return _createdByName;}
		set{ _createdByName=value;}
	}
		
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime UpdatedDate
	{
		get { return _updatedDate;}
		set{ _updatedDate=value;}
	}
		
		private string _updatedByName = string.Empty;
	[DataMember]
	public string UpdatedByName
	{
		get { return _updatedByName;}
		set{ _updatedByName=value;}
	}
		
		/// <summary>
		/// The deletion fields are plain data: filling them does not remove or hide the instance,
		/// and no flag here is derived from them.
		/// </summary>
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime DeletedDate
	{
		get { return _deletedDate;}
		set{ _deletedDate=value;}
	}
		
		private string _deletedByUserId = string.Empty;
	[DataMember]
	public string DeletedByUserId
	{
		get { return _deletedByUserId;}
		set{ _deletedByUserId=value;}
	}
		
		private string _deletedByName = string.Empty;
	[DataMember]
	public string DeletedByName
	{
		get { return _deletedByName;}
		set{ _deletedByName=value;}
	}
		
		/// <summary>
		/// CreatedMachineId and MachineId are separate strings; nothing copies one into the other,
		/// so they can differ.
		/// </summary>
		private string _createdMachineId = string.Empty;
	[DataMember]
	public string CreatedMachineId
	{
		get { return _createdMachineId;}
		set{ _createdMachineId=value;}
	}
		
		private string _machineId = string.Empty;
	[DataMember]
	public string MachineId
	{
		get { return _machineId;}
		set{ _machineId=value;}
	}
		
		/// <summary>
		/// last_modified is serialized under that exact lowercase name, and no setter stamps the
		/// time, so it changes only when assigned.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime last_modified
	{
		get { return _last_modified;}
		set{ _last_modified=value;}
	}
		
		/// <summary>
		/// IsUploaded starts false for each new instance and is written even when false, since no
		/// DataMember sets EmitDefaultValue to false.
		/// </summary>
		private bool _isUploaded = false;
	[DataMember]
	public bool IsUploaded
	{
		get { return _isUploaded;}
		set{ _isUploaded=value;}
	}
		
		#endregion
}
}
