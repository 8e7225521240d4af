/*
 * Holds one residential appraisal record as a DataContract data carrier. It has twenty-five
 * private fields behind public get/set properties, each marked DataMember. String, byte, int,
 * decimal and date values are stored exactly as assigned, without validation, conversion or any
 * link between related fields. Calling code owns all interpretation, such as evaluating Formula or
 * keeping Adjustment and AdjustmentAmount consistent.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    #region ResidentialAppraisal
    /// <summary>
    /// Each property is a DataMember with no Name or Order. Serialized names match the property
    /// names and appear in alphabetical order, so renaming a property changes the contract.
    /// </summary>
    [DataContractAttribute]
    public class ResidentialAppraisal
    {
        #region 成员变量
        /// <summary>
        /// Strings start empty only for objects built with new. DataContractSerializer bypasses
        /// initializers, so a string missing from incoming data deserializes as null.
        /// </summary>
        string _userId = string.Empty;
        string _appraisalId = string.Empty;
        string _caseId = string.Empty;
        string _gradeId = string.Empty;
        /// <summary>
        /// Anomaly, Size, SecondaryOrientation and Status are bytes, limited to 0 to 255.
        /// Orientation is a string while SecondaryOrientation is a byte, so the two cannot be
        /// assigned to each other without conversion.
        /// </summary>
        byte _anomaly = DefaultValue.DefaultValueForByte;
        byte _size = DefaultValue.DefaultValueForByte;
        string _orientation = string.Empty;
        byte _secondaryOrientation = DefaultValue.DefaultValueForByte;
        string _valuationMethod = string.Empty;
        int _duration = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Adjustment is free text and AdjustmentAmount is a separate decimal. Nothing here derives
        /// one from the other, so changing one leaves the other as it was.
        /// </summary>
        string _adjustment = string.Empty;
        decimal _adjustmentAmount = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Formula is stored as plain text and is never parsed or evaluated in this class.
        /// </summary>
        string _formula = string.Empty;
        string _item = string.Empty;
        /// <summary>
        /// A new object starts ItemAppraisalDate at DefaultValue.DefaultValueForNullDate. If the
        /// member is missing during deserialization, it holds default(DateTime) instead.
        /// </summary>
        DateTime _itemAppraisalDate = DefaultValue.DefaultValueForNullDate;
        string _usageType = string.Empty;
        string _usageLevel = string.Empty;
        string _landType = string.Empty;
        string _landZone = string.Empty;
        /// <summary>
        /// LandZoneRatio accepts any decimal, including values above 1 or below 0. No range is
        /// enforced.
        /// </summary>
        decimal _landZoneRatio = DefaultValue.DefaultValueForDecimal;
        string _amenity = string.Empty;
        string _facility = string.Empty;
        string _unitId = string.Empty;
        byte _status = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion
        /// <summary>
        /// Keeps a public parameterless constructor so new ResidentialAppraisal() continues to
        /// compile if other constructors are introduced.
        /// </summary>
        public ResidentialAppraisal() { }

        [DataMember]
        public string UserId
        {
            set { _userId = value; }
            get { return _userId; }
        }
        [DataMember]
        public string AppraisalId
        {
            set { _appraisalId = value; }
            get { return _appraisalId; }
        }
        [DataMember]
        public string CaseId
        {
            set { _caseId = value; }
            get { return _caseId; }
        }
        [DataMember]
        public string GradeId
        {
            set { _gradeId = value; }
            get { return _gradeId; }
        }
        [DataMember]
        public byte Anomaly
        {
            set { _anomaly = value; }
            get { return _anomaly; }
        }
        [DataMember]
        public byte Size
        {
            set { _size = value; }
            get { return _size; }
        }
        [DataMember]
        public string Orientation
        {
            set { _orientation = value; }
            get { return _orientation; }
        }
        [DataMember]
        public byte SecondaryOrientation
        {
            set { _secondaryOrientation = value; }
            get { return _secondaryOrientation; }
        }
        [DataMember]
        public string ValuationMethod
        {
            set { _valuationMethod = value; }
            get { return _valuationMethod; }
        }
        [DataMember]
        public int Duration
        {
            set { _duration = value; }
            get { return _duration; }
        }
        [DataMember]
        public string Adjustment
        {
            set { _adjustment = value; }
            get { return _adjustment; }
        }
        [DataMember]
        public decimal AdjustmentAmount
        {
            set { _adjustmentAmount = value; }
            get { return _adjustmentAmount; }
        }
        [DataMember]
        public string Formula
        {
            set { _formula = value; }
            get { return _formula; }
        }
        [DataMember]
        public string Item
        {
            set { _item = value; }
            get { return _item; }
        }
        [DataMember]
        public DateTime ItemAppraisalDate
        {
            set { _itemAppraisalDate = value; }
            get { return _itemAppraisalDate; }
        }
        [DataMember]
        public string UsageType
        {
            set { _usageType = value; }
            get { return _usageType; }
        }
        [DataMember]
        public string UsageLevel
        {
            set { _usageLevel = value; }
            get { return _usageLevel; }
        }
        [DataMember]
        public string LandType
        {
            set { _landType = value; }
            get { return _landType; }
        }
        [DataMember]
        public string LandZone
        {
            set { _landZone = value; }
            get { return _landZone; }
        }
        [DataMember]
        public decimal LandZoneRatio
        {
            set { _landZoneRatio = value; }
            get { return _landZoneRatio; }
        }
        [DataMember]
        public string Amenity
        {
            set { _amenity = value; }
            get { return _amenity; }
        }
        [DataMember]
        public string Facility
        {
            set { _facility = value; }
            get { return _facility; }
        }
        [DataMember]
        public string UnitId
        {
            set { _unitId = value; }
            get { return _unitId; }
        }
        [DataMember]
        public byte Status
        {
            set { _status = value; }
            get { return _status; }
        }
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }

    }
    #endregion
}
