/*
 * Holds a single examination item result as a data-contract object. It carries identifiers for the
 * user, record, exam and item, the item's name and code, result and score text, and an incomplete
 * marker with its reason. It also records the examiner, the exam time, an active marker and an
 * assessment. Fourteen private fields sit behind [DataMember] get/set properties, with no logic
 * between them.
 */
using System;
using eroStandComm;
using System.Data.SqlClient;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class sj_jtet_tzjc_jg
    {
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _examId = string.Empty;
        private string _itemId = string.Empty;
        private string _itemName = string.Empty;
        private string _itemCode = string.Empty;
        private string _examResult = string.Empty;
        /// <summary>
        /// ExamResult and ActualScore are stored as strings. Numeric comparison or arithmetic
        /// therefore needs parsing first, and must handle an empty string (new objects) or null
        /// (members absent from deserialized data).
        /// </summary>
        private string _actualScore = string.Empty;
        /// <summary>
        /// IsIncomplete and IncompleteReason are independent. Setting the bool to false leaves any
        /// reason text in place.
        /// </summary>
        private bool _isIncomplete = false;
        private string _incompleteReason = string.Empty;
        private string _examiner = string.Empty;
        private DateTime _examTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// IsActive starts false both for new objects and for deserialized ones missing the member.
        /// </summary>
        private bool _isActive = false;
        private string _resultAssessment = string.Empty;

        public sj_jtet_tzjc_jg() { }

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
        public string ExamId
        {
            get { return _examId; }
            set { _examId = value; }
        }
        [DataMember]
        public string ItemId
        {
            get { return _itemId; }
            set { _itemId = value; }
        }
        [DataMember]
        public string ItemName
        {
            get { return _itemName; }
            set { _itemName = value; }
        }
        [DataMember]
        public string ItemCode
        {
            get { return _itemCode; }
            set { _itemCode = value; }
        }
        [DataMember]
        public string ExamResult
        {
            get { return _examResult; }
            set { _examResult = value; }
        }
        [DataMember]
        public string ActualScore
        {
            get { return _actualScore; }
            set { _actualScore = value; }
        }
        [DataMember]
        public bool IsIncomplete
        {
            get { return _isIncomplete; }
            set { _isIncomplete = value; }
        }
        [DataMember]
        public string IncompleteReason
        {
            get { return _incompleteReason; }
            set { _incompleteReason = value; }
        }
        [DataMember]
        public string Examiner
        {
            get { return _examiner; }
            set { _examiner = value; }
        }
        [DataMember]
        public DateTime ExamTime
        {
            get { return _examTime; }
            set { _examTime = value; }
        }
        [DataMember]
        public bool IsActive
        {
            get { return _isActive; }
            set { _isActive = value; }
        }
        [DataMember]
        public string ResultAssessment
        {
            get { return _resultAssessment; }
            set { _resultAssessment = value; }
        }
    }
}
