/*
 * Holds one abnormal-assessment reminder record as a data-contract object that the
 * DataContractSerializer can read and write. It records who reported the reminder and when, a set
 * of protection and restriction flags, and separate review and check stages. Each of those stages
 * has its own flag, time and person, and every [DataMember] property only reads or writes its own
 * field. No setter changes any other member, so marking a stage done does not fill in its time or
 * person.
 */
using System;

using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 病人护理评估-评估异常提醒信息
    /// </summary>
    [DataContract]
    public class NursingSafetyReview
    {
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _checkId = string.Empty;
        /// <summary>
        /// ReportTime starts at DefaultValue.DefaultValueForNullDate until a caller sets it.
        /// </summary>
        private DateTime _reportTime = DefaultValue.DefaultValueForNullDate;
        private string _reporter = string.Empty;
        /// <summary>
        /// sbrid is an opaque string kept alongside Reporter.
        /// </summary>
        private string _sbrid = string.Empty;
        /// <summary>
        /// The flags are initialized to false, which matches default(bool). A flag missing from
        /// deserialized data therefore reads the same as on a newly constructed instance, unlike
        /// the strings and dates.
        /// </summary>
        private bool _protectionRequired = false;
        private bool _protectionSkinCare = false;
        private bool _protectionFallPrevention = false;
        private bool _protectionMonitoring = false;
        private bool _protectionRespiratory = false;
        private bool _protectionBed = false;
        private bool _protectionNeckFixation = false;
        private bool _protectionTubeCare = false;
        private bool _protectionPositionChange = false;
        /// <summary>
        /// This free-text value sits beside the protection flags and is independent of them.
        /// Setting it does not set any flag.
        /// </summary>
        private string _protectionOther = string.Empty;
        /// <summary>
        /// The restriction flags and RestrictionOther are separate from the protection group, so
        /// any mix of them can be true at once.
        /// </summary>
        private bool _restrictionCatheter = false;
        private bool _restrictionIvLine = false;
        private bool _restrictionDrug = false;
        private bool _restrictionSpecial = false;
        private bool _restrictionSideRail = false;
        private string _restrictionOther = string.Empty;
        /// <summary>
        /// Reviewed is a plain flag. It stays separate from ReviewTime and Reviewer, so a record
        /// can be marked reviewed while those members keep their start values.
        /// </summary>
        private bool _reviewed = false;
        private string _reviewOpinion = string.Empty;
        private DateTime _reviewTime = DefaultValue.DefaultValueForNullDate;
        private string _reviewer = string.Empty;
        /// <summary>
        /// shrid is an opaque string kept alongside Reviewer.
        /// </summary>
        private string _shrid = string.Empty;
        /// <summary>
        /// The check stage is independent of the review stage. Nothing requires Reviewed to be true
        /// before Checked is set.
        /// </summary>
        private bool _checked = false;
        private DateTime _checkTime = DefaultValue.DefaultValueForNullDate;
        private string _checkReason = string.Empty;
        private string _checkSituation = string.Empty;
        private string _inspector = string.Empty;
        /// <summary>
        /// jc_ryid is an opaque string kept alongside Inspector.
        /// </summary>
        private string _jc_ryid = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// A byte, so it holds only 0 to 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }
        [DataMember]
        public string CheckId
        {
            get { return _checkId; }
            set { _checkId = value; }
        }
        [DataMember]
        public DateTime ReportTime
        {
            get { return _reportTime; }
            set { _reportTime = value; }
        }
        [DataMember]
        public string Reporter
        {
            get { return _reporter; }
            set { _reporter = value; }
        }
        [DataMember]
        public string sbrid
        {
            get { return _sbrid; }
            set { _sbrid = value; }
        }
        /// <summary>
        /// ProtectionRequired is not computed from the specific protection flags. It can be false
        /// while some of them are true, and the reverse.
        /// </summary>
        [DataMember]
        public bool ProtectionRequired
        {
            get { return _protectionRequired; }
            set { _protectionRequired = value; }
        }
        [DataMember]
        public bool ProtectionSkinCare
        {
            get { return _protectionSkinCare; }
            set { _protectionSkinCare = value; }
        }
        [DataMember]
        public bool ProtectionFallPrevention
        {
            get { return _protectionFallPrevention; }
            set { _protectionFallPrevention = value; }
        }
        [DataMember]
        public bool ProtectionMonitoring
        {
            get { return _protectionMonitoring; }
            set { _protectionMonitoring = value; }
        }
        [DataMember]
        public bool ProtectionRespiratory
        {
            get { return _protectionRespiratory; }
            set { _protectionRespiratory = value; }
        }
        [DataMember]
        public bool ProtectionBed
        {
            get { return _protectionBed; }
            set { _protectionBed = value; }
        }
        [DataMember]
        public bool ProtectionNeckFixation
        {
            get { return _protectionNeckFixation; }
            set { _protectionNeckFixation = value; }
        }
        [DataMember]
        public bool ProtectionTubeCare
        {
            get { return _protectionTubeCare; }
            set { _protectionTubeCare = value; }
        }
        [DataMember]
        public bool ProtectionPositionChange
        {
            get { return _protectionPositionChange; }
            set { _protectionPositionChange = value; }
        }
        /// <summary>
        /// The setter accepts null and stores it, replacing the string.Empty start value.
        /// </summary>
        [DataMember]
        public string ProtectionOther
        {
            get { return _protectionOther; }
            set { _protectionOther = value; }
        }
        [DataMember]
        public bool RestrictionCatheter
        {
            get { return _restrictionCatheter; }
            set { _restrictionCatheter = value; }
        }
        [DataMember]
        public bool RestrictionIvLine
        {
            get { return _restrictionIvLine; }
            set { _restrictionIvLine = value; }
        }
        [DataMember]
        public bool RestrictionDrug
        {
            get { return _restrictionDrug; }
            set { _restrictionDrug = value; }
        }
        [DataMember]
        public bool RestrictionSpecial
        {
            get { return _restrictionSpecial; }
            set { _restrictionSpecial = value; }
        }
        [DataMember]
        public bool RestrictionSideRail
        {
            get { return _restrictionSideRail; }
            set { _restrictionSideRail = value; }
        }
        [DataMember]
        public string RestrictionOther
        {
            get { return _restrictionOther; }
            set { _restrictionOther = value; }
        }
        /// <summary>
        /// Setting this to true leaves ReviewTime, Reviewer and ReviewOpinion unchanged.
        /// </summary>
        [DataMember]
        public bool Reviewed
        {
            get { return _reviewed; }
            set { _reviewed = value; }
        }
        [DataMember]
        public string ReviewOpinion
        {
            get { return _reviewOpinion; }
            set { _reviewOpinion = value; }
        }
        /// <summary>
        /// A date that was never assigned reads back as DefaultValue.DefaultValueForNullDate, not
        /// as null.
        /// </summary>
        [DataMember]
        public DateTime ReviewTime
        {
            get { return _reviewTime; }
            set { _reviewTime = value; }
        }
        [DataMember]
        public string Reviewer
        {
            get { return _reviewer; }
            set { _reviewer = value; }
        }
        /// <summary>
        /// The lowercase name is used as-is for the contract member name, and matching is
        /// case-sensitive.
        /// </summary>
        [DataMember]
        public string shrid
        {
            get { return _shrid; }
            set { _shrid = value; }
        }
        /// <summary>
        /// Like Reviewed, this flag does not fill in CheckTime or Inspector.
        /// </summary>
        [DataMember]
        public bool Checked
        {
            get { return _checked; }
            set { _checked = value; }
        }
        [DataMember]
        public DateTime CheckTime
        {
            get { return _checkTime; }
            set { _checkTime = value; }
        }
        [DataMember]
        public string CheckReason
        {
            get { return _checkReason; }
            set { _checkReason = value; }
        }
        [DataMember]
        public string CheckSituation
        {
            get { return _checkSituation; }
            set { _checkSituation = value; }
        }
        [DataMember]
        public string Inspector
        {
            get { return _inspector; }
            set { _inspector = value; }
        }
        /// <summary>
        /// The contract member name is exactly jc_ryid.
        /// </summary>
        [DataMember]
        public string jc_ryid
        {
            get { return _jc_ryid; }
            set { _jc_ryid = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// Nothing in this class updates this timestamp automatically, so it reflects only what the
        /// caller last assigned.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
