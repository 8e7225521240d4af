/*
 * Carries one referral case as a flat data contract whose [DataMember] properties each store and
 * return a private field unchanged. The case is described by reporting details, a closing block
 * and audit fields, all set independently by callers; setting IsClosed does not touch ClosedDate,
 * CloseReason or the closing unit and doctor, so closing a case means assigning them together.
 */
using eroStandComm;
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties are serialized; on deserialization the field initializers
    /// below do not run, so a member missing from the payload arrives as null, 0, false or
    /// DateTime.MinValue rather than its initializer value.
    /// </summary>
    [DataContract]
    public class ReferralCase
    {
        private string _userId = string.Empty;
        private string _eventId = string.Empty;
        private string _managementId = string.Empty;
        /// <summary>
        /// A byte sequence number runs 0 to 255; incrementing past the top in unchecked byte
        /// arithmetic wraps, so (byte)(255 + 1) is 0 and would repeat an earlier number.
        /// </summary>
        private byte _sequenceNumber = DefaultValue.DefaultValueForByte;
        private string _diseaseCategoryCode = string.Empty;
        private string _visitType = string.Empty;
        private string _caseDoctor = string.Empty;
        private string _caseDoctorDetail = string.Empty;
        /// <summary>
        /// An unset report time is the DefaultValue null-date constant, since DateTime can't be
        /// null; compare against that constant to test for a missing time.
        /// </summary>
        private DateTime _reportTime = DefaultValue.DefaultValueForNullDate;
        private string _reportingUnitId = string.Empty;
        private string _reportingUnitName = string.Empty;
        private string _reportingDoctor = string.Empty;
        private string _source = string.Empty;
        private string _printSheet = string.Empty;
        private string _printSheetId = string.Empty;
        /// <summary>
        /// The flag starts false and nothing here sets it from _closedDate or _closeReason, nor
        /// clears those when it is turned back to false.
        /// </summary>
        private bool _isClosed = false;
        private DateTime _closedDate = DefaultValue.DefaultValueForNullDate;
        private string _closeReason = string.Empty;
        private string _closingUnitId = string.Empty;
        private string _closingUnitName = string.Empty;
        private string _closingDoctor = string.Empty;
        private string _summary = string.Empty;
        private string _remarks = string.Empty;
        /// <summary>
        /// Any byte value is accepted; no status value is tied to _isClosed or given a meaning in
        /// this class.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// _createdDate and _lastModified are never stamped automatically; each keeps its
        /// DefaultValue date until assigned, and no order between them is checked.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _createdById and _createdByName are stored separately, so one can be filled without the
        /// other.
        /// </summary>
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private DateTime _lastModified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 构造函数
        /// </summary>
        public ReferralCase() { }

        #region 属性
        /// <summary>
        /// Setters in this region accept null, so string members that start as string.Empty can
        /// still be null after assignment or deserialization.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }
        [DataMember]
        public string ManagementId
        {
            get { return _managementId; }
            set { _managementId = value; }
        }
        [DataMember]
        public byte SequenceNumber
        {
            get { return _sequenceNumber; }
            set { _sequenceNumber = value; }
        }
        [DataMember]
        public string DiseaseCategoryCode
        {
            get { return _diseaseCategoryCode; }
            set { _diseaseCategoryCode = value; }
        }
        [DataMember]
        public string VisitType
        {
            get { return _visitType; }
            set { _visitType = value; }
        }
        [DataMember]
        public string CaseDoctor
        {
            get { return _caseDoctor; }
            set { _caseDoctor = value; }
        }
        [DataMember]
        public string CaseDoctorDetail
        {
            get { return _caseDoctorDetail; }
            set { _caseDoctorDetail = value; }
        }
        /// <summary>
        /// Stored with whatever DateTimeKind the caller passes; no time-zone conversion happens
        /// here.
        /// </summary>
        [DataMember]
        public DateTime ReportTime
        {
            get { return _reportTime; }
            set { _reportTime = value; }
        }
        [DataMember]
        public string ReportingUnitId
        {
            get { return _reportingUnitId; }
            set { _reportingUnitId = value; }
        }
        [DataMember]
        public string ReportingUnitName
        {
            get { return _reportingUnitName; }
            set { _reportingUnitName = value; }
        }
        [DataMember]
        public string ReportingDoctor
        {
            get { return _reportingDoctor; }
            set { _reportingDoctor = value; }
        }
        [DataMember]
        public string Source
        {
            get { return _source; }
            set { _source = value; }
        }
        [DataMember]
        public string PrintSheet
        {
            get { return _printSheet; }
            set { _printSheet = value; }
        }
        [DataMember]
        public string PrintSheetId
        {
            get { return _printSheetId; }
            set { _printSheetId = value; }
        }
        /// <summary>
        /// A caller reopening a case by setting false leaves the closing date, reason, unit and
        /// doctor as they were.
        /// </summary>
        [DataMember]
        public bool IsClosed
        {
            get { return _isClosed; }
            set { _isClosed = value; }
        }
        [DataMember]
        public DateTime ClosedDate
        {
            get { return _closedDate; }
            set { _closedDate = value; }
        }
        [DataMember]
        public string CloseReason
        {
            get { return _closeReason; }
            set { _closeReason = value; }
        }
        [DataMember]
        public string ClosingUnitId
        {
            get { return _closingUnitId; }
            set { _closingUnitId = value; }
        }
        [DataMember]
        public string ClosingUnitName
        {
            get { return _closingUnitName; }
            set { _closingUnitName = value; }
        }
        [DataMember]
        public string ClosingDoctor
        {
            get { return _closingDoctor; }
            set { _closingDoctor = value; }
        }
        [DataMember]
        public string Summary
        {
            get { return _summary; }
            set { _summary = value; }
        }
        [DataMember]
        public string Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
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
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember]
        public string CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        /// <summary>
        /// Not refreshed by any setter; it changes only when assigned directly.
        /// </summary>
        [DataMember]
        public DateTime LastModified
        {
            get { return _lastModified; }
            set { _lastModified = value; }
        }

        #endregion
    }
}
