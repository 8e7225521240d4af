/*
 * Holds one assessment record as plain state for DataContractSerializer. Every private field
 * starts at an empty string, false or a DefaultValue constant, and each public DataMember property
 * returns or replaces its field with no checks. No property is derived from another. Related
 * values, such as Age and AgeMonths, the six factors, or the created, updated, sync and
 * last_modified dates, stay consistent only if the code that sets them keeps them so. On
 * deserialization the serializer fills the properties by name and skips constructors and field
 * initializers, so absent members end up at CLR defaults.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
	// Database.AssessmentRecord2
	[DataContractAttribute ()]
	public class AssessmentRecord2
	{

        #region Constructors...................
		/// <summary>
		/// Public and parameterless so callers can create an empty record and fill it property by
		/// property. All starting values come from the field initializers, not from this body.
		/// </summary>
		public AssessmentRecord2 ()
		{

		}
        #endregion

		#region Private Variateles...........
		private string _userId = string.Empty;
		private string _batchId = string.Empty;
		private string _evaluationId = string.Empty;
		private string _criteriaId = string.Empty;
		private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Age is a byte (0 to 255) while AgeMonths is an int, and nothing links them, so setting
		/// one leaves the other at whatever it held.
		/// </summary>
		private byte _age = DefaultValue.DefaultValueForByte;
		private int _ageMonths = DefaultValue.DefaultValueForInt;
		private string _residence = string.Empty;
		/// <summary>
		/// The Case-prefixed age and residence are fields separate from AgeMonths and Residence; a
		/// write to one pair never reaches the other.
		/// </summary>
		private int _caseAgeMonths = DefaultValue.DefaultValueForInt;
		private string _caseResidence = string.Empty;
		private byte _parentScore = DefaultValue.DefaultValueForByte;
		private string _caregiverName = string.Empty;
		/// <summary>
		/// Decimal keeps entered figures exact, so a height of 85.5 is stored and serialized as
		/// 85.5 with no binary rounding.
		/// </summary>
		private decimal _height = DefaultValue.DefaultValueForDecimal;
		private decimal _weight = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The six factor bytes are independent of each other. A value above 255 must be cast in,
		/// and an unchecked cast of 256 gives 0.
		/// </summary>
		private byte _factor1 = DefaultValue.DefaultValueForByte;
		private byte _factor2 = DefaultValue.DefaultValueForByte;
		private byte _factor3 = DefaultValue.DefaultValueForByte;
		private byte _factor4 = DefaultValue.DefaultValueForByte;
		private byte _factor5 = DefaultValue.DefaultValueForByte;
		private byte _factor6 = DefaultValue.DefaultValueForByte;
		private byte _checkFlag = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// IsPendingReturn and IsAssessed are separate flags with no rule between them, so both may
		/// be true at once.
		/// </summary>
		private Boolean _isPendingReturn = false;
		private Boolean _isAssessed = false;
		private string _assessmentResult = string.Empty;
		private string _assessmentNote = string.Empty;
		private string _expertOpinion = string.Empty;
		private string _remarkField = string.Empty;
		private string _batchUnitId = string.Empty;
		private string _batchUnitName = string.Empty;
		private string _batchOfficer = string.Empty;
		private DateTime _reviewDate = DefaultValue.DefaultValueForNullDate;
		private string _reviewer = string.Empty;
		private string _remark = string.Empty;
		private byte _changeType = DefaultValue.DefaultValueForByte;
		private string _categoryCode = string.Empty;
		private string _subcategoryCode = string.Empty;
		private string _unitId = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _createdBy = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		private string _updatedBy = string.Empty;
		private DateTime _syncDate = DefaultValue.DefaultValueForNullDate;
		private string _syncBy = string.Empty;
		private string _machineId = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// VoidFlag is an int, unlike the byte Status and ChangeType, so it accepts any int value,
		/// negatives included.
		/// </summary>
		private int _voidFlag = DefaultValue.DefaultValueForInt;
		#endregion

        #region Public Variateles...........
		/// <summary>
		/// A DataMember without a Name uses the property name. Without IsRequired, a missing
		/// element is accepted and leaves the CLR default, which for strings here is null rather
		/// than string.Empty.
		/// </summary>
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
		public string CriteriaId
		{
			get { return _criteriaId; }
			set { _criteriaId = value; }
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
		public int CaseAgeMonths
		{
			get { return _caseAgeMonths; }
			set { _caseAgeMonths = value; }
		}
		[DataMember]
		public string CaseResidence
		{
			get { return _caseResidence; }
			set { _caseResidence = value; }
		}
		[DataMember]
		public Byte ParentScore
		{
			get { return _parentScore; }
			set { _parentScore = value; }
		}
		[DataMember]
		public string CaregiverName
		{
			get { return _caregiverName; }
			set { _caregiverName = value; }
		}
		/// <summary>
		/// Any decimal is accepted, including zero or negative values; nothing in this class
		/// rejects them.
		/// </summary>
		[DataMember]
		public decimal Height
		{
			get { return _height; }
			set { _height = value; }
		}
		[DataMember]
		public decimal Weight
		{
			get { return _weight; }
			set { _weight = value; }
		}
		[DataMember]
		public Byte Factor1
		{
			get { return _factor1; }
			set { _factor1 = value; }
		}
		[DataMember]
		public Byte Factor2
		{
			get { return _factor2; }
			set { _factor2 = value; }
		}
		[DataMember]
		public Byte Factor3
		{
			get { return _factor3; }
			set { _factor3 = value; }
		}
		[DataMember]
		public Byte Factor4
		{
			get { return _factor4; }
			set { _factor4 = value; }
		}
		[DataMember]
		public Byte Factor5
		{
			get { return _factor5; }
			set { _factor5 = value; }
		}
		[DataMember]
		public Byte Factor6
		{
			get { return _factor6; }
			set { _factor6 = value; }
		}
		[DataMember]
		public Byte CheckFlag
		{
			get { return _checkFlag; }
			set { _checkFlag = value; }
		}
		[DataMember]
		public Boolean IsPendingReturn
		{
			get { return _isPendingReturn; }
			set { _isPendingReturn = value; }
		}
		[DataMember]
		public Boolean IsAssessed
		{
			get { return _isAssessed; }
			set { _isAssessed = value; }
		}
		/// <summary>
		/// The assessment text fields accept null as well as long text; this class sets no length
		/// limit.
		/// </summary>
		[DataMember]
		public string AssessmentResult
		{
			get { return _assessmentResult; }
			set { _assessmentResult = value; }
		}
		[DataMember]
		public string AssessmentNote
		{
			get { return _assessmentNote; }
			set { _assessmentNote = value; }
		}
		[DataMember]
		public string ExpertOpinion
		{
			get { return _expertOpinion; }
			set { _expertOpinion = value; }
		}
		[DataMember]
		public string RemarkField
		{
			get { return _remarkField; }
			set { _remarkField = value; }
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
		[DataMember]
		public DateTime ReviewDate
		{
			get { return _reviewDate; }
			set { _reviewDate = value; }
		}
		[DataMember]
		public string Reviewer
		{
			get { return _reviewer; }
			set { _reviewer = value; }
		}
		[DataMember]
		public string Remark
		{
			get { return _remark; }
			set { _remark = value; }
		}
		[DataMember]
		public Byte ChangeType
		{
			get { return _changeType; }
			set { _changeType = value; }
		}
		[DataMember]
		public string CategoryCode
		{
			get { return _categoryCode; }
			set { _categoryCode = value; }
		}
		[DataMember]
		public string SubcategoryCode
		{
			get { return _subcategoryCode; }
			set { _subcategoryCode = value; }
		}
		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
		[DataMember]
		public Byte Status
		{
			get { return _status; }
			set { _status = value; }
		}
		/// <summary>
		/// CreatedDate and UpdatedDate are set independently and nothing here stamps them, so a new
		/// record keeps DefaultValueForNullDate until a caller assigns a time.
		/// </summary>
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
		public DateTime UpdatedDate
		{
			get { return _updatedDate; }
			set { _updatedDate = value; }
		}
		[DataMember]
		public string UpdatedBy
		{
			get { return _updatedBy; }
			set { _updatedBy = value; }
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
		/// <summary>
		/// The lowercase name matches the backing field. Because the DataMember name follows the
		/// property, this spelling is part of the serialized form, and renaming it changes the data
		/// other parties must send.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		[DataMember]
		public int VoidFlag
		{
			get { return _voidFlag; }
			set { _voidFlag = value; }
		}
		#endregion
	}
// Database.AssessmentRecord2
}
