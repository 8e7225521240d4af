/*
 * Holds one follow-up record as a flat, serializable data object. It combines a contact method,
 * day counts, yes/no findings with their detail fields, a weight, a reply date, outcome flags and
 * free-text notes. Each [DataMember] property is a plain getter and setter over its own field, so
 * the class enforces no relationship between members and needs no call order. Booleans start
 * false, strings start empty, and numbers and dates start from the DefaultValue constants. Any
 * rule linking a flag to its detail field is therefore left to the code that fills or reads the
 * record.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class FollowUpRecord5
    {
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _fileId = string.Empty;
        private string _contactMethod = string.Empty;
        /// <summary>
        /// The day counts are plain ints, so negative values are accepted. They start at
        /// DefaultValue.DefaultValueForInt rather than 0.
        /// </summary>
        private int _symptomDays = DefaultValue.DefaultValueForInt;
        private int _medicationDays = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Several flags have a companion field: ContactOutcome with ContactOutcomeDetails,
        /// ExamResult with ExamResultDetails, ReplyRequired with ReplyDate, HasTreatmentPlan with
        /// TreatmentPlan, and OtherCondition with OtherConditionDetails. These pairs are stored
        /// independently. Setting a flag to false leaves its details in place, so readers must
        /// check the flag before trusting the detail.
        /// </summary>
        private bool _contactOutcome = false;
        private string _contactOutcomeDetails = string.Empty;
        private bool _examResult = false;
        private string _examResultDetails = string.Empty;
        /// <summary>
        /// A double with no unit or range check. It starts from DefaultValue.DefaultValueForDouble,
        /// so an unset weight should be detected with that constant.
        /// </summary>
        private double _followUpWeight = DefaultValue.DefaultValueForDouble;
        private bool _replyRequired = false;
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForNullDate and is not tied to _replyRequired. A
        /// record can hold a date while ReplyRequired is false.
        /// </summary>
        private DateTime _replyDate = DefaultValue.DefaultValueForNullDate;
        private bool _hasTreatmentPlan = false;
        private string _treatmentPlan = string.Empty;
        private bool _otherCondition = false;
        private string _otherConditionDetails = string.Empty;
        /// <summary>
        /// These six outcome flags are separate bools. Any combination can be stored, including
        /// several true at once.
        /// </summary>
        private bool _revisitNeeded = false;
        private bool _referred = false;
        private bool _relocated = false;
        private bool _refusedTreatment = false;
        private bool _hospitalized = false;
        private bool _dropped = false;
        /// <summary>
        /// Question, Opinion and Note are free text with no length or format rule here.
        /// </summary>
        private string _question = string.Empty;
        private string _opinion = string.Empty;
        private string _note = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// DataContractSerializer does not call this constructor when deserializing. Members
        /// missing from the data therefore stay null, 0, false or DateTime.MinValue rather than
        /// taking the initial values above.
        /// </summary>
        public FollowUpRecord5()
        {
        }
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
        public string FileId
        {
            get { return _fileId; }
            set { _fileId = value; }
        }
        [DataMember]
        public string ContactMethod
        {
            get { return _contactMethod; }
            set { _contactMethod = value; }
        }
        [DataMember]
        public int SymptomDays
        {
            get { return _symptomDays; }
            set { _symptomDays = value; }
        }
        [DataMember]
        public int MedicationDays
        {
            get { return _medicationDays; }
            set { _medicationDays = value; }
        }
        [DataMember]
        public bool ContactOutcome
        {
            get { return _contactOutcome; }
            set { _contactOutcome = value; }
        }
        [DataMember]
        public string ContactOutcomeDetails
        {
            get { return _contactOutcomeDetails; }
            set { _contactOutcomeDetails = value; }
        }
        [DataMember]
        public bool ExamResult
        {
            get { return _examResult; }
            set { _examResult = value; }
        }
        [DataMember]
        public string ExamResultDetails
        {
            get { return _examResultDetails; }
            set { _examResultDetails = value; }
        }
        [DataMember]
        public double FollowUpWeight
        {
            get { return _followUpWeight; }
            set { _followUpWeight = value; }
        }
        [DataMember]
        public bool ReplyRequired
        {
            get { return _replyRequired; }
            set { _replyRequired = value; }
        }
        [DataMember]
        public DateTime ReplyDate
        {
            get { return _replyDate; }
            set { _replyDate = value; }
        }
        [DataMember]
        public bool HasTreatmentPlan
        {
            get { return _hasTreatmentPlan; }
            set { _hasTreatmentPlan = value; }
        }
        [DataMember]
        public string TreatmentPlan
        {
            get { return _treatmentPlan; }
            set { _treatmentPlan = value; }
        }
        [DataMember]
        public bool OtherCondition
        {
            get { return _otherCondition; }
            set { _otherCondition = value; }
        }
        [DataMember]
        public string OtherConditionDetails
        {
            get { return _otherConditionDetails; }
            set { _otherConditionDetails = value; }
        }
        [DataMember]
        public bool RevisitNeeded
        {
            get { return _revisitNeeded; }
            set { _revisitNeeded = value; }
        }
        [DataMember]
        public bool Referred
        {
            get { return _referred; }
            set { _referred = value; }
        }
        [DataMember]
        public bool Relocated
        {
            get { return _relocated; }
            set { _relocated = value; }
        }
        [DataMember]
        public bool RefusedTreatment
        {
            get { return _refusedTreatment; }
            set { _refusedTreatment = value; }
        }
        [DataMember]
        public bool Hospitalized
        {
            get { return _hospitalized; }
            set { _hospitalized = value; }
        }
        [DataMember]
        public bool Dropped
        {
            get { return _dropped; }
            set { _dropped = value; }
        }
        [DataMember]
        public string Question
        {
            get { return _question; }
            set { _question = value; }
        }
        [DataMember]
        public string Opinion
        {
            get { return _opinion; }
            set { _opinion = value; }
        }
        [DataMember]
        public string Note
        {
            get { return _note; }
            set { _note = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            // Plain storage. No other setter updates it, so callers must set it after editing the
            // record.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
