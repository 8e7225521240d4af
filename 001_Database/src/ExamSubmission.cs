/*
 * Holds one exam report submission for a kindergarten as a plain data-contract object, with no
 * logic linking its values. Fifteen private fields each sit behind a public get/set property
 * marked [DataMember]. Callers fill the properties and pass the object to
 * DataContractSerializer-based serialization, which writes and reads each member under its
 * property name.
 */
using System;
using eroStandComm;
using System.Data.SqlClient;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in, so only [DataMember] members are sent. No
    /// attribute sets Name, so each property name is also its wire name. Renaming a property breaks
    /// any peer that still reads the old name.
    /// </summary>
    [DataContract]
    public class ExamSubmission
    {
        /// <summary>
        /// These initializers run on new ExamSubmission(). DataContractSerializer builds objects
        /// without running constructors or field initializers, though. A string member missing from
        /// incoming data therefore comes back null, not empty, and readers must allow for both.
        /// </summary>
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _kindergartenId = string.Empty;
        private string _kindergartenCode = string.Empty;
        private string _kindergartenName = string.Empty;
        private string _year = string.Empty;
        private string _campus = string.Empty;
        private string _term = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so an unset time is the shared
        /// DefaultValue.DefaultValueForNullDate. Test for that constant, not default(DateTime).
        /// Changing the constant changes the starting value of every date field built this way.
        /// </summary>
        private DateTime _reportedAt = DefaultValue.DefaultValueForNullDate;
        private int _examineeCount = DefaultValue.DefaultValueForInt;
        private string _reporterName = string.Empty;
        private string _submissionName = string.Empty;
        private string _submissionAddress = string.Empty;
        /// <summary>
        /// Status is a byte, so any status code stored here must fit 0 to 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;

        public ExamSubmission() { }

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
        public string KindergartenId
        {
            get { return _kindergartenId; }
            set { _kindergartenId = value; }
        }
        [DataMember]
        public string KindergartenCode
        {
            get { return _kindergartenCode; }
            set { _kindergartenCode = value; }
        }
        [DataMember]
        public string KindergartenName
        {
            get { return _kindergartenName; }
            set { _kindergartenName = value; }
        }
        [DataMember]
        public string Year
        {
            get { return _year; }
            set { _year = value; }
        }
        [DataMember]
        public string Campus
        {
            get { return _campus; }
            set { _campus = value; }
        }
        [DataMember]
        public string Term
        {
            get { return _term; }
            set { _term = value; }
        }
        [DataMember]
        public DateTime ReportedAt
        {
            get { return _reportedAt; }
            set { _reportedAt = value; }
        }
        [DataMember]
        public int ExamineeCount
        {
            get { return _examineeCount; }
            set { _examineeCount = value; }
        }
        [DataMember]
        public string ReporterName
        {
            get { return _reporterName; }
            set { _reporterName = value; }
        }
        [DataMember]
        public string SubmissionName
        {
            get { return _submissionName; }
            set { _submissionName = value; }
        }
        [DataMember]
        public string SubmissionAddress
        {
            get { return _submissionAddress; }
            set { _submissionAddress = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
    }
}
