/*
 * Holds one data-contract record with user, distribution, analysis and group identifiers, four
 * double measures, an evaluation text, a status byte and audit fields. It does no computation.
 * Each private field backs a [DataMember] property with a plain getter and setter, so a serializer
 * reads and writes the properties rather than the fields. When the parameterless constructor runs,
 * field initializers set strings to empty and set numbers and dates to the shared DefaultValue
 * constants.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContractSerializer writes members that have no explicit Order in alphabetical order of
    /// name. Renaming a property therefore changes both its element name and its position in the
    /// serialized form.
    /// </summary>
    [DataContract]
    public class AbilityDistribution
    {
        /// <summary>
        /// Strings start empty rather than null. The setters store whatever they receive, null
        /// included, so callers cannot count on a non-null value.
        /// </summary>
        private string _userId = string.Empty;
        private string _distributionId = string.Empty;
        private string _analysisId = string.Empty;
        private string _group = string.Empty;
        /// <summary>
        /// Doubles start at the shared DefaultValue double constant. Code that checks whether a
        /// measure was ever set has to compare against that same constant.
        /// </summary>
        private double _rate = DefaultValue.DefaultValueForDouble;
        private double _percentage = DefaultValue.DefaultValueForDouble;
        private double _threshold1 = DefaultValue.DefaultValueForDouble;
        private double _threshold2 = DefaultValue.DefaultValueForDouble;
        private string _evaluation = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// Dates start at the shared null-date constant. A deserialized instance skips this
        /// initializer, so an absent date arrives as DateTime.MinValue instead.
        /// </summary>
        private DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        private string _deleteMark = string.Empty;
        
        /// <summary>
        /// DataContractSerializer does not call this constructor during deserialization. The
        /// initial values above therefore apply only to instances created in code.
        /// </summary>
        public AbilityDistribution()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public string DistributionId
        {
            get { return _distributionId; }
            set { _distributionId = value; }
        }

        [DataMember]
        public string AnalysisId
        {
            get { return _analysisId; }
            set { _analysisId = value; }
        }

        [DataMember]
        public string Group
        {
            get { return _group; }
            set { _group = value; }
        }

        [DataMember]
        public double Rate
        {
            get { return _rate; }
            set { _rate = value; }
        }

        [DataMember]
        public double Percentage
        {
            get { return _percentage; }
            set { _percentage = value; }
        }

        [DataMember]
        public double Threshold1
        {
            get { return _threshold1; }
            set { _threshold1 = value; }
        }

        [DataMember]
        public double Threshold2
        {
            get { return _threshold2; }
            set { _threshold2 = value; }
        }

        [DataMember]
        public string Evaluation
        {
            get { return _evaluation; }
            set { _evaluation = value; }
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
        public string DeleteMark
        {
            get { return _deleteMark; }
            set { _deleteMark = value; }
        }

    }

}
