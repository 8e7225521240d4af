/*
 * Holds one operation record as a flat data contract: private backing fields, each given a
 * starting value, and a public read-write property for each field that returns or replaces it with
 * no checks or side effects. Only the properties carry DataMember, so a serializer that honours
 * the data contract reads and writes through them, not through the private fields. The class has
 * no behaviour, shared state or required call order, and its members can be set in any sequence.
 */
namespace Database
{
    using System;
    using eroStandComm;
    using System.Runtime.Serialization;
    /// <summary>
    /// With no Name or Namespace given, the contract name is the class name and its namespace is
    /// derived from the CLR namespace Database, so renaming or moving the class changes what peers
    /// must send. No member sets Order, so DataContractSerializer writes members in alphabetical
    /// order of their names, not in declaration order.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class OperationRecord
	{
        /// <summary>
        /// Strings start as string.Empty, so a newly constructed record hands out no null from a
        /// getter until a caller assigns null. DataContractSerializer creates instances without
        /// running constructors or field initializers, so after deserialization a member missing
        /// from the payload holds default(T) (null, 0, false, DateTime.MinValue) rather than these
        /// starting values.
        /// </summary>
        private string _recordId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		/// <summary>
		/// Dates and the numeric fields below take their starting values from
		/// eroStandComm.DefaultValue rather than literals, so changing those shared values changes
		/// what an unset member of a new record reports.
		/// </summary>
		private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _recordRemark = string.Empty;
		private string _userId = string.Empty;
		private string _scopeId = string.Empty;
		private string _itemName = string.Empty;
		private string _printTemplate = string.Empty;
		private string _dybid = string.Empty;
		private string _entryId = string.Empty;
		/// <summary>
		/// Balance is a short, so it holds only -32768 to 32767; the property does no range check,
		/// so a wider value must be cast or checked by the caller before assignment.
		/// </summary>
		private short _balance = eroStandComm.DefaultValue.DefaultValueForInt16;
		/// <summary>
		/// Age, Batch and State are bytes limited to 0 to 255; for example, a caller casting 300 to
		/// byte in unchecked code stores 44 (300 - 256).
		/// </summary>
		private byte _age = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _ageText = string.Empty;
		private byte _batch = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _batchName = string.Empty;
		private string _sample = string.Empty;
		private string _sampleAbnormal = string.Empty;
		private string _processItem = string.Empty;
		private string _processItemNote = string.Empty;
		private string _appearance = string.Empty;
		private string _appearanceNote = string.Empty;
		private string _category = string.Empty;
		private string _categoryNote = string.Empty;
		private string _quantityDescription = string.Empty;
		private string _quantityMethod = string.Empty;
		/// <summary>
		/// Gross and net quantities are decimals, so base-10 amounts such as 0.1 are stored
		/// exactly, unlike with double.
		/// </summary>
		private decimal _quantityGross = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _quantityNet = eroStandComm.DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// Flags start false on construction and, for members absent from a payload, after
		/// deserialization too, so an unset flag cannot be told apart from an explicit false.
		/// </summary>
		private bool _resultNormal = false;
		private bool _resultSettled = false;
		private bool _resultCombined = false;
		private string _process = string.Empty;
		private string _processDetail = string.Empty;
		private string _organization = string.Empty;
		private string _organizationUnit = string.Empty;
		private string _organizationStructure = string.Empty;
		private string _organizationDepartment = string.Empty;
		private string _finalResult = string.Empty;
		private string _finalResultDetail = string.Empty;
		private string _infoCollectionMethod = string.Empty;
		private string _inspectionResult = string.Empty;
		private string _inspectionOpinion = string.Empty;
		private bool _inRange = false;
		private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private string _collectionDeviceId = string.Empty;
		private string _deviceId = string.Empty;
		/// <summary>
		/// Like every other field, this is only changed through its setter; nothing in this class
		/// updates it when other properties change, so callers must set it themselves.
		/// </summary>
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _workPlan = string.Empty;
		private string _workPlanNote = string.Empty;
		private string _opinion = string.Empty;
		private string _opinionNote = string.Empty;
		private string _samplingMethod = string.Empty;
		private string _samplingMethodNote = string.Empty;
		private string _acquisitionPurpose = string.Empty;
		private string _acquisitionPurposeNote = string.Empty;
		private string _behavior = string.Empty;
		private string _behaviorNote = string.Empty;
		private string _businessShortName = string.Empty;
		private string _businessShortNameNote = string.Empty;
		private string _equipmentLocation = string.Empty;
		private string _equipmentLocationNote = string.Empty;
		private string _finalResultDetailOther = string.Empty;
	    /// <summary>
	    /// Each property only reads or writes its backing field, with no trimming, null check or
	    /// change notification, so a null assigned here replaces the empty-string starting value
	    /// and is serialized as null.
	    /// </summary>
	    [DataMember]
		    public string RecordId { get { return _recordId; } set { _recordId = value; } }
	    [DataMember]
		    public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
	    [DataMember]
		    public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
	    [DataMember]
		    public DateTime RecordDate { get { return _recordDate; } set { _recordDate = value; } }
	    /// <summary>
	    /// The data member name comes from the property name as spelled, so lower-case status is
	    /// the name on the wire; renaming the property to Status changes the contract unless
	    /// DataMember is given Name = "status".
	    /// </summary>
	    [DataMember]
		    public string status { get { return _status; } set { _status = value; } }
	    [DataMember]
		    public string RecordRemark { get { return _recordRemark; } set { _recordRemark = value; } }
	    [DataMember]
		    public string UserId { get { return _userId; } set { _userId = value; } }
	    [DataMember]
		    public string ScopeId { get { return _scopeId; } set { _scopeId = value; } }
	    [DataMember]
		    public string ItemName { get { return _itemName; } set { _itemName = value; } }
	    [DataMember]
		    public string PrintTemplate { get { return _printTemplate; } set { _printTemplate = value; } }
	    /// <summary>
	    /// The same naming rule applies here: dybid is used verbatim as the member name, so it must
	    /// keep this spelling for existing payloads to bind to it.
	    /// </summary>
	    [DataMember]
		    public string dybid { get { return _dybid; } set { _dybid = value; } }
	    [DataMember]
		    public string EntryId { get { return _entryId; } set { _entryId = value; } }
	    /// <summary>
	    /// The property type is the contract type, so widening Balance to int changes the
	    /// serialized schema that peers expect.
	    /// </summary>
	    [DataMember]
		    public short Balance { get { return _balance; } set { _balance = value; } }
	    [DataMember]
		    public byte Age { get { return _age; } set { _age = value; } }
	    [DataMember]
		    public string AgeText { get { return _ageText; } set { _ageText = value; } }
	    [DataMember]
		    public byte Batch { get { return _batch; } set { _batch = value; } }
	    [DataMember]
		    public string BatchName { get { return _batchName; } set { _batchName = value; } }
	    [DataMember]
		    public string Sample { get { return _sample; } set { _sample = value; } }
	    [DataMember]
		    public string SampleAbnormal { get { return _sampleAbnormal; } set { _sampleAbnormal = value; } }
	    [DataMember]
		    public string ProcessItem { get { return _processItem; } set { _processItem = value; } }
	    [DataMember]
		    public string ProcessItemNote { get { return _processItemNote; } set { _processItemNote = value; } }
	    [DataMember]
		    public string Appearance { get { return _appearance; } set { _appearance = value; } }
	    [DataMember]
		    public string AppearanceNote { get { return _appearanceNote; } set { _appearanceNote = value; } }
	    [DataMember]
		    public string Category { get { return _category; } set { _category = value; } }
	    [DataMember]
		    public string CategoryNote { get { return _categoryNote; } set { _categoryNote = value; } }
	    [DataMember]
		    public string QuantityDescription { get { return _quantityDescription; } set { _quantityDescription = value; } }
	    [DataMember]
		    public string QuantityMethod { get { return _quantityMethod; } set { _quantityMethod = value; } }
	    [DataMember]
		    public decimal QuantityGross { get { return _quantityGross; } set { _quantityGross = value; } }
	    [DataMember]
		    public decimal QuantityNet { get { return _quantityNet; } set { _quantityNet = value; } }
	    [DataMember]
		    public bool ResultNormal { get { return _resultNormal; } set { _resultNormal = value; } }
	    [DataMember]
		    public bool ResultSettled { get { return _resultSettled; } set { _resultSettled = value; } }
	    [DataMember]
		    public bool ResultCombined { get { return _resultCombined; } set { _resultCombined = value; } }
	    [DataMember]
		    public string Process { get { return _process; } set { _process = value; } }
	    [DataMember]
		    public string ProcessDetail { get { return _processDetail; } set { _processDetail = value; } }
	    [DataMember]
		    public string Organization { get { return _organization; } set { _organization = value; } }
	    [DataMember]
		    public string OrganizationUnit { get { return _organizationUnit; } set { _organizationUnit = value; } }
	    [DataMember]
		    public string OrganizationStructure { get { return _organizationStructure; } set { _organizationStructure = value; } }
	    [DataMember]
		    public string OrganizationDepartment { get { return _organizationDepartment; } set { _organizationDepartment = value; } }
	    [DataMember]
		    public string FinalResult { get { return _finalResult; } set { _finalResult = value; } }
	    [DataMember]
		    public string FinalResultDetail { get { return _finalResultDetail; } set { _finalResultDetail = value; } }
	    [DataMember]
		    public string InfoCollectionMethod { get { return _infoCollectionMethod; } set { _infoCollectionMethod = value; } }
	    [DataMember]
		    public string InspectionResult { get { return _inspectionResult; } set { _inspectionResult = value; } }
	    [DataMember]
		    public string InspectionOpinion { get { return _inspectionOpinion; } set { _inspectionOpinion = value; } }
	    /// <summary>
	    /// InRange is independent of the other flags; the class never derives it from ResultNormal
	    /// or any other member, so each must be set separately.
	    /// </summary>
	    [DataMember]
		    public bool InRange { get { return _inRange; } set { _inRange = value; } }
	    [DataMember]
		    public byte State { get { return _state; } set { _state = value; } }
	    [DataMember]
		    public string UnitId { get { return _unitId; } set { _unitId = value; } }
	    [DataMember]
		    public string CollectionDeviceId { get { return _collectionDeviceId; } set { _collectionDeviceId = value; } }
	    [DataMember]
		    public string DeviceId { get { return _deviceId; } set { _deviceId = value; } }
	    /// <summary>
	    /// last_modified, with its underscore, is likewise the literal contract name; a DateTime
	    /// member missing from the input deserializes to DateTime.MinValue, not the DefaultValue
	    /// starting value.
	    /// </summary>
	    [DataMember]
		    public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	    [DataMember]
		    public string WorkPlan { get { return _workPlan; } set { _workPlan = value; } }
	    [DataMember]
		    public string WorkPlanNote { get { return _workPlanNote; } set { _workPlanNote = value; } }
	    [DataMember]
		    public string Opinion { get { return _opinion; } set { _opinion = value; } }
	    [DataMember]
		    public string OpinionNote { get { return _opinionNote; } set { _opinionNote = value; } }
	    [DataMember]
		    public string SamplingMethod { get { return _samplingMethod; } set { _samplingMethod = value; } }
	    [DataMember]
		    public string SamplingMethodNote { get { return _samplingMethodNote; } set { _samplingMethodNote = value; } }
	    [DataMember]
		    public string AcquisitionPurpose { get { return _acquisitionPurpose; } set { _acquisitionPurpose = value; } }
	    [DataMember]
		    public string AcquisitionPurposeNote { get { return _acquisitionPurposeNote; } set { _acquisitionPurposeNote = value; } }
	    [DataMember]
		    public string Behavior { get { return _behavior; } set { _behavior = value; } }
	    [DataMember]
		    public string BehaviorNote { get { return _behaviorNote; } set { _behaviorNote = value; } }
	    [DataMember]
		    public string BusinessShortName { get { return _businessShortName; } set { _businessShortName = value; } }
	    [DataMember]
		    public string BusinessShortNameNote { get { return _businessShortNameNote; } set { _businessShortNameNote = value; } }
	    [DataMember]
		    public string EquipmentLocation { get { return _equipmentLocation; } set { _equipmentLocation = value; } }
	    [DataMember]
		    public string EquipmentLocationNote { get { return _equipmentLocationNote; } set { _equipmentLocationNote = value; } }
	    /// <summary>
	    /// A property added after this one also needs DataMember, or any serializer that honours
	    /// the data contract will skip it.
	    /// </summary>
	    [DataMember]
		    public string FinalResultDetailOther { get { return _finalResultDetailOther; } set { _finalResultDetailOther = value; } }
	}
}
