/*
 * Holds one person's profile as a plain data-transfer object. Every property is a get/set pair
 * over a private field, with no checks and no side effects, and every property is a DataMember, so
 * each one takes part in data-contract serialization under its own property name. Strings start as
 * string.Empty and the bool as false. The numeric and date fields start from constants on
 * eroStandComm.DefaultValue, so a freshly constructed instance has no null strings. The members
 * share no state and need no call order: callers fill the properties they need and pass the object
 * on.
 */
using System;

namespace Database
{
    /// <summary>
    /// With DataContract applied, DataContractSerializer writes only the members marked DataMember.
    /// The private backing fields are left out, and the properties carry the data. Members without
    /// an explicit Order are written alphabetically rather than in declaration order. The contract
    /// namespace is derived from the CLR namespace Database, so renaming a property or moving the
    /// class changes the serialized form.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class PersonnelProfile
    {
        /// <summary>
        /// Does no work; every starting value comes from the field initializers.
        /// DataContractSerializer creates instances without running this constructor or those
        /// initializers. On that path, a member missing from the input stays null for strings and
        /// default(T) for value types, not the values set here.
        /// </summary>
        public PersonnelProfile()
        {
        }

        /// <summary>
        /// The setter stores whatever it is given, null included. The string.Empty start value
        /// holds only until the first assignment, and the same is true of every string property
        /// below.
        /// </summary>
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

        private string _category = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }

        private string _subCategory = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SubCategory
        {
            get { return _subCategory; }
            set { _subCategory = value; }
        }

        private string _entityId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string EntityId
        {
            get { return _entityId; }
            set { _entityId = value; }
        }

        private string _fullName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string FullName
        {
            get { return _fullName; }
            set { _fullName = value; }
        }

        private string _gender = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Gender
        {
            get { return _gender; }
            set { _gender = value; }
        }

        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset BirthDate holds whatever
        /// DefaultValueForNullDate holds. To test whether this or any other date here has been set,
        /// compare it with that member, not with null.
        /// </summary>
        private DateTime _birthDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime BirthDate
        {
            get { return _birthDate; }
            set { _birthDate = value; }
        }

        private DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }

        /// <summary>
        /// Starts at DefaultValueForInt, a constant whose value this class does not define.
        /// JudgementCode is seeded from the same constant, so an unset ReservedValue and an unset
        /// JudgementCode read the same.
        /// </summary>
        private int _reservedValue = eroStandComm.DefaultValue.DefaultValueForInt;
        [System.Runtime.Serialization.DataMember]
        public int ReservedValue
        {
            get { return _reservedValue; }
            set { _reservedValue = value; }
        }

        /// <summary>
        /// Age is a decimal here but a byte on PersonnelSelectionRecord, so copying it across needs
        /// an explicit cast. That cast truncates toward zero, so (byte)34.5m gives 34. It also
        /// throws OverflowException for anything above 255 or below 0.
        /// </summary>
        private decimal _age = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Age
        {
            get { return _age; }
            set { _age = value; }
        }

        private string _grade = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Grade
        {
            get { return _grade; }
            set { _grade = value; }
        }

        private string _educationLevel = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string EducationLevel
        {
            get { return _educationLevel; }
            set { _educationLevel = value; }
        }

        private string _major = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Major
        {
            get { return _major; }
            set { _major = value; }
        }

        private string _unitName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UnitName
        {
            get { return _unitName; }
            set { _unitName = value; }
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

        private DateTime _startTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime StartTime
        {
            get { return _startTime; }
            set { _startTime = value; }
        }

        private DateTime _endTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime EndTime
        {
            get { return _endTime; }
            set { _endTime = value; }
        }

        private int _judgementCode = eroStandComm.DefaultValue.DefaultValueForInt;
        [System.Runtime.Serialization.DataMember]
        public int JudgementCode
        {
            get { return _judgementCode; }
            set { _judgementCode = value; }
        }

        private string _judgement = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Judgement
        {
            get { return _judgement; }
            set { _judgement = value; }
        }

        /// <summary>
        /// Score is a byte, 0 to 255, so assigning an int needs a cast. In the default unchecked
        /// context the cast wraps instead of failing: (byte)300 gives 44.
        /// </summary>
        private byte _score = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Score
        {
            get { return _score; }
            set { _score = value; }
        }

        private string _qualification = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Qualification
        {
            get { return _qualification; }
            set { _qualification = value; }
        }

        /// <summary>
        /// Nothing limits PercentGrade to a range; the setter accepts any decimal, negative values
        /// included.
        /// </summary>
        private decimal _percentGrade = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal PercentGrade
        {
            get { return _percentGrade; }
            set { _percentGrade = value; }
        }

        /// <summary>
        /// QualityLevel shares the 0 to 255 byte range and the DefaultValueForByte seed with Score
        /// and Status.
        /// </summary>
        private byte _qualityLevel = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte QualityLevel
        {
            get { return _qualityLevel; }
            set { _qualityLevel = value; }
        }

        private string _qualityRating = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string QualityRating
        {
            get { return _qualityRating; }
            set { _qualityRating = value; }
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
        /// Status is a plain byte with no enumeration attached in this class. The meaning of each
        /// value lives with the code that reads it.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        /// <summary>
        /// Version is a DateTime, not a counter. Like every date here, it starts at
        /// DefaultValueForNullDate until assigned.
        /// </summary>
        private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime Version
        {
            get { return _version; }
            set { _version = value; }
        }

        /// <summary>
        /// CreatedDate, UpdatedDate and DeletedDate each pair with a by-name string. This class
        /// fills none of them itself, so each keeps its default until a caller assigns it.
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
        /// Serialized under the exact name last_modified, because a DataMember without a Name takes
        /// the property name. Renaming the property changes the contract member name.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        /// <summary>
        /// The false initializer equals default(bool), so this flag reads false both after
        /// construction and after a deserialization that leaves it out.
        /// </summary>
        private bool _isExcludedFromStats = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsExcludedFromStats
        {
            get { return _isExcludedFromStats; }
            set { _isExcludedFromStats = value; }
        }
    }
}
