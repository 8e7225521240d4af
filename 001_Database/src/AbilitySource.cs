/*
 * Holds one data-contract record that pairs user, source and analysis identifiers with a code and
 * a name, four double measures, an evaluation text, a status byte and audit fields. Each private
 * field backs a [DataMember] property with a plain getter and setter, and serializers go through
 * those properties. Field initializers supply the defaults: empty strings for text and the shared
 * DefaultValue constants for numbers and dates. These defaults hold only when an instance is built
 * through the constructor.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name defaults to the class name and the contract namespace is derived from the
    /// CLR namespace. Renaming or moving the class changes the wire contract, and members without
    /// an Order are written alphabetically.
    /// </summary>
    [DataContract]
    public class AbilitySource
    {
        /// <summary>
        /// The setters accept any string, null included, so the empty default lasts only until a
        /// caller overwrites it.
        /// </summary>
        private string _userId = string.Empty;
        private string _sourceId = string.Empty;
        private string _analysisId = string.Empty;
        private string _code = string.Empty;
        private string _name = string.Empty;
        /// <summary>
        /// Rate, percentage and both thresholds start at the shared DefaultValue double constant.
        /// Nothing here links them or checks them against one another.
        /// </summary>
        private double _rate = DefaultValue.DefaultValueForDouble;
        private double _percentage = DefaultValue.DefaultValueForDouble;
        private double _threshold1 = DefaultValue.DefaultValueForDouble;
        private double _threshold2 = DefaultValue.DefaultValueForDouble;
        private string _evaluation = string.Empty;
        /// <summary>
        /// Status is a single byte, so an assigned value must fit 0 to 255. The property applies no
        /// check beyond that type limit.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        private DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        private string _deleteMark = string.Empty;
        
        /// <summary>
        /// DataContractSerializer bypasses this constructor and the field initializers. Members
        /// missing from the payload come back as null, zero or DateTime.MinValue.
        /// </summary>
        public AbilitySource()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public string SourceId
        {
            get { return _sourceId; }
            set { _sourceId = value; }
        }

        [DataMember]
        public string AnalysisId
        {
            get { return _analysisId; }
            set { _analysisId = value; }
        }

        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }

        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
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
