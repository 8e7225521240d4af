/*
 * Holds one delivery record as a flat, serializable data object keyed by user, record and file
 * ids. Each [DataMember] property reads and writes its own private field with no validation or
 * side effects, so properties can be set in any order. Dates start from
 * DefaultValue.DefaultValueForNullDate, strings start as empty, and Status starts from
 * DefaultValue.DefaultValueForByte.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class DeliveryRecord
    {
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _fileId = string.Empty;
        private DateTime _statusDate = DefaultValue.DefaultValueForNullDate;
        private string _destination = string.Empty;
        private string _fetalPosition = string.Empty;
        /// <summary>
        /// Birth date and time are held in one DateTime, separate from StatusDate. Neither value is
        /// derived from the other.
        /// </summary>
        private DateTime _birthDateTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// MotherInfo, BabyInfo and BloodInfo are free text. This class imposes no structure or
        /// format on them.
        /// </summary>
        private string _motherInfo = string.Empty;
        private string _babyInfo = string.Empty;
        private string _bloodInfo = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Deserialization through DataContractSerializer skips this constructor and the
        /// initializers, so absent members come back as null or DateTime.MinValue rather than the
        /// defaults above.
        /// </summary>
        public DeliveryRecord()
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
        public DateTime StatusDate
        {
            get { return _statusDate; }
            set { _statusDate = value; }
        }
        [DataMember]
        public string Destination
        {
            get { return _destination; }
            set { _destination = value; }
        }
        [DataMember]
        public string FetalPosition
        {
            get { return _fetalPosition; }
            set { _fetalPosition = value; }
        }
        [DataMember]
        public DateTime BirthDateTime
        {
            get { return _birthDateTime; }
            set { _birthDateTime = value; }
        }
        [DataMember]
        public string MotherInfo
        {
            get { return _motherInfo; }
            set { _motherInfo = value; }
        }
        [DataMember]
        public string BabyInfo
        {
            get { return _babyInfo; }
            set { _babyInfo = value; }
        }
        [DataMember]
        public string BloodInfo
        {
            get { return _bloodInfo; }
            set { _bloodInfo = value; }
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
            // Not refreshed automatically when other properties change. Callers set it themselves.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
