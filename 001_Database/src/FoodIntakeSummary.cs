/*
 * Holds one food-intake summary row: identifiers, a category label, weight, volume, energy and
 * percentage figures, a status byte and audit stamps. Each property is a plain get/set over a
 * field initialized to an empty string or a DefaultValue constant from eroStandComm. All
 * properties are [DataMember]s of one data contract.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Members serialize in alphabetical order. Data-contract deserialization skips the constructor
    /// and field initializers, so members missing from incoming data arrive as null for strings and
    /// 0 for numbers.
    /// </summary>
    [DataContract]
    public class FoodIntakeSummary
    {
        string _userId = string.Empty;
        string _summaryId = string.Empty;
        string _analysisId = string.Empty;
        string _category = string.Empty;
        double _weight = DefaultValue.DefaultValueForDouble;
        double _volume = DefaultValue.DefaultValueForDouble;
        double _energy = DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// _percentage is stored as given. This class does not compute it from Energy or Weight,
        /// and nothing restricts it to 0 to 100 or to a 0 to 1 fraction.
        /// </summary>
        double _percentage = DefaultValue.DefaultValueForDouble;
        byte _status = DefaultValue.DefaultValueForByte;
        string _unitId = string.Empty;
        DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        string _creatorId = string.Empty;
        string _creatorName = string.Empty;
        DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;



        public FoodIntakeSummary() { }


        [DataMember]
        public string UserId
        {
            get { return this._userId; }
            set { this._userId = value; }
        }

        [DataMember]
        public string SummaryId
        {
            get { return this._summaryId; }
            set { this._summaryId = value; }
        }

        [DataMember]
        public string AnalysisId
        {
            get { return this._analysisId; }
            set { this._analysisId = value; }
        }

        /// <summary>
        /// Category is free text with no check against any list, so two summaries with the same
        /// AnalysisId may repeat a category.
        /// </summary>
        [DataMember]
        public string Category
        {
            get { return this._category; }
            set { this._category = value; }
        }

        [DataMember]
        public double Weight
        {
            get { return this._weight; }
            set { this._weight = value; }
        }

        [DataMember]
        public double Volume
        {
            get { return this._volume; }
            set { this._volume = value; }
        }

        [DataMember]
        public double Energy
        {
            get { return this._energy; }
            set { this._energy = value; }
        }

        [DataMember]
        public double Percentage
        {
            get { return this._percentage; }
            set { this._percentage = value; }
        }

        [DataMember]
        public byte Status
        {
            get { return this._status; }
            set { this._status = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return this._unitId; }
            set { this._unitId = value; }
        }

        /// <summary>
        /// VersionNo and the other DateTime members start at DefaultValueForNullDate and are never
        /// stamped by this class.
        /// </summary>
        [DataMember]
        public DateTime VersionNo
        {
            get { return this._versionNo; }
            set { this._versionNo = value; }
        }

        [DataMember]
        public DateTime CreatedDate
        {
            get { return this._createdDate; }
            set { this._createdDate = value; }
        }

        [DataMember]
        public string CreatorId
        {
            get { return this._creatorId; }
            set { this._creatorId = value; }
        }

        [DataMember]
        public string CreatorName
        {
            get { return this._creatorName; }
            set { this._creatorName = value; }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get { return this._updatedDate; }
            set { this._updatedDate = value; }
        }


    }
}
