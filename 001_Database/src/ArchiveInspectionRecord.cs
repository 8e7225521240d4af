/*
 * Holds one archive inspection entry as a data contract, built like the cover record: private
 * fields with non-null defaults behind get/set properties marked DataMember, serialized by
 * property name. It shares ArchiveId, dybid, UnitId, Status and the audit fields with that record
 * but has no event id. Its own key is InspectionId, and EventSource is a free string.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the DataMember properties are serialized, and the contract name is the class name since
    /// none is given.
    /// </summary>
    [DataContract]
    public class ArchiveInspectionRecord
    {
        /// <summary>
        /// The serializer skips this constructor and the initializers, so members absent from
        /// incoming data arrive as null, default(DateTime) or 0.
        /// </summary>
        public ArchiveInspectionRecord() { }
        string _inspectionId = string.Empty;

        [DataMember]
        public string InspectionId
        {
            get { return _inspectionId; }
            set { _inspectionId = value; }
        }

        string _archiveId = string.Empty;

        [DataMember]
        public string ArchiveId
        {
            get { return _archiveId; }
            set { _archiveId = value; }
        }

        /// <summary>
        /// EventSource is stored as given; no check ties it to a fixed set of values.
        /// </summary>
        string _eventSource = string.Empty;

        [DataMember]
        public string EventSource
        {
            get { return _eventSource; }
            set { _eventSource = value; }
        }

        /// <summary>
        /// An undated inspection built in code holds DefaultValueForNullDate, so a test for "not
        /// yet dated" must compare against that constant rather than default(DateTime).
        /// </summary>
        DateTime _inspectionDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime InspectionDate
        {
            get { return _inspectionDate; }
            set { _inspectionDate = value; }
        }

        string _inspector = string.Empty;

        [DataMember]
        public string Inspector
        {
            get { return _inspector; }
            set { _inspector = value; }
        }

        /// <summary>
        /// InspectorCode sits alongside the free-text Inspector name; the two are set separately
        /// and nothing keeps them matched.
        /// </summary>
        byte _inspectorCode = DefaultValue.DefaultValueForByte;

        [DataMember]
        public byte InspectorCode
        {
            get { return _inspectorCode; }
            set { _inspectorCode = value; }
        }

        string _printCopy = string.Empty;

        [DataMember]
        public string PrintCopy
        {
            get { return _printCopy; }
            set { _printCopy = value; }
        }

        string _dybid = string.Empty;

        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }

        string _unitId = string.Empty;

        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// Status is a raw byte with no range check, so any value from 0 to 255 is accepted.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;

        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        /// <summary>
        /// The audit groups are plain setters: the caller supplies the date, operator id and name,
        /// and nothing here fills or checks them.
        /// </summary>
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

        string _createdByOperatorId = string.Empty;

        [DataMember]
        public string CreatedByOperatorId
        {
            get { return _createdByOperatorId; }
            set { _createdByOperatorId = value; }
        }

        string _createdByOperatorName = string.Empty;

        [DataMember]
        public string CreatedByOperatorName
        {
            get { return _createdByOperatorName; }
            set { _createdByOperatorName = value; }
        }

        DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }

        string _updatedByOperatorId = string.Empty;

        [DataMember]
        public string UpdatedByOperatorId
        {
            get { return _updatedByOperatorId; }
            set { _updatedByOperatorId = value; }
        }

        string _updatedByOperatorName = string.Empty;

        [DataMember]
        public string UpdatedByOperatorName
        {
            get { return _updatedByOperatorName; }
            set { _updatedByOperatorName = value; }
        }

        DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }

        string _deletedByOperatorId = string.Empty;

        [DataMember]
        public string DeletedByOperatorId
        {
            get { return _deletedByOperatorId; }
            set { _deletedByOperatorId = value; }
        }

        string _deletedByOperatorName = string.Empty;

        [DataMember]
        public string DeletedByOperatorName
        {
            get { return _deletedByOperatorName; }
            set { _deletedByOperatorName = value; }
        }

        /// <summary>
        /// last_modified keeps its lower-case serialized name; renaming it breaks peers that read
        /// the existing contract.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
