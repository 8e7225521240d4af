/*
 * Carries one person's selection record for a batch. It holds identifiers, a measured age, height
 * and weight, a grade and an age-adjusted grade, nine numbered result and note pairs, a final
 * opinion, batch and applicant details, audit fields and several bool flags. Each property is a
 * get/set pair over a private field with no checks, and each is a DataMember, so all of them
 * serialize under their names as written. Strings start as string.Empty, bools as false and other
 * value types from eroStandComm.DefaultValue. The properties are not linked, so callers may set
 * them in any order.
 */
using System;

namespace Database
{
    /// <summary>
    /// DataContractSerializer writes members that have no explicit Order in alphabetical order, not
    /// declaration order. For example, ActualAge is written before Age, although Age is declared
    /// first.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class PersonnelSelectionRecord
    {
        /// <summary>
        /// Does no work. Deserialization through DataContractSerializer bypasses it and the field
        /// initializers, so a string missing from the input is null, not string.Empty.
        /// </summary>
        public PersonnelSelectionRecord()
        {
        }

        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        private string _batchId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string BatchId
        {
            get { return _batchId; }
            set { _batchId = value; }
        }

        private string _entityId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string EntityId
        {
            get { return _entityId; }
            set { _entityId = value; }
        }

        private string _statisticsId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string StatisticsId
        {
            get { return _statisticsId; }
            set { _statisticsId = value; }
        }

        /// <summary>
        /// Date starts at DefaultValueForNullDate like every DateTime here. Since a DateTime cannot
        /// be null, "not set" means equal to that constant.
        /// </summary>
        private DateTime _date =eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }

        /// <summary>
        /// Age is a byte here but a decimal on PersonnelProfile. An explicit cast from the profile
        /// value truncates the fraction, so 34.5m becomes 34, and throws OverflowException above
        /// 255.
        /// </summary>
        private byte _age = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Age
        {
            get { return _age; }
            set { _age = value; }
        }

        private int _reservedValue = eroStandComm.DefaultValue.DefaultValueForInt;
        [System.Runtime.Serialization.DataMember]
        public int ReservedValue
        {
            get { return _reservedValue; }
            set { _reservedValue = value; }
        }

        private string _grade = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Grade
        {
            get { return _grade; }
            set { _grade = value; }
        }

        /// <summary>
        /// AgeAdjustedValue and AgeAdjustedGrade form a second value and grade pair beside
        /// ReservedValue and Grade. This class computes neither pair from Age, so each holds only
        /// what a caller assigns.
        /// </summary>
        private int _ageAdjustedValue = eroStandComm.DefaultValue.DefaultValueForInt;
        [System.Runtime.Serialization.DataMember]
        public int AgeAdjustedValue
        {
            get { return _ageAdjustedValue; }
            set { _ageAdjustedValue = value; }
        }

        private string _ageAdjustedGrade = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string AgeAdjustedGrade
        {
            get { return _ageAdjustedGrade; }
            set { _ageAdjustedGrade = value; }
        }

        private string _categoryCode = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string CategoryCode
        {
            get { return _categoryCode; }
            set { _categoryCode = value; }
        }

        private string _categoryName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string CategoryName
        {
            get { return _categoryName; }
            set { _categoryName = value; }
        }

        /// <summary>
        /// ActualAge is a string, separate from the byte Age; this class does not keep the two in
        /// step.
        /// </summary>
        private string _actualAge = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ActualAge
        {
            get { return _actualAge; }
            set { _actualAge = value; }
        }

        /// <summary>
        /// Both reserved bytes start at DefaultValueForByte. They are serialized like any other
        /// member, whether or not anything assigns them.
        /// </summary>
        private byte _reservedByteOne = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte ReservedByteOne
        {
            get { return _reservedByteOne; }
            set { _reservedByteOne = value; }
        }

        private byte _reservedByteTwo = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte ReservedByteTwo
        {
            get { return _reservedByteTwo; }
            set { _reservedByteTwo = value; }
        }

        /// <summary>
        /// Height and Weight are decimals with no unit or range enforced here; any decimal,
        /// negative included, is stored as given.
        /// </summary>
        private decimal _height = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Height
        {
            get { return _height; }
            set { _height = value; }
        }

