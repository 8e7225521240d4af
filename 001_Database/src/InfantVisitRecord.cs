/*
 * Holds one infant visit record as a flat, serializable data object. It stores two ages split into
 * year and month bytes, a visit count, five yes/no flags and a note. Each [DataMember] property is
 * a direct getter and setter over its own field, so nothing is computed, normalized or
 * cross-checked, and members may be set in any order. Numeric fields start from
 * DefaultValue.DefaultValueForByte, and the flags start false.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class InfantVisitRecord
    {
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _fileId = string.Empty;
        /// <summary>
        /// Each age is kept as a separate years byte and months byte, and the class never
        /// normalizes them. For example, years 1 and months 14 are stored as given and are not
        /// turned into 2 years 2 months, so any conversion to total months (1*12+14 = 26) is up to
        /// the caller.
        /// </summary>
        private byte _firstSubmitYears = DefaultValue.DefaultValueForByte;
        private byte _firstSubmitMonths = DefaultValue.DefaultValueForByte;
        private byte _replySubmitYears = DefaultValue.DefaultValueForByte;
        private byte _replySubmitMonths = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A byte, so counts above 255 cannot be stored without an explicit cast.
        /// </summary>
        private byte _deliveredVisitCount = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// These five flags are independent. For example, ReplyConfirmed can be true while
        /// ExamCompleted is false.
        /// </summary>
        private bool _examCompleted = false;
        private bool _replyConfirmed = false;
        private bool _vaccineGiven = false;
        private bool _homeVisitDone = false;
        private bool _anemiaRisk = false;
        private string _recordNote = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// DataContractSerializer bypasses this constructor, so members absent from the data come
        /// back as 0, false, null or DateTime.MinValue.
        /// </summary>
        public InfantVisitRecord()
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
        public byte FirstSubmitYears
        {
            get { return _firstSubmitYears; }
            set { _firstSubmitYears = value; }
        }
        [DataMember]
        public byte FirstSubmitMonths
        {
            get { return _firstSubmitMonths; }
            set { _firstSubmitMonths = value; }
        }
        [DataMember]
        public byte ReplySubmitYears
        {
            get { return _replySubmitYears; }
            set { _replySubmitYears = value; }
        }
        [DataMember]
        public byte ReplySubmitMonths
        {
            get { return _replySubmitMonths; }
            set { _replySubmitMonths = value; }
        }
        [DataMember]
        public byte DeliveredVisitCount
        {
            get { return _deliveredVisitCount; }
            set { _deliveredVisitCount = value; }
        }
        [DataMember]
        public bool ExamCompleted
        {
            get { return _examCompleted; }
            set { _examCompleted = value; }
        }
        [DataMember]
        public bool ReplyConfirmed
        {
            get { return _replyConfirmed; }
            set { _replyConfirmed = value; }
        }
        [DataMember]
        public bool VaccineGiven
        {
            get { return _vaccineGiven; }
            set { _vaccineGiven = value; }
        }
        [DataMember]
        public bool HomeVisitDone
        {
            get { return _homeVisitDone; }
            set { _homeVisitDone = value; }
        }
        [DataMember]
        public bool AnemiaRisk
        {
            get { return _anemiaRisk; }
            set { _anemiaRisk = value; }
        }
        [DataMember]
        public string RecordNote
        {
            get { return _recordNote; }
            set { _recordNote = value; }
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
            // Not refreshed on other changes. Callers set it.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
