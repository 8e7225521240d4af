/*
 * Holds one sales appraisal record as a DataContract data carrier. It has thirty private fields,
 * each exposed through a public get/set property marked DataMember. Unlike the other appraisal
 * classes, it carries ItemId instead of CaseId and GradeId. Most values are free-text strings,
 * with four decimals, two dates and a byte status. Everything is stored exactly as assigned, and
 * no member computes, validates or cross-checks another.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    #region SalesAppraisal
    /// <summary>
    /// Serialization picks up only DataMember properties, all of which are marked. Without Name or
    /// Order, each is written under its property name in alphabetical order, so renaming a property
    /// breaks existing serialized data.
    /// </summary>
    [DataContractAttribute]
    public class SalesAppraisal
    {
        #region 成员变量
        /// <summary>
        /// The empty-string defaults hold only for objects created with new. Deserialization skips
        /// initializers, so absent string members arrive as null.
        /// </summary>
        string _userId = string.Empty;
        string _appraisalId = string.Empty;
        string _itemId = string.Empty;
        /// <summary>
        /// TotalArea, MortgageValue, Premium and kn_liang are decimals starting at
        /// DefaultValue.DefaultValueForDecimal. No sign or range is checked, so any decimal
        /// assigned is kept.
        /// </summary>
        decimal _totalArea = DefaultValue.DefaultValueForDecimal;
        decimal _mortgageValue = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Premium and PremiumDescription are independent. Updating the amount does not touch the
        /// text, and the reverse is also true.
        /// </summary>
        decimal _premium = DefaultValue.DefaultValueForDecimal;
        string _payment = string.Empty;
        /// <summary>
        /// PaymentDate starts at DefaultValue.DefaultValueForNullDate for new objects but at
        /// default(DateTime) when absent from deserialized data. Unset checks must consider both.
        /// </summary>
        DateTime _paymentDate = DefaultValue.DefaultValueForNullDate;
        string _propertyMode = string.Empty;
        /// <summary>
        /// kn_liang keeps this exact lower-case name as its contract member name.
        /// </summary>
        decimal _kn_liang = DefaultValue.DefaultValueForDecimal;
        string _premiumDescription = string.Empty;
        string _structure = string.Empty;
        /// <summary>
        /// Fee and ExtraCharge are strings, not numbers, so arithmetic on them needs parsing by the
        /// caller.
        /// </summary>
        string _fee = string.Empty;
        /// <summary>
        /// xsefs is serialized under this exact name and holds any string assigned.
        /// </summary>
        string _xsefs = string.Empty;
        string _rating = string.Empty;
        string _extraCharge = string.Empty;
        string _other = string.Empty;
        string _frontage = string.Empty;
        string _attachment = string.Empty;
        /// <summary>
        /// Orientation, Story and Reception each pair with a separate Position or Level/Detail
        /// string. None of the pairs are linked, so callers must set both halves.
        /// </summary>
        string _orientation = string.Empty;
        string _orientationPosition = string.Empty;
        string _story = string.Empty;
        string _storyPosition = string.Empty;
        string _receptionDetail = string.Empty;
        string _receptionLevel = string.Empty;
        string _heading = string.Empty;
        string _remarks = string.Empty;
        string _unitId = string.Empty;
        /// <summary>
        /// Status is a byte, allowing only 0 to 255, and assignments from int need an explicit
        /// cast.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion
        /// <summary>
        /// The explicit public parameterless constructor keeps new SalesAppraisal() valid even if
        /// another constructor is added.
        /// </summary>
        public SalesAppraisal() { }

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
        public string ItemId
        {
            set { _itemId = value; }
            get { return _itemId; }
        }
        [DataMember]
        public decimal TotalArea
        {
            set { _totalArea = value; }
            get { return _totalArea; }
        }
        [DataMember]
        public decimal MortgageValue
        {
            set { _mortgageValue = value; }
            get { return _mortgageValue; }
        }
        [DataMember]
        public decimal Premium
        {
            set { _premium = value; }
            get { return _premium; }
        }
        [DataMember]
        public string Payment
        {
            set { _payment = value; }
            get { return _payment; }
        }
        [DataMember]
        public DateTime PaymentDate
        {
            set { _paymentDate = value; }
            get { return _paymentDate; }
        }
        [DataMember]
        public string PropertyMode
        {
            set { _propertyMode = value; }
            get { return _propertyMode; }
        }
        [DataMember]
        public decimal kn_liang
        {
            set { _kn_liang = value; }
            get { return _kn_liang; }
        }
        [DataMember]
        public string PremiumDescription
        {
            set { _premiumDescription = value; }
            get { return _premiumDescription; }
        }
        [DataMember]
        public string Structure
        {
            set { _structure = value; }
            get { return _structure; }
        }
        [DataMember]
        public string Fee
        {
            set { _fee = value; }
            get { return _fee; }
        }
        [DataMember]
        public string xsefs
        {
            set { _xsefs = value; }
            get { return _xsefs; }
        }
        [DataMember]
        public string Rating
        {
            set { _rating = value; }
            get { return _rating; }
        }
        [DataMember]
        public string ExtraCharge
        {
            set { _extraCharge = value; }
            get { return _extraCharge; }
        }
        [DataMember]
        public string Other
        {
            set { _other = value; }
            get { return _other; }
        }
        [DataMember]
        public string Frontage
        {
            set { _frontage = value; }
            get { return _frontage; }
        }
        [DataMember]
        public string Attachment
        {
            set { _attachment = value; }
            get { return _attachment; }
        }
        [DataMember]
        public string Orientation
        {
            set { _orientation = value; }
            get { return _orientation; }
        }
        [DataMember]
        public string OrientationPosition
        {
            set { _orientationPosition = value; }
            get { return _orientationPosition; }
        }
        [DataMember]
        public string Story
        {
            set { _story = value; }
            get { return _story; }
        }
        [DataMember]
        public string StoryPosition
        {
            set { _storyPosition = value; }
            get { return _storyPosition; }
        }
        [DataMember]
        public string ReceptionDetail
        {
            set { _receptionDetail = value; }
            get { return _receptionDetail; }
        }
        [DataMember]
        public string ReceptionLevel
        {
            set { _receptionLevel = value; }
            get { return _receptionLevel; }
        }
        [DataMember]
        public string Heading
        {
            set { _heading = value; }
            get { return _heading; }
        }
        [DataMember]
        public string Remarks
        {
            set { _remarks = value; }
            get { return _remarks; }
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
        /// <summary>
        /// last_modified changes only when calling code sets it. Nothing in this class stamps it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }

    }
    #endregion
}
