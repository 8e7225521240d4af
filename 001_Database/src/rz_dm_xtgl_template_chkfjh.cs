/*
 * Holds one record's values as a plain data carrier: each public property reads and writes one
 * private field with no checks, and every property is a [DataMember] so the object can be
 * serialized by DataContractSerializer. Alongside the shared LogId-to-UserId members it carries
 * TemplateId, an IsOpen flag, a set of descriptive strings, an int InspectionCount, department and
 * creator details, UnitId and flags. No member depends on another, so properties may be set in any
 * order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Since no [DataMember] sets Name or Order, each wire name is the exact spelling of its
    /// property, lowercase title and cjrid included, and members are written alphabetically.
    /// </summary>
    [DataContract]
    public class rz_dm_xtgl_template_chkfjh
    {
        /// <summary>
        /// DataContractSerializer skips field initializers, so after deserialization any member not
        /// in the payload is null rather than string.Empty.
        /// </summary>
        private string _LogId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _LogId; }
            set { _LogId = value; }
        }
        private string _OperatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _OperatorId; }
            set { _OperatorId = value; }
        }
        private string _OperatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _OperatorName; }
            set { _OperatorName = value; }
        }
        private DateTime _LogDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _LogDate; }
            set { _LogDate = value; }
        }
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _LogRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _LogRemark; }
            set { _LogRemark = value; }
        }
        private string _UserId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _UserId; }
            set { _UserId = value; }
        }
        private string _TemplateId = string.Empty;
        [DataMember]
        public string TemplateId
        {
            get { return _TemplateId; }
            set { _TemplateId = value; }
        }
        /// <summary>
        /// IsOpen starts false and is a bool separate from OpenInspectionType and
        /// OpenInspectionItem, so setting one does not change the others.
        /// </summary>
        private bool _IsOpen = false;
        [DataMember]
        public bool IsOpen
        {
            get { return _IsOpen; }
            set { _IsOpen = value; }
        }
        private string _title = string.Empty;
        [DataMember]
        public string title
        {
            get { return _title; }
            set { _title = value; }
        }
        private string _JudgementRule = string.Empty;
        [DataMember]
        public string JudgementRule
        {
            get { return _JudgementRule; }
            set { _JudgementRule = value; }
        }
        private string _QualityGoal = string.Empty;
        [DataMember]
        public string QualityGoal
        {
            get { return _QualityGoal; }
            set { _QualityGoal = value; }
        }
        private string _InspectionSite = string.Empty;
        [DataMember]
        public string InspectionSite
        {
            get { return _InspectionSite; }
            set { _InspectionSite = value; }
        }
        private string _Applicability = string.Empty;
        [DataMember]
        public string Applicability
        {
            get { return _Applicability; }
            set { _Applicability = value; }
        }
        private string _OpenInspectionType = string.Empty;
        [DataMember]
        public string OpenInspectionType
        {
            get { return _OpenInspectionType; }
            set { _OpenInspectionType = value; }
        }
        private string _OpenInspectionItem = string.Empty;
        [DataMember]
        public string OpenInspectionItem
        {
            get { return _OpenInspectionItem; }
            set { _OpenInspectionItem = value; }
        }
        /// <summary>
        /// An int with no range check: zero or negative counts are stored as given, and the
        /// separate InspectionFrequency string is not tied to it.
        /// </summary>
        private int _InspectionCount = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int InspectionCount
        {
            get { return _InspectionCount; }
            set { _InspectionCount = value; }
        }
        private string _InspectionFrequency = string.Empty;
        [DataMember]
        public string InspectionFrequency
        {
            get { return _InspectionFrequency; }
            set { _InspectionFrequency = value; }
        }
        /// <summary>
        /// DepartmentId and DepartmentName are both stored, so the name here stays as it was set
        /// even if the department it refers to is renamed elsewhere.
        /// </summary>
        private string _DepartmentId = string.Empty;
        [DataMember]
        public string DepartmentId
        {
            get { return _DepartmentId; }
            set { _DepartmentId = value; }
        }
        private string _DepartmentName = string.Empty;
        [DataMember]
        public string DepartmentName
        {
            get { return _DepartmentName; }
            set { _DepartmentName = value; }
        }
        private string _InspectionLocation = string.Empty;
        [DataMember]
        public string InspectionLocation
        {
            get { return _InspectionLocation; }
            set { _InspectionLocation = value; }
        }
        /// <summary>
        /// CreatedDate cannot be null, so unset means DefaultValue.DefaultValueForNullDate;
        /// CreatedBy and cjrid are separate strings that this class does not keep in step.
        /// </summary>
        private DateTime _CreatedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _CreatedDate; }
            set { _CreatedDate = value; }
        }
        private string _CreatedBy = string.Empty;
        [DataMember]
        public string CreatedBy
        {
            get { return _CreatedBy; }
            set { _CreatedBy = value; }
        }
        private string _cjrid = string.Empty;
        [DataMember]
        public string cjrid
        {
            get { return _cjrid; }
            set { _cjrid = value; }
        }
        private string _UnitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _UnitId; }
            set { _UnitId = value; }
        }
        /// <summary>
        /// IsDisabled starts false, so a new instance is not disabled unless a caller sets it.
        /// </summary>
        private bool _IsDisabled = false;
        [DataMember]
        public bool IsDisabled
        {
            get { return _IsDisabled; }
            set { _IsDisabled = value; }
        }
        /// <summary>
        /// State is a byte, 0 to 255; an int must be cast to fit, and in an unchecked context the
        /// cast keeps the low eight bits, e.g. (byte)511 is 255.
        /// </summary>
        private byte _State = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _State; }
            set { _State = value; }
        }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
