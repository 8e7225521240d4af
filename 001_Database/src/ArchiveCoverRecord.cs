/*
 * Holds one archive cover entry as a data contract. Each field starts at a non-null default: empty
 * strings, false flags, and the shared DefaultValue constants for dates and bytes. Each field sits
 * behind a plain get/set property marked DataMember, so the object serializes by property name. No
 * property validates, trims or links to another, and any relationship between ArchiveId, EventId
 * and UnitId is left to callers. The Created, Updated and Deleted groups each pair a date with an
 * operator id and name.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is given, so the contract name is the class name and membership is
    /// opt-in: only the DataMember properties travel, not the private fields.
    /// </summary>
    [DataContract]
    public class ArchiveCoverRecord
    {
        /// <summary>
        /// DataContractSerializer does not call this constructor or run the field initializers when
        /// it reads a record. A member missing from incoming data is therefore left as null,
        /// default(DateTime) or 0 rather than the defaults set here.
        /// </summary>
        public ArchiveCoverRecord() { }
        /// <summary>
        /// Strings start as string.Empty, so a record built in code can be read without null
        /// checks; a deserialized record lacks this guarantee.
        /// </summary>
        string _eventId = string.Empty;

        /// <summary>
        /// The serialized member name comes from the property name, so renaming EventId or any
        /// property here changes the form that peers must match.
        /// </summary>
        [DataMember]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }

        string _archiveId = string.Empty;

        [DataMember]
        public string ArchiveId
        {
            get { return _archiveId; }
            set { _archiveId = value; }
        }

        string _volumeNumber = string.Empty;

        [DataMember]
        public string VolumeNumber
        {
            get { return _volumeNumber; }
            set { _volumeNumber = value; }
        }

        string _abstract = string.Empty;

        [DataMember]
        public string Abstract
        {
            get { return _abstract; }
            set { _abstract = value; }
        }

        /// <summary>
        /// Dates start at the shared DefaultValueForNullDate constant, so code testing for an unset
        /// date on a record built in code must compare against that constant, not
        /// default(DateTime).
        /// </summary>
        DateTime _coverDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime CoverDate
        {
            get { return _coverDate; }
            set { _coverDate = value; }
        }

        string _coverInspector = string.Empty;

        [DataMember]
        public string CoverInspector
        {
            get { return _coverInspector; }
            set { _coverInspector = value; }
        }

        /// <summary>
        /// Byte codes start at DefaultValueForByte, so an unset code equals that constant rather
        /// than necessarily 0.
        /// </summary>
        byte _coverInspectorCode = DefaultValue.DefaultValueForByte;

        [DataMember]
        public byte CoverInspectorCode
        {
            get { return _coverInspectorCode; }
            set { _coverInspectorCode = value; }
        }

        /// <summary>
        /// Flags start false, which equals default(bool), so they hold the same value whether the
        /// record is built here or deserialized.
        /// </summary>
        bool _isReviewed = false;

        [DataMember]
        public bool IsReviewed
        {
            get { return _isReviewed; }
            set { _isReviewed = value; }
        }

        string _reviewerCode = string.Empty;

        [DataMember]
        public string ReviewerCode
        {
            get { return _reviewerCode; }
            set { _reviewerCode = value; }
        }

        string _printCopy = string.Empty;

        [DataMember]
        public string PrintCopy
        {
            get { return _printCopy; }
            set { _printCopy = value; }
        }

        string _dybid = string.Empty;

        /// <summary>
        /// The lower-case name is the serialized member name as it stands; changing its case
        /// changes the contract.
        /// </summary>
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }

        string _reportingUnitName = string.Empty;

        [DataMember]
        public string ReportingUnitName
        {
            get { return _reportingUnitName; }
            set { _reportingUnitName = value; }
        }

        string _reportingUnitId = string.Empty;

        [DataMember]
        public string ReportingUnitId
        {
            get { return _reportingUnitId; }
            set { _reportingUnitId = value; }
        }

        string _reporterName = string.Empty;

        [DataMember]
        public string ReporterName
        {
            get { return _reporterName; }
            set { _reporterName = value; }
        }

        string _reporterPhone = string.Empty;

        [DataMember]
        public string ReporterPhone
        {
            get { return _reporterPhone; }
            set { _reporterPhone = value; }
        }

        DateTime _reportDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime ReportDate
        {
            get { return _reportDate; }
            set { _reportDate = value; }
        }

        string _remarks = string.Empty;

        [DataMember]
        public string Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }

        string _unitId = string.Empty;

        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        byte _status = DefaultValue.DefaultValueForByte;

        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        /// <summary>
        /// Each audit field is an independent setter: nothing here stamps a date or operator or
        /// keeps a date, id and name of one group consistent, so the caller must fill them
        /// together.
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
        /// last_modified is kept apart from UpdatedDate, and this class never syncs the two.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        string _checkAction = string.Empty;

        [DataMember]
        public string CheckAction
        {
            get { return _checkAction; }
            set { _checkAction = value; }
        }

        string _checkActionOther = string.Empty;

        [DataMember]
        public string CheckActionOther
        {
            get { return _checkActionOther; }
            set { _checkActionOther = value; }
        }

        bool _hasAbnormalInspection = false;

        [DataMember]
        public bool HasAbnormalInspection
        {
            get { return _hasAbnormalInspection; }
            set { _hasAbnormalInspection = value; }
        }

        /// <summary>
        /// IsMainCover is a plain flag; nothing here stops several covers of one archive from all
        /// setting it.
        /// </summary>
        bool _isMainCover = false;

        [DataMember]
        public bool IsMainCover
        {
            get { return _isMainCover; }
            set { _isMainCover = value; }
        }
    }
}
