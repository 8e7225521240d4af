/*
 * Holds one appraisal score sheet as a passive data contract. It has twenty-five private fields,
 * each wrapped by a public get/set property marked DataMember. Ten separate int scores sit beside
 * a total, a grade, the score dates and the identifying strings. No method combines or checks
 * these values, so consistency between them is the caller's job. Strings start empty and other
 * fields start from DefaultValue constants, but only when the object is created with new.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Only DataMember properties are serialized, and every property carries that mark. With no
    /// Name or Order given, the property names themselves are the wire names, written in
    /// alphabetical order. Renaming one breaks reading of data already serialized.
    /// </summary>
    [DataContractAttribute]
    public class AppraisalScoreSheet
    {
        #region 成员变量
        /// <summary>
        /// Initializers only apply to objects built with new. DataContractSerializer creates
        /// instances without running them, so a string member absent from the payload comes back
        /// null rather than empty.
        /// </summary>
        string _userId = string.Empty;
        string _detailId = string.Empty;
        string _caseId = string.Empty;
        string _gradeId = string.Empty;
        string _appraisalId = string.Empty;
        /// <summary>
        /// Dates begin at DefaultValue.DefaultValueForNullDate for new objects, but at
        /// default(DateTime) after deserialization when the member is absent. Comparisons meant to
        /// detect an unset ScoreDate or NextScoreDate must cover both.
        /// </summary>
        DateTime _scoreDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// ScoreTotal is stored independently of the ten scores below, not summed from them. If
        /// AgeScore through QualityScore are 5 each, ScoreTotal stays at whatever was last assigned
        /// until a caller sets it to 50.
        /// </summary>
        int _scoreTotal = DefaultValue.DefaultValueForInt;
        string _scoreGrade = string.Empty;
        /// <summary>
        /// dd_pgys and dd_pgysid keep these lower-case names as contract member names, so payloads
        /// must use the same spellings.
        /// </summary>
        string _dd_pgys = string.Empty;
        string _dd_pgysid = string.Empty;
        int _ageScore = DefaultValue.DefaultValueForInt;
        int _locationScore = DefaultValue.DefaultValueForInt;
        int _viewScore = DefaultValue.DefaultValueForInt;
        int _trafficScore = DefaultValue.DefaultValueForInt;
        int _layoutScore = DefaultValue.DefaultValueForInt;
        int _facilityScore = DefaultValue.DefaultValueForInt;
        int _convenienceScore = DefaultValue.DefaultValueForInt;
        int _capacityScore = DefaultValue.DefaultValueForInt;
        int _activityScore = DefaultValue.DefaultValueForInt;
        int _qualityScore = DefaultValue.DefaultValueForInt;
        DateTime _nextScoreDate = DefaultValue.DefaultValueForNullDate;
        string _remarks = string.Empty;
        string _unitId = string.Empty;
        /// <summary>
        /// Status is a byte, so values from int sources need an explicit cast and must stay within
        /// 0 to 255.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion
        /// <summary>
        /// The explicit parameterless constructor keeps new AppraisalScoreSheet() available even if
        /// other constructors are added.
        /// </summary>
        public AppraisalScoreSheet() { }
        [DataMember]
        public string UserId
        {
            set { this._userId = value; }
            get { return this._userId; }
        }
        [DataMember]
        public string DetailId
        {
            set { this._detailId = value; }
            get { return this._detailId; }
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
        public DateTime ScoreDate
        {
            set { this._scoreDate = value; }
            get { return this._scoreDate; }
        }
        [DataMember]
        public int ScoreTotal
        {
            set { this._scoreTotal = value; }
            get { return this._scoreTotal; }
        }
        [DataMember]
        public string ScoreGrade
        {
            set { this._scoreGrade = value; }
            get { return this._scoreGrade; }
        }
        [DataMember]
        public string dd_pgys
        {
            set { this._dd_pgys = value; }
            get { return this._dd_pgys; }
        }
        [DataMember]
        public string dd_pgysid
        {
            set { this._dd_pgysid = value; }
            get { return this._dd_pgysid; }
        }
        [DataMember]
        public int AgeScore
        {
            set { this._ageScore = value; }
            get { return this._ageScore; }
        }
        [DataMember]
        public int LocationScore
        {
            set { this._locationScore = value; }
            get { return this._locationScore; }
        }
        [DataMember]
        public int ViewScore
        {
            set { this._viewScore = value; }
            get { return this._viewScore; }
        }
        [DataMember]
        public int TrafficScore
        {
            set { this._trafficScore = value; }
            get { return this._trafficScore; }
        }
        [DataMember]
        public int LayoutScore
        {
            set { this._layoutScore = value; }
            get { return this._layoutScore; }
        }
        [DataMember]
        public int FacilityScore
        {
            set { this._facilityScore = value; }
            get { return this._facilityScore; }
        }
        [DataMember]
        public int ConvenienceScore
        {
            set { this._convenienceScore = value; }
            get { return this._convenienceScore; }
        }
        [DataMember]
        public int CapacityScore
        {
            set { this._capacityScore = value; }
            get { return this._capacityScore; }
        }
        [DataMember]
        public int ActivityScore
        {
            set { this._activityScore = value; }
            get { return this._activityScore; }
        }
        [DataMember]
        public int QualityScore
        {
            set { this._qualityScore = value; }
            get { return this._qualityScore; }
        }
        [DataMember]
        public DateTime NextScoreDate
        {
            set { this._nextScoreDate = value; }
            get { return this._nextScoreDate; }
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
        /// last_modified is never updated by this class, so it reflects only what calling code last
        /// assigned.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { this._last_modified = value; }
            get { return this._last_modified; }
        }

    }
}
