/*
 * Stores one subscription record as private fields behind public get and set pairs that pass
 * values straight through. The class is marked Serializable but not DataContract, so the
 * DataContract serializer works from its fields, and the DataMember attributes on the properties
 * do not choose what gets written. Start, end, created and deleted dates all begin at the shared
 * null-date default. Nothing here compares StartDate with EndDate or ties IsEnabled to Status.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Under the Serializable model each value is identified by its private field name, such as
    /// _appInfoId, not by its property name. Renaming a field therefore changes the serialized
    /// shape even when the property stays the same.
    /// </summary>
    [Serializable()]
    public class AppSubscription
    {
        private string _appInfoId = string.Empty;
        private string _unitId = string.Empty;
        private string _appCode = string.Empty;
        private string _businessCategory = string.Empty;
        private string _appName = string.Empty;
        private string _dateType = string.Empty;
        private DateTime _startDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _endDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _projectSummary = string.Empty;
        /// <summary>
        /// IsEnabled starts false, so a new subscription reads as disabled until a caller sets it.
        /// </summary>
        private bool _isEnabled = false;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _createdByName = string.Empty;
        /// <summary>
        /// DeletedDate and DeletedByName are only stored values: marking a deletion means setting
        /// them, and no member clears or checks them.
        /// </summary>
        private DateTime _deletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _deletedByName = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        #region 构造函数
        /// <summary>
        /// The constructor is empty, so each field keeps its initializer value until a setter runs.
        /// </summary>
        public AppSubscription()
        { }
        #endregion
        #region Public Properties
        /// <summary>
        /// AppInfoId and UnitId are plain strings with no format check. They start as an empty
        /// string, and the setter also accepts null.
        /// </summary>
        [DataMember]
        public string AppInfoId
        {
            get { return _appInfoId; }
            set { _appInfoId = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember]
        public string AppCode
        {
            get { return _appCode; }
            set { _appCode = value; }
        }
        [DataMember]
        public string BusinessCategory
        {
            get { return _businessCategory; }
            set { _businessCategory = value; }
        }
        [DataMember]
        public string AppName
        {
            get { return _appName; }
            set { _appName = value; }
        }
        [DataMember]
        public string DateType
        {
            get { return _dateType; }
            set { _dateType = value; }
        }
        [DataMember]
        public DateTime StartDate
        {
            get { return _startDate; }
            set { _startDate = value; }
        }
        [DataMember]
        public DateTime EndDate
        {
            get { return _endDate; }
            set { _endDate = value; }
        }
        [DataMember]
        public string ProjectSummary
        {
            get { return _projectSummary; }
            set { _projectSummary = value; }
        }
        [DataMember]
        public bool IsEnabled
        {
            get { return _isEnabled; }
            set { _isEnabled = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }
        [DataMember]
        public string DeletedByName
        {
            get { return _deletedByName; }
            set { _deletedByName = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
}