        private decimal _weight = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }

        /// <summary>
        /// SelectionType is a free string; no set of allowed values is checked.
        /// </summary>
        private string _selectionType = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SelectionType
        {
            get { return _selectionType; }
            set { _selectionType = value; }
        }

        /// <summary>
        /// Value1Result through Value9Result each pair with the Note property of the same number,
        /// nine pairs in all. They are separate properties with no indexer or collection, so code
        /// that walks them has to name each one.
        /// </summary>
        private decimal _value1Result = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Value1Result
        {
            get { return _value1Result; }
            set { _value1Result = value; }
        }

        private string _value1Note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Value1Note
        {
            get { return _value1Note; }
            set { _value1Note = value; }
        }

        private decimal _value2Result = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Value2Result
        {
            get { return _value2Result; }
            set { _value2Result = value; }
        }

        private string _value2Note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Value2Note
        {
            get { return _value2Note; }
            set { _value2Note = value; }
        }

        private decimal _value3Result = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Value3Result
        {
            get { return _value3Result; }
            set { _value3Result = value; }
        }

        private string _value3Note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Value3Note
        {
            get { return _value3Note; }
            set { _value3Note = value; }
        }

        private decimal _value4Result = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Value4Result
        {
            get { return _value4Result; }
            set { _value4Result = value; }
        }

        private string _value4Note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Value4Note
        {
            get { return _value4Note; }
            set { _value4Note = value; }
        }

        private decimal _value5Result = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Value5Result
        {
            get { return _value5Result; }
            set { _value5Result = value; }
        }

        private string _value5Note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Value5Note
        {
            get { return _value5Note; }
            set { _value5Note = value; }
        }

        private decimal _value6Result = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Value6Result
        {
            get { return _value6Result; }
            set { _value6Result = value; }
        }

        private string _value6Note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Value6Note
        {
            get { return _value6Note; }
            set { _value6Note = value; }
        }

        private decimal _value7Result = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Value7Result
        {
            get { return _value7Result; }
            set { _value7Result = value; }
        }

        private string _value7Note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Value7Note
        {
            get { return _value7Note; }
            set { _value7Note = value; }
        }

        private decimal _value8Result = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Value8Result
        {
            get { return _value8Result; }
            set { _value8Result = value; }
        }

        private string _value8Note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Value8Note
        {
            get { return _value8Note; }
            set { _value8Note = value; }
        }

        private decimal _value9Result = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Value9Result
        {
            get { return _value9Result; }
            set { _value9Result = value; }
        }

        private string _value9Note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Value9Note
        {
            get { return _value9Note; }
            set { _value9Note = value; }
        }

        /// <summary>
        /// FinalOpinion is assigned independently; this class does not derive it from the nine
        /// results.
        /// </summary>
        private string _finalOpinion = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string FinalOpinion
        {
            get { return _finalOpinion; }
            set { _finalOpinion = value; }
        }

        private string _batchUnitId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string BatchUnitId
        {
            get { return _batchUnitId; }
            set { _batchUnitId = value; }
        }

        private string _batchUnit = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string BatchUnit
        {
            get { return _batchUnit; }
            set { _batchUnit = value; }
        }

        private string _batchOfficer = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string BatchOfficer
        {
            get { return _batchOfficer; }
            set { _batchOfficer = value; }
        }

        /// <summary>
        /// ApplyDate starts at DefaultValueForNullDate and ApplyOfficer at string.Empty. Neither is
        /// filled from the batch fields above.
        /// </summary>
        private DateTime _applyDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime ApplyDate
        {
            get { return _applyDate; }
            set { _applyDate = value; }
        }

        private string _applyOfficer = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ApplyOfficer
        {
            get { return _applyOfficer; }
            set { _applyOfficer = value; }
        }

        private string _remark = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }

        private string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// Status is a byte seeded from DefaultValueForByte. Its values carry no enumeration in
        /// this class.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        /// <summary>
        /// Version is a DateTime starting at DefaultValueForNullDate, not a numeric counter.
        /// </summary>
        private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime Version
        {
            get { return _version; }
            set { _version = value; }
        }

        /// <summary>
        /// The created, updated and deleted dates each pair with a by-name string. This class sets
        /// none of them itself, so each keeps its default until assigned.
        /// </summary>
        private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

        private string _createdByName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }

        private DateTime _updatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }

        private string _updatedByName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }

        private DateTime _deletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }

        private string _deletedByName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string DeletedByName
        {
            get { return _deletedByName; }
            set { _deletedByName = value; }
        }

        private string _machineId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string MachineId
        {
            get { return _machineId; }
            set { _machineId = value; }
        }

        /// <summary>
        /// Serialized as last_modified exactly as spelled, because the DataMember has no Name of
        /// its own.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        /// <summary>
        /// IsComplete, IsAutoGenerated, IsPreExam and IsAwaitingFill are independent bools, each
        /// starting false. No code here keeps them consistent with one another or with Status.
        /// </summary>
        private bool _isComplete = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsComplete
        {
            get { return _isComplete; }
            set { _isComplete = value; }
        }

        /// <summary>
        /// SourceName is a free string starting as string.Empty; nothing here checks its value.
        /// </summary>
        private string _sourceName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SourceName
        {
            get { return _sourceName; }
            set { _sourceName = value; }
        }

        private bool _isAutoGenerated = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsAutoGenerated
        {
            get { return _isAutoGenerated; }
            set { _isAutoGenerated = value; }
        }

        private bool _isPreExam = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsPreExam
        {
            get { return _isPreExam; }
            set { _isPreExam = value; }
        }

        private bool _isAwaitingFill = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsAwaitingFill
        {
            get { return _isAwaitingFill; }
            set { _isAwaitingFill = value; }
        }

        /// <summary>
        /// Gender is a free string, as on PersonnelProfile; no set of allowed values is enforced.
        /// </summary>
        private string _gender = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Gender
        {
            get { return _gender; }
            set { _gender = value; }
        }

        /// <summary>
        /// The lower-case name appid is also the serialized member name. Data-contract member names
        /// are case-sensitive, so input using any other casing will not bind to this property.
        /// </summary>
        private string _appid = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string appid
        {
            get { return _appid; }
            set { _appid = value; }
        }
    }
}
