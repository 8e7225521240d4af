/*
 * Holds one case log entry as a flat set of properties that a DataContractSerializer can write and
 * read. Each private field starts at an empty string, false, or a shared default from
 * DefaultValue, and each public property reads or writes exactly one field with no checks. The
 * fields fall into groups: the log itself, the report, rectification, closing, categorisation,
 * amounts, and create, update, delete and sync bookkeeping. No member reads any other, so nothing
 * keeps related fields in step, such as a flag and its date, and callers must set each one
 * themselves.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// With [DataContract], only members marked [DataMember] are serialized. Every property here
    /// carries the attribute and no field does, so the wire names are the property names, in
    /// alphabetical order because no Order is given. Renaming a property changes the contract that
    /// the other end sees.
    /// </summary>
    [DataContract]
    public class CaseLogRecord
    {
        /// <summary>
        /// Field initializers run only when the object is built with new. DataContractSerializer
        /// creates instances without running them, so a member missing from incoming data stays
        /// null for strings and default(DateTime), 0 or false for the rest, not these defaults.
        /// </summary>
        private string _logId=string.Empty;
        private string _operatorId=string.Empty;
        private string _operatorName=string.Empty;
        /// <summary>
        /// Dates start at DefaultValue.DefaultValueForNullDate, not at default(DateTime). To tell
        /// whether a date was ever set on a new object, compare it with that same member and assume
        /// no particular value.
        /// </summary>
        private DateTime _logDate=DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _logRemark=string.Empty;
        private string _userId=string.Empty;
        private string _caseId=string.Empty;
        private string _itemId=string.Empty;
        private string _caseNumber=string.Empty;
        private string _source=string.Empty;
        private string _stageName=string.Empty;
        private string _pageId=string.Empty;
        private string _pageName=string.Empty;
        private string _processName=string.Empty;
        private string _code=string.Empty;
        /// <summary>
        /// The report date starts at the same shared date default as the other dates, so a record
        /// can be made before anything is reported and filled in later.
        /// </summary>
        private DateTime _reportDate=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Grade is a byte, so it holds 0 to 255. Assigning an int needs an explicit cast, and in
        /// an unchecked context the value wraps: (byte)300 becomes 44.
        /// </summary>
        private byte _grade=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Priority is an Int16, so it holds -32768 to 32767. Unchecked, (short)40000 wraps to
        /// -25536, and a larger priority scale would need a wider type and a changed contract.
        /// </summary>
        private Int16 _priority=DefaultValue.DefaultValueForInt16;
        private string _category=string.Empty;
        /// <summary>
        /// Bool fields default to false, which is also what a deserialized record gets when the
        /// member is absent, so false cannot tell "not judged" apart from "not sent".
        /// </summary>
        private bool _isAutoJudged=false;
        private string _submitterId=string.Empty;
        private string _reportReasonId=string.Empty;
        private string _reportReasonName=string.Empty;
        private string _reportOfficer=string.Empty;
        /// <summary>
        /// IsRectified, RectifyDate and the rectify reason fields are set separately. Setting the
        /// flag leaves the date at its default until a caller assigns it too.
        /// </summary>
        private bool _isRectified=false;
        private DateTime _rectifyDate=DefaultValue.DefaultValueForNullDate;
        private string _rectifyReasonId=string.Empty;
        private string _rectifyReasonName=string.Empty;
        private string _rectifyOfficer=string.Empty;
        private string _rectifyNote=string.Empty;
        /// <summary>
        /// The close group holds three separate strings, CloseReasonId, CloseReason and
        /// CloseReasonName, and no member derives one from another. A caller that changes the id
        /// must update the names itself.
        /// </summary>
        private bool _isClosed=false;
        private DateTime _closeDate=DefaultValue.DefaultValueForNullDate;
        private string _closeReasonId=string.Empty;
        private string _closeReason=string.Empty;
        private string _closeReasonName=string.Empty;
        private string _closeOfficer=string.Empty;
        private string _categoryCode=string.Empty;
        private bool _isPriorityCategory=false;
        private string _categoryName=string.Empty;
        private string _leadOfficer=string.Empty;
        private string _reviewer=string.Empty;
        /// <summary>
        /// The amounts use decimal, which stores base-10 values exactly, so 0.1m + 0.2m equals
        /// 0.3m. Nothing here computes AdjustedAmount from DeclaredAmount or checks either for
        /// sign.
        /// </summary>
        private decimal _declaredAmount=DefaultValue.DefaultValueForDecimal;
        private decimal _adjustedAmount=DefaultValue.DefaultValueForDecimal;
        private string _sourceMethod=string.Empty;
        private string _flowRoute=string.Empty;
        private string _submitShortName=string.Empty;
        private string _meetingShortName=string.Empty;
        private string _complaintShortName=string.Empty;
        private string _eventSystem=string.Empty;
        private string _autoHandling=string.Empty;
        private string _processField=string.Empty;
        private string _remarks=string.Empty;
        private string _modifiedBy=string.Empty;
        private string _activityRef=string.Empty;
        private string _conclusionOfficer=string.Empty;
        private string _basisNote=string.Empty;
        /// <summary>
        /// The period and monthly adjustments are independent decimals. Neither is summed into the
        /// amounts above by this class.
        /// </summary>
        private decimal _periodAdjustment=DefaultValue.DefaultValueForDecimal;
        private decimal _monthlyAdjustment=DefaultValue.DefaultValueForDecimal;
        private string _deliveryMethod=string.Empty;
        private string _archiveCode=string.Empty;
        private string _itemFlag=string.Empty;
        /// <summary>
        /// State is a byte like Grade, so it is limited to 0 to 255 and starts at the shared byte
        /// default.
        /// </summary>
        private byte _state=DefaultValue.DefaultValueForByte;
        private string _unitId=string.Empty;
        /// <summary>
        /// The create, update and delete stamps are plain data. No setter touches them, so
        /// UpdateDate does not move when another property changes, and filling them is the caller's
        /// job.
        /// </summary>
        private DateTime _createDate=DefaultValue.DefaultValueForNullDate;
        private string _creatorId=string.Empty;
        private string _creatorName=string.Empty;
        private DateTime _updateDate=DefaultValue.DefaultValueForNullDate;
        private string _updaterName=string.Empty;
        private DateTime _deletedDate=DefaultValue.DefaultValueForNullDate;
        private string _deleterId=string.Empty;
        private string _deleterName=string.Empty;
        private string _creationPeriodId=string.Empty;
        private string _periodId=string.Empty;
        /// <summary>
        /// LastModified and IsSynced are not maintained by the setters either. Changing any
        /// property leaves IsSynced at its last value until a caller resets it.
        /// </summary>
        private DateTime _lastModified=DefaultValue.DefaultValueForNullDate;
        private bool _isSynced=false;

        /// <summary>
        /// The constructor body is empty. All starting values come from the field initializers,
        /// which run before it whenever new is used.
        /// </summary>
        public CaseLogRecord()
        {
        }


		/// <summary>
		/// Each property is a plain get and set over one field. A setter accepts null, so a string
		/// property that started as Empty can return null after assignment.
		/// </summary>
		[DataMember]
        public string LogId{get{return _logId;} set{_logId=value;}}
		[DataMember]
        public string OperatorId{get{return _operatorId;} set{_operatorId=value;}}
		[DataMember]
        public string OperatorName{get{return _operatorName;} set{_operatorName=value;}}
		[DataMember]
        public DateTime LogDate{get{return _logDate;} set{_logDate=value;}}
		[DataMember]
        public string Status{get{return _status;} set{_status=value;}}
		[DataMember]
        public string LogRemark{get{return _logRemark;} set{_logRemark=value;}}
		[DataMember]
        public string UserId{get{return _userId;} set{_userId=value;}}
		[DataMember]
        public string CaseId{get{return _caseId;} set{_caseId=value;}}
		[DataMember]
        public string ItemId{get{return _itemId;} set{_itemId=value;}}
		[DataMember]
        public string CaseNumber{get{return _caseNumber;} set{_caseNumber=value;}}
		[DataMember]
        public string Source{get{return _source;} set{_source=value;}}
		[DataMember]
        public string StageName{get{return _stageName;} set{_stageName=value;}}
		[DataMember]
        public string PageId{get{return _pageId;} set{_pageId=value;}}
		[DataMember]
        public string PageName{get{return _pageName;} set{_pageName=value;}}
		[DataMember]
        public string ProcessName{get{return _processName;} set{_processName=value;}}
		[DataMember]
        public string Code{get{return _code;} set{_code=value;}}
		[DataMember]
        public DateTime ReportDate{get{return _reportDate;} set{_reportDate=value;}}
		/// <summary>
		/// Values outside the byte range cannot reach this property without a cast at the call
		/// site, so any wrapping happens there.
		/// </summary>
		[DataMember]
        public byte Grade{get{return _grade;} set{_grade=value;}}
		/// <summary>
		/// A negative priority is accepted as-is; nothing here limits the value to positive
		/// numbers.
		/// </summary>
		[DataMember]
        public Int16 Priority{get{return _priority;} set{_priority=value;}}
		[DataMember]
        public string Category{get{return _category;} set{_category=value;}}
		[DataMember]
        public bool IsAutoJudged{get{return _isAutoJudged;} set{_isAutoJudged=value;}}
		[DataMember]
        public string SubmitterId{get{return _submitterId;} set{_submitterId=value;}}
		[DataMember]
        public string ReportReasonId{get{return _reportReasonId;} set{_reportReasonId=value;}}
		[DataMember]
        public string ReportReasonName{get{return _reportReasonName;} set{_reportReasonName=value;}}
		[DataMember]
        public string ReportOfficer{get{return _reportOfficer;} set{_reportOfficer=value;}}
		[DataMember]
        public bool IsRectified{get{return _isRectified;} set{_isRectified=value;}}
		[DataMember]
        public DateTime RectifyDate{get{return _rectifyDate;} set{_rectifyDate=value;}}
		[DataMember]
        public string RectifyReasonId{get{return _rectifyReasonId;} set{_rectifyReasonId=value;}}
		[DataMember]
        public string RectifyReasonName{get{return _rectifyReasonName;} set{_rectifyReasonName=value;}}
		[DataMember]
        public string RectifyOfficer{get{return _rectifyOfficer;} set{_rectifyOfficer=value;}}
		[DataMember]
        public string RectifyNote{get{return _rectifyNote;} set{_rectifyNote=value;}}
		[DataMember]
        public bool IsClosed{get{return _isClosed;} set{_isClosed=value;}}
		[DataMember]
        public DateTime CloseDate{get{return _closeDate;} set{_closeDate=value;}}
		[DataMember]
        public string CloseReasonId{get{return _closeReasonId;} set{_closeReasonId=value;}}
		[DataMember]
        public string CloseReason{get{return _closeReason;} set{_closeReason=value;}}
		[DataMember]
        public string CloseReasonName{get{return _closeReasonName;} set{_closeReasonName=value;}}
		[DataMember]
        public string CloseOfficer{get{return _closeOfficer;} set{_closeOfficer=value;}}
		[DataMember]
        public string CategoryCode{get{return _categoryCode;} set{_categoryCode=value;}}
		[DataMember]
        public bool IsPriorityCategory{get{return _isPriorityCategory;} set{_isPriorityCategory=value;}}
		[DataMember]
        public string CategoryName{get{return _categoryName;} set{_categoryName=value;}}
		[DataMember]
        public string LeadOfficer{get{return _leadOfficer;} set{_leadOfficer=value;}}
		[DataMember]
        public string Reviewer{get{return _reviewer;} set{_reviewer=value;}}
		/// <summary>
		/// Assigning DeclaredAmount leaves AdjustedAmount unchanged, so the two can disagree until
		/// the caller sets both.
		/// </summary>
		[DataMember]
        public decimal DeclaredAmount{get{return _declaredAmount;} set{_declaredAmount=value;}}
		[DataMember]
        public decimal AdjustedAmount{get{return _adjustedAmount;} set{_adjustedAmount=value;}}
		[DataMember]
        public string SourceMethod{get{return _sourceMethod;} set{_sourceMethod=value;}}
		[DataMember]
        public string FlowRoute{get{return _flowRoute;} set{_flowRoute=value;}}
		[DataMember]
        public string SubmitShortName{get{return _submitShortName;} set{_submitShortName=value;}}
		[DataMember]
        public string MeetingShortName{get{return _meetingShortName;} set{_meetingShortName=value;}}
		[DataMember]
        public string ComplaintShortName{get{return _complaintShortName;} set{_complaintShortName=value;}}
		[DataMember]
        public string EventSystem{get{return _eventSystem;} set{_eventSystem=value;}}
		[DataMember]
        public string AutoHandling{get{return _autoHandling;} set{_autoHandling=value;}}
		[DataMember]
        public string ProcessField{get{return _processField;} set{_processField=value;}}
		[DataMember]
        public string Remarks{get{return _remarks;} set{_remarks=value;}}
		[DataMember]
        public string ModifiedBy{get{return _modifiedBy;} set{_modifiedBy=value;}}
		[DataMember]
        public string ActivityRef{get{return _activityRef;} set{_activityRef=value;}}
		[DataMember]
        public string ConclusionOfficer{get{return _conclusionOfficer;} set{_conclusionOfficer=value;}}
		[DataMember]
        public string BasisNote{get{return _basisNote;} set{_basisNote=value;}}
		[DataMember]
        public decimal PeriodAdjustment{get{return _periodAdjustment;} set{_periodAdjustment=value;}}
		[DataMember]
        public decimal MonthlyAdjustment{get{return _monthlyAdjustment;} set{_monthlyAdjustment=value;}}
		[DataMember]
        public string DeliveryMethod{get{return _deliveryMethod;} set{_deliveryMethod=value;}}
		[DataMember]
        public string ArchiveCode{get{return _archiveCode;} set{_archiveCode=value;}}
		[DataMember]
        public string ItemFlag{get{return _itemFlag;} set{_itemFlag=value;}}
		/// <summary>
		/// No setter compares State with IsClosed, IsRectified or DeletedDate, so those can
		/// describe different stages at the same time.
		/// </summary>
		[DataMember]
        public byte State{get{return _state;} set{_state=value;}}
		[DataMember]
        public string UnitId{get{return _unitId;} set{_unitId=value;}}
		[DataMember]
        public DateTime CreateDate{get{return _createDate;} set{_createDate=value;}}
		[DataMember]
        public string CreatorId{get{return _creatorId;} set{_creatorId=value;}}
		[DataMember]
        public string CreatorName{get{return _creatorName;} set{_creatorName=value;}}
		[DataMember]
        public DateTime UpdateDate{get{return _updateDate;} set{_updateDate=value;}}
		[DataMember]
        public string UpdaterName{get{return _updaterName;} set{_updaterName=value;}}
		[DataMember]
        public DateTime DeletedDate{get{return _deletedDate;} set{_deletedDate=value;}}
		[DataMember]
        public string DeleterId{get{return _deleterId;} set{_deleterId=value;}}
		[DataMember]
        public string DeleterName{get{return _deleterName;} set{_deleterName=value;}}
		[DataMember]
        public string CreationPeriodId{get{return _creationPeriodId;} set{_creationPeriodId=value;}}
		[DataMember]
        public string PeriodId{get{return _periodId;} set{_periodId=value;}}
		[DataMember]
        public DateTime LastModified{get{return _lastModified;} set{_lastModified=value;}}
		/// <summary>
		/// IsSynced is the last member by position but not on the wire, where alphabetical order
		/// applies. Moving it in the source does not change the serialized order.
		/// </summary>
		[DataMember]
        public bool IsSynced{get{return _isSynced;} set{_isSynced=value;}}
    }
}
