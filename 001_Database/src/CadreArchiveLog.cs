/*
 * Holds one log entry about a cadre archive record as a plain serializable data object, with one
 * private field and one get/set property per value. Its first seven members, LogId through UserId,
 * match ArchiveRecordLog by name and type, but the two classes share no base type. The remaining
 * members cover appraisal, qualification, appointment and management-level details. Callers fill
 * it by assignment, and a data contract serializer reads and writes it through the [DataMember]
 * properties.
 */
using System;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Json;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties are serialized, under their own names. Because nothing is
    /// inherited from ArchiveRecordLog, a change to the shared header members must be made in both
    /// classes separately.
    /// </summary>
    [DataContract]
    public class CadreArchiveLog
    {
        /// <summary>
        /// Defaults are empty strings, the DefaultValue members for dates and bytes, and false for
        /// flags. As with any data contract type, they apply only to instances built with new, not
        /// to ones created by deserialization.
        /// </summary>
        private string _logId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        private DateTime _date = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _logRemark = string.Empty;
        private string _userId = string.Empty;
        private string _recordId = string.Empty;
        private string _entryId = string.Empty;
        private string _fileNumber = string.Empty;
        private string _source = string.Empty;
        private DateTime _appraisalDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Level and Tier are bytes with no range check. A caller converting from int must stay
        /// within 0–255; an unchecked cast wraps, so (byte)256 stores 0 and (byte)300 stores 44.
        /// </summary>
        private byte _level = DefaultValue.DefaultValueForByte;
        private byte _tier = DefaultValue.DefaultValueForByte;
        private string _scoreLevel = string.Empty;
        /// <summary>
        /// This flag is stored alone; nothing here sets it from ScoreLevel or any other member.
        /// </summary>
        private bool _isAutoJudged = false;
        private string _postCategory = string.Empty;
        private string _dispatchRecord = string.Empty;
        private string _dispatchRecordId = string.Empty;
        private string _appraisalUnitId = string.Empty;
        private string _appraisalUnitName = string.Empty;
        private string _appraisalOpinion = string.Empty;
        private string _qualification = string.Empty;
        private string _qualificationOther = string.Empty;
        /// <summary>
        /// The qualification and appointment groups each pair a flag with a date, a unit name, an
        /// opinion and a reason. None of them is checked against the others, so IsQualified can be
        /// true while QualifiedDate still holds the default.
        /// </summary>
        private bool _isQualified = false;
        private DateTime _qualifiedDate = DefaultValue.DefaultValueForNullDate;
        private string _qualifiedUnitName = string.Empty;
        private string _qualifiedOpinion = string.Empty;
        private string _qualifiedReason = string.Empty;
        private bool _isAppointed = false;
        private DateTime _appointDate = DefaultValue.DefaultValueForNullDate;
        private string _appointUnitName = string.Empty;
        private string _appointOpinion = string.Empty;
        private string _appointReason = string.Empty;
        /// <summary>
        /// Current and old management level and agency are two separate snapshots. No code here
        /// copies the current values into the old ones when they change, so a caller recording a
        /// change must set both. The old snapshot stores only an agency id, with no name member.
        /// </summary>
        private byte _currentManageLevel = DefaultValue.DefaultValueForByte;
        private string _currentManageAgencyId = string.Empty;
        private string _currentManageAgencyName = string.Empty;
        private byte _oldManageLevel = DefaultValue.DefaultValueForByte;
        private string _oldManageAgencyId = string.Empty;
        private string _manageOpinion = string.Empty;
        private string _processMethod = string.Empty;
        private string _remark = string.Empty;
        private byte _state = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        private string _organId = string.Empty;
        /// <summary>
        /// LastModified is not updated by any setter. It holds the default until a caller assigns
        /// it.
        /// </summary>
        private DateTime _lastModified = DefaultValue.DefaultValueForNullDate;
        private string _fileFormat = string.Empty;

        /// <summary>
        /// The constructor is empty; all defaults come from the field initializers, and
        /// deserialization bypasses it.
        /// </summary>
        public CadreArchiveLog()
        {
        }

        /// <summary>
        /// Every property is a plain pass-through to its field, with no validation, trimming or
        /// null check on assignment.
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }
        [DataMember]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }
        [DataMember]
        public string Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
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
        public string EntryId
        {
            get { return _entryId; }
            set { _entryId = value; }
        }
        [DataMember]
        public string FileNumber
        {
            get { return _fileNumber; }
            set { _fileNumber = value; }
        }
        [DataMember]
        public string Source
        {
            get { return _source; }
            set { _source = value; }
        }
        [DataMember]
        public DateTime AppraisalDate
        {
            get { return _appraisalDate; }
            set { _appraisalDate = value; }
        }
        /// <summary>
        /// Byte members such as Level, Tier, the manage levels and State serialize as plain
        /// numbers.
        /// </summary>
        [DataMember]
        public byte Level
        {
            get { return _level; }
            set { _level = value; }
        }
        [DataMember]
        public byte Tier
        {
            get { return _tier; }
            set { _tier = value; }
        }
        [DataMember]
        public string ScoreLevel
        {
            get { return _scoreLevel; }
            set { _scoreLevel = value; }
        }
        [DataMember]
        public bool IsAutoJudged
        {
            get { return _isAutoJudged; }
            set { _isAutoJudged = value; }
        }
        [DataMember]
        public string PostCategory
        {
            get { return _postCategory; }
            set { _postCategory = value; }
        }
        [DataMember]
        public string DispatchRecord
        {
            get { return _dispatchRecord; }
            set { _dispatchRecord = value; }
        }
        [DataMember]
        public string DispatchRecordId
        {
            get { return _dispatchRecordId; }
            set { _dispatchRecordId = value; }
        }
        [DataMember]
        public string AppraisalUnitId
        {
            get { return _appraisalUnitId; }
            set { _appraisalUnitId = value; }
        }
        [DataMember]
        public string AppraisalUnitName
        {
            get { return _appraisalUnitName; }
            set { _appraisalUnitName = value; }
        }
        [DataMember]
        public string AppraisalOpinion
        {
            get { return _appraisalOpinion; }
            set { _appraisalOpinion = value; }
        }
        [DataMember]
        public string Qualification
        {
            get { return _qualification; }
            set { _qualification = value; }
        }
        [DataMember]
        public string QualificationOther
        {
            get { return _qualificationOther; }
            set { _qualificationOther = value; }
        }
        [DataMember]
        public bool IsQualified
        {
            get { return _isQualified; }
            set { _isQualified = value; }
        }
        [DataMember]
        public DateTime QualifiedDate
        {
            get { return _qualifiedDate; }
            set { _qualifiedDate = value; }
        }
        [DataMember]
        public string QualifiedUnitName
        {
            get { return _qualifiedUnitName; }
            set { _qualifiedUnitName = value; }
        }
        [DataMember]
        public string QualifiedOpinion
        {
            get { return _qualifiedOpinion; }
            set { _qualifiedOpinion = value; }
        }
        [DataMember]
        public string QualifiedReason
        {
            get { return _qualifiedReason; }
            set { _qualifiedReason = value; }
        }
        [DataMember]
        public bool IsAppointed
        {
            get { return _isAppointed; }
            set { _isAppointed = value; }
        }
        [DataMember]
        public DateTime AppointDate
        {
            get { return _appointDate; }
            set { _appointDate = value; }
        }
        [DataMember]
        public string AppointUnitName
        {
            get { return _appointUnitName; }
            set { _appointUnitName = value; }
        }
        [DataMember]
        public string AppointOpinion
        {
            get { return _appointOpinion; }
            set { _appointOpinion = value; }
        }
        [DataMember]
        public string AppointReason
        {
            get { return _appointReason; }
            set { _appointReason = value; }
        }
        [DataMember]
        public byte CurrentManageLevel
        {
            get { return _currentManageLevel; }
            set { _currentManageLevel = value; }
        }
        [DataMember]
        public string CurrentManageAgencyId
        {
            get { return _currentManageAgencyId; }
            set { _currentManageAgencyId = value; }
        }
        [DataMember]
        public string CurrentManageAgencyName
        {
            get { return _currentManageAgencyName; }
            set { _currentManageAgencyName = value; }
        }
        [DataMember]
        public byte OldManageLevel
        {
            get { return _oldManageLevel; }
            set { _oldManageLevel = value; }
        }
        [DataMember]
        public string OldManageAgencyId
        {
            get { return _oldManageAgencyId; }
            set { _oldManageAgencyId = value; }
        }
        [DataMember]
        public string ManageOpinion
        {
            get { return _manageOpinion; }
            set { _manageOpinion = value; }
        }
        [DataMember]
        public string ProcessMethod
        {
            get { return _processMethod; }
            set { _processMethod = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember]
        public string OrganId
        {
            get { return _organId; }
            set { _organId = value; }
        }
        [DataMember]
        public DateTime LastModified
        {
            get { return _lastModified; }
            set { _lastModified = value; }
        }
        /// <summary>
        /// FileFormat is free text; nothing here checks it against any list of formats.
        /// </summary>
        [DataMember]
        public string FileFormat
        {
            get { return _fileFormat; }
            set { _fileFormat = value; }
        }
    }
}
