/*
 * Holds a set of nursing assessment detail values as a data-contract object. Each private field is
 * exposed through one [DataMember] property that only reads or writes it, with no validation or
 * derived values. It carries the same UserId, AssessmentId, CheckId and GroupId members as
 * NursingAssessment, but nothing in this class links the two. Strings start empty, and numbers,
 * the byte and the date start from DefaultValue constants.
 */
using System;

using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 病人护理评估信息-产后评估
    /// </summary>
    [DataContract]
    public class NursingAssessmentDetail
    {
        private string _userId = string.Empty;
        private string _assessmentId = string.Empty;
        private string _checkId = string.Empty;
        private string _groupId = string.Empty;
        private string _diagnosis = string.Empty;
        /// <summary>
        /// PartCount is the only integer here, and it starts at DefaultValue.DefaultValueForInt.
        /// </summary>
        private int _partCount = DefaultValue.DefaultValueForInt;
        private decimal _mobilityRange = DefaultValue.DefaultValueForDecimal;
        private string _category = string.Empty;
        private string _assistance = string.Empty;
        private string _sleepStatus = string.Empty;
        private string _painScore = string.Empty;
        /// <summary>
        /// pn_liang is a decimal, unlike the similarly named el_liang, which is a string.
        /// </summary>
        private decimal _pn_liang = DefaultValue.DefaultValueForDecimal;
        private string _drainageRecord = string.Empty;
        private string _reflexState = string.Empty;
        private string _emotion = string.Empty;
        /// <summary>
        /// el_liang is text, so no numeric format is enforced on it.
        /// </summary>
        private string _el_liang = string.Empty;
        private string _activityStatus = string.Empty;
        private string _eatingStatus = string.Empty;
        private string _remarks = string.Empty;
        private string _unitId = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// No setter updates this timestamp automatically.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string AssessmentId
        {
            get { return _assessmentId; }
            set { _assessmentId = value; }
        }
        [DataMember]
        public string CheckId
        {
            get { return _checkId; }
            set { _checkId = value; }
        }
        [DataMember]
        public string GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }
        [DataMember]
        public string Diagnosis
        {
            get { return _diagnosis; }
            set { _diagnosis = value; }
        }
        /// <summary>
        /// The setter stores any int, including negative values.
        /// </summary>
        [DataMember]
        public int PartCount
        {
            get { return _partCount; }
            set { _partCount = value; }
        }
        [DataMember]
        public decimal MobilityRange
        {
            get { return _mobilityRange; }
            set { _mobilityRange = value; }
        }
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }
        [DataMember]
        public string Assistance
        {
            get { return _assistance; }
            set { _assistance = value; }
        }
        [DataMember]
        public string SleepStatus
        {
            get { return _sleepStatus; }
            set { _sleepStatus = value; }
        }
        /// <summary>
        /// The pain score is text, so no numeric range is checked.
        /// </summary>
        [DataMember]
        public string PainScore
        {
            get { return _painScore; }
            set { _painScore = value; }
        }
        /// <summary>
        /// This member is serialized as a decimal under the name pn_liang, exactly as written.
        /// </summary>
        [DataMember]
        public decimal pn_liang
        {
            get { return _pn_liang; }
            set { _pn_liang = value; }
        }
        [DataMember]
        public string DrainageRecord
        {
            get { return _drainageRecord; }
            set { _drainageRecord = value; }
        }
        [DataMember]
        public string ReflexState
        {
            get { return _reflexState; }
            set { _reflexState = value; }
        }
        [DataMember]
        public string Emotion
        {
            get { return _emotion; }
            set { _emotion = value; }
        }
        /// <summary>
        /// The member name is kept as written, and the setter accepts null.
        /// </summary>
        [DataMember]
        public string el_liang
        {
            get { return _el_liang; }
            set { _el_liang = value; }
        }
        [DataMember]
        public string ActivityStatus
        {
            get { return _activityStatus; }
            set { _activityStatus = value; }
        }
        [DataMember]
        public string EatingStatus
        {
            get { return _eatingStatus; }
            set { _eatingStatus = value; }
        }
        [DataMember]
        public string Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        /// <summary>
        /// A byte, so it holds only 0 to 255.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// If the incoming data omits this member, deserialization leaves it at DateTime.MinValue
        /// rather than DefaultValueForNullDate.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
