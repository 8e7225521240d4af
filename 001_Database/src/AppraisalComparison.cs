/*
 * Holds one appraisal comparison record as a plain data carrier for DataContract serialization. It
 * has twenty-five private fields, each exposed one-to-one through a public get/set property marked
 * DataMember, with no logic, validation or cross-field rules. Values go in through the setters and
 * come out of the getters unchanged, so the meaning of the scores, factors and dates is settled by
 * whatever code fills and reads the object. Fields start at string.Empty or a DefaultValue
 * constant, but only for objects built with new.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// With DataContract applied, only members marked DataMember are serialized, and every property
    /// here carries the mark. No Name or Order is given, so each member is written under its exact
    /// property name in alphabetical order. Renaming a property therefore breaks compatibility with
    /// data already serialized.
    /// </summary>
    [DataContractAttribute]
    public class AppraisalComparison
    {
        #region 成员变量
        /// <summary>
        /// Strings start as string.Empty rather than null for objects built with new, but the
        /// setters accept null. DataContractSerializer also skips field initializers and the
        /// constructor when it deserializes, so a member missing from incoming data leaves its
        /// field null.
        /// </summary>
        string _userId = string.Empty;
        string _comparisonId = string.Empty;
        string _caseId = string.Empty;
        string _gradeId = string.Empty;
        string _appraisalId = string.Empty;
        /// <summary>
        /// New objects start their dates at DefaultValue.DefaultValueForNullDate. A date missing
        /// during deserialization stays at default(DateTime) instead, so a check for an unset date
        /// has to allow for both values.
        /// </summary>
        DateTime _appraisalDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The score and every int factor below start at DefaultValue.DefaultValueForInt and have
        /// no bounds here, so negative or out-of-range values computed elsewhere are stored as
        /// given.
        /// </summary>
        int _appraisalScore = DefaultValue.DefaultValueForInt;
        string _appraisalGrade = string.Empty;
        string _bi_pgys = string.Empty;
        string _bi_pgysid = string.Empty;
        int _priceIndex = DefaultValue.DefaultValueForInt;
        int _adjustment = DefaultValue.DefaultValueForInt;
        int _coefficient = DefaultValue.DefaultValueForInt;
        int _variance = DefaultValue.DefaultValueForInt;
        int _scoreFactor = DefaultValue.DefaultValueForInt;
        int _minorFactor = DefaultValue.DefaultValueForInt;
        int _capacity = DefaultValue.DefaultValueForInt;
        int _bi_cyzy = DefaultValue.DefaultValueForInt;
        int _judgmentAdjustment = DefaultValue.DefaultValueForInt;
        int _effectiveLevel = DefaultValue.DefaultValueForInt;
        DateTime _nextAppraisalDate = DefaultValue.DefaultValueForNullDate;
        string _remarks = string.Empty;
        string _unitId = string.Empty;
        /// <summary>
        /// Status is a byte, so code assigning it from an int must keep the value within 0 to 255
        /// and needs an explicit cast.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion
        /// <summary>
        /// Keeps a public parameterless constructor, so callers using new AppraisalComparison()
        /// still compile if another constructor is added later.
        /// </summary>
        public AppraisalComparison() { }
        [DataMember]
        public string UserId
        {
            set { this._userId = value; }
            get { return this._userId; }
        }
        [DataMember]
        public string ComparisonId
        {
            set { this._comparisonId = value; }
            get { return this._comparisonId; }
        }
        [DataMember]
        public string CaseId
        {
            set { this._caseId = value; }
            get { return this._caseId; }
        }
        [DataMember]
        public string GradeId
        {
            set { this._gradeId = value; }
            get { return this._gradeId; }
        }
        [DataMember]
        public string AppraisalId
        {
            set { this._appraisalId = value; }
            get { return this._appraisalId; }
        }
        [DataMember]
        public DateTime AppraisalDate
        {
            set { this._appraisalDate = value; }
            get { return this._appraisalDate; }
        }
        [DataMember]
        public int AppraisalScore
        {
            set { this._appraisalScore = value; }
            get { return this._appraisalScore; }
        }
        [DataMember]
        public string AppraisalGrade
        {
            set { this._appraisalGrade = value; }
            get { return this._appraisalGrade; }
        }
        /// <summary>
        /// bi_pgys and bi_pgysid serve as their own contract member names, so serialized data uses
        /// exactly these lower-case spellings.
        /// </summary>
        [DataMember]
        public string bi_pgys
        {
            set { this._bi_pgys = value; }
            get { return this._bi_pgys; }
        }
        [DataMember]
        public string bi_pgysid
        {
            set { this._bi_pgysid = value; }
            get { return this._bi_pgysid; }
        }
        [DataMember]
        public int PriceIndex
        {
            set { this._priceIndex = value; }
            get { return this._priceIndex; }
        }
        [DataMember]
        public int Adjustment
        {
            set { this._adjustment = value; }
            get { return this._adjustment; }
        }
        [DataMember]
        public int Coefficient
        {
            set { this._coefficient = value; }
            get { return this._coefficient; }
        }
        [DataMember]
        public int Variance
        {
            set { this._variance = value; }
            get { return this._variance; }
        }
        [DataMember]
        public int ScoreFactor
        {
            set { this._scoreFactor = value; }
            get { return this._scoreFactor; }
        }
        [DataMember]
        public int MinorFactor
        {
            set { this._minorFactor = value; }
            get { return this._minorFactor; }
        }
        [DataMember]
        public int Capacity
        {
            set { this._capacity = value; }
            get { return this._capacity; }
        }
        /// <summary>
        /// bi_cyzy likewise goes on the wire under this exact name and holds whatever int is
        /// assigned, with no range check.
        /// </summary>
        [DataMember]
        public int bi_cyzy
        {
            set { this._bi_cyzy = value; }
            get { return this._bi_cyzy; }
        }
        [DataMember]
        public int JudgmentAdjustment
        {
            set { this._judgmentAdjustment = value; }
            get { return this._judgmentAdjustment; }
        }
        [DataMember]
        public int EffectiveLevel
        {
            set { this._effectiveLevel = value; }
            get { return this._effectiveLevel; }
        }
        [DataMember]
        public DateTime NextAppraisalDate
        {
            set { this._nextAppraisalDate = value; }
            get { return this._nextAppraisalDate; }
        }
        [DataMember]
        public string Remarks
        {
            set { this._remarks = value; }
            get { return this._remarks; }
        }
        [DataMember]
        public string UnitId
        {
            set { this._unitId = value; }
            get { return this._unitId; }
        }
        [DataMember]
        public byte Status
        {
            set { this._status = value; }
            get { return this._status; }
        }
        /// <summary>
        /// No setter here touches last_modified, so it changes only when calling code assigns it
        /// explicitly.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { this._last_modified = value; }
            get { return this._last_modified; }
        }

    }
}
