/*
 * Holds one data-contract survey record. It carries user, survey record and entity identifiers, a
 * date, project and category text, personnel, name, branch and gender. It also holds decimal age
 * and weight, short start and end years, a status byte, a birth date, a decimal duration, an int
 * remainder, an evaluation text, and creation, update and submission audit fields. Each field
 * backs a [DataMember] property with a plain getter and setter, so serialization goes through the
 * properties and nothing is validated or computed. Age, Duration and Remainder are stored
 * independently of BirthDate and the years, so setting one never updates another.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Members without an explicit Order are serialized alphabetically by name. Renaming any
    /// property changes both its element name and where it sits in the output.
    /// </summary>
    [DataContract]
    public class SurveyRecord
    {
        private string _userId = string.Empty;
        private string _surveyRecordId = string.Empty;
        private string _entityId = string.Empty;
        private DateTime _date = DefaultValue.DefaultValueForNullDate;
        private string _projectName = string.Empty;
        private string _category = string.Empty;
        private string _personnel = string.Empty;
        private string _name = string.Empty;
        private string _branch = string.Empty;
        private string _gender = string.Empty;
        /// <summary>
        /// Age and Weight are decimal rather than double, so they keep exact base-10 values such as
        /// 12.5 with no binary rounding.
        /// </summary>
        private decimal _age = DefaultValue.DefaultValueForDecimal;
        private string _method = string.Empty;
        private decimal _weight = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Start and end years are shorts, limited to -32768 through 32767. No setter checks that
        /// StartYear does not exceed EndYear.
        /// </summary>
        private short _startYear = DefaultValue.DefaultValueForInt16;
        private short _endYear = DefaultValue.DefaultValueForInt16;
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        private DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        /// <summary>
        /// The submission fields are independent of the creation and update fields. Setting
        /// SubmittedDate does not fill SubmittedById or SubmittedByName.
        /// </summary>
        private DateTime _submittedDate = DefaultValue.DefaultValueForNullDate;
        private string _submittedByName = string.Empty;
        private string _deleteMark = string.Empty;
        /// <summary>
        /// SubmittedById is declared after DeleteMark, but the serializer orders members by name
        /// rather than by declaration, so this placement does not affect the serialized layout.
        /// </summary>
        private string _submittedById = string.Empty;
        /// <summary>
        /// Starts at the shared null-date constant like the other dates. After deserialization an
        /// absent BirthDate is DateTime.MinValue instead.
        /// </summary>
        private DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
        private decimal _duration = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Remainder starts at the shared DefaultValue int constant and accepts any int, negatives
        /// included.
        /// </summary>
        private int _remainder = DefaultValue.DefaultValueForInt;
        private string _heightWeightEvaluation = string.Empty;

        /// <summary>
        /// DataContractSerializer does not run this constructor or the field initializers. Members
        /// missing from the payload are left at null, zero or DateTime.MinValue.
        /// </summary>
        public SurveyRecord()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public string SurveyRecordId
        {
            get { return _surveyRecordId; }
            set { _surveyRecordId = value; }
        }

        [DataMember]
        public string EntityId
        {
            get { return _entityId; }
            set { _entityId = value; }
        }

        [DataMember]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }

        [DataMember]
        public string ProjectName
        {
            get { return _projectName; }
            set { _projectName = value; }
        }

        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }

        [DataMember]
        public string Personnel
        {
            get { return _personnel; }
            set { _personnel = value; }
        }

        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
        }

        [DataMember]
        public string Branch
        {
            get { return _branch; }
            set { _branch = value; }
        }

        [DataMember]
        public string Gender
        {
            get { return _gender; }
            set { _gender = value; }
        }

        [DataMember]
        public decimal Age
        {
            get { return _age; }
            set { _age = value; }
        }

        [DataMember]
        public string Method
        {
            get { return _method; }
            set { _method = value; }
        }

        [DataMember]
        public decimal Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }

        [DataMember]
        public short StartYear
        {
            get { return _startYear; }
            set { _startYear = value; }
        }

        [DataMember]
        public short EndYear
        {
            get { return _endYear; }
            set { _endYear = value; }
        }

        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        [DataMember]
        public DateTime VersionNo
        {
            get { return _versionNo; }
            set { _versionNo = value; }
        }

        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

        [DataMember]
        public string CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }

        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }

        [DataMember]
        public string UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }

        [DataMember]
        public DateTime SubmittedDate
        {
            get { return _submittedDate; }
            set { _submittedDate = value; }
        }

        [DataMember]
        public string SubmittedByName
        {
            get { return _submittedByName; }
            set { _submittedByName = value; }
        }

        [DataMember]
        public string DeleteMark
        {
            get { return _deleteMark; }
            set { _deleteMark = value; }
        }

        [DataMember]
        public string SubmittedById
        {
            get { return _submittedById; }
            set { _submittedById = value; }
        }

        [DataMember]
        public DateTime BirthDate
        {
            get { return _birthDate; }
            set { _birthDate = value; }
        }

        [DataMember]
        public decimal Duration
        {
            get { return _duration; }
            set { _duration = value; }
        }

        [DataMember]
        public int Remainder
        {
            get { return _remainder; }
            set { _remainder = value; }
        }

        /// <summary>
        /// Stored as free text exactly as assigned. The class computes no value from Weight or any
        /// other field to fill it.
        /// </summary>
        [DataMember]
        public string HeightWeightEvaluation
        {
            get { return _heightWeightEvaluation; }
            set { _heightWeightEvaluation = value; }
        }
    }
}
