/*
 * Holds one quality-check plan entry as settable properties for data-contract serialization, with
 * no behaviour beyond storing values. Each property is a get/set pair over a private field that
 * starts as an empty string, false, or a DefaultValue constant. Setters accept any value,
 * including null for strings. The leading bookkeeping members and ExceptionFeedbackId match those
 * in ExceptionFeedbackLog and QualityCheckLog, and the plan adds its own PlanId and TargetId
 * identifiers. Field initializers take effect only for objects built with new, not for ones the
 * serializer creates.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Without Name or Namespace arguments, the contract takes the class name and the CLR
    /// namespace, and each DataMember below uses its property name. Spelling changes, such as to
    /// title or kfysid, alter the wire format.
    /// </summary>
    [DataContract]
    public class QualityCheckPlanLog
    {

        #region public properties
        string _recordId = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }

        string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }

        string _operatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }

        DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _recordDate; }
            set { _recordDate = value; }
        }

        string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        string _recordRemark = string.Empty;
        [DataMember]
        public string RecordRemark
        {
            get { return _recordRemark; }
            set { _recordRemark = value; }
        }

        string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        /// <summary>
        /// PlanId and TargetId are unvalidated strings. Nothing here checks that they are set or
        /// that they refer to existing records.
        /// </summary>
        string _planId = string.Empty;
        [DataMember]
        public string PlanId
        {
            get { return _planId; }
            set { _planId = value; }
        }

        string _exceptionFeedbackId = string.Empty;
        [DataMember]
        public string ExceptionFeedbackId
        {
            get { return _exceptionFeedbackId; }
            set { _exceptionFeedbackId = value; }
        }

        string _targetId = string.Empty;
        [DataMember]
        public string TargetId
        {
            get { return _targetId; }
            set { _targetId = value; }
        }

        /// <summary>
        /// PlanDate, QualityDoneTime and ReviewTime are separate DateTime values that each start at
        /// DefaultValue.DefaultValueForNullDate. No order between them is checked.
        /// </summary>
        DateTime _planDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime PlanDate
        {
            get { return _planDate; }
            set { _planDate = value; }
        }

        /// <summary>
        /// title is lowercase, unlike its neighbours, and that exact spelling is the member name
        /// the serializer reads and writes.
        /// </summary>
        string _title = string.Empty;
        [DataMember]
        public string title
        {
            get { return _title; }
            set { _title = value; }
        }

        string _checkPoint = string.Empty;
        [DataMember]
        public string CheckPoint
        {
            get { return _checkPoint; }
            set { _checkPoint = value; }
        }

        /// <summary>
        /// QualityGoal, QualityPart, QualityCategory and QualityItem are free strings. This class
        /// defines no list of allowed values for them.
        /// </summary>
        string _qualityGoal = string.Empty;
        [DataMember]
        public string QualityGoal
        {
            get { return _qualityGoal; }
            set { _qualityGoal = value; }
        }

        string _qualityPart = string.Empty;
        [DataMember]
        public string QualityPart
        {
            get { return _qualityPart; }
            set { _qualityPart = value; }
        }

        string _procedureNotice = string.Empty;
        [DataMember]
        public string ProcedureNotice
        {
            get { return _procedureNotice; }
            set { _procedureNotice = value; }
        }

        string _qualityCategory = string.Empty;
        [DataMember]
        public string QualityCategory
        {
            get { return _qualityCategory; }
            set { _qualityCategory = value; }
        }

        string _qualityItem = string.Empty;
        [DataMember]
        public string QualityItem
        {
            get { return _qualityItem; }
            set { _qualityItem = value; }
        }

        /// <summary>
        /// QualityCount is an int starting at DefaultValue.DefaultValueForInt, and QualityFrequency
        /// beside it is free text. Neither constrains the other.
        /// </summary>
        int _qualityCount = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QualityCount
        {
            get { return _qualityCount; }
            set { _qualityCount = value; }
        }

        string _qualityFrequency = string.Empty;
        [DataMember]
        public string QualityFrequency
        {
            get { return _qualityFrequency; }
            set { _qualityFrequency = value; }
        }

        /// <summary>
        /// The department is held as both an identifier and a name with no link between them.
        /// Updating one without the other leaves them inconsistent.
        /// </summary>
        string _qualityDepartmentId = string.Empty;
        [DataMember]
        public string QualityDepartmentId
        {
            get { return _qualityDepartmentId; }
            set { _qualityDepartmentId = value; }
        }

        string _qualityDepartmentName = string.Empty;
        [DataMember]
        public string QualityDepartmentName
        {
            get { return _qualityDepartmentName; }
            set { _qualityDepartmentName = value; }
        }

        string _qualityLocation = string.Empty;
        [DataMember]
        public string QualityLocation
        {
            get { return _qualityLocation; }
            set { _qualityLocation = value; }
        }

        string _qualityDoctor = string.Empty;
        [DataMember]
        public string QualityDoctor
        {
            get { return _qualityDoctor; }
            set { _qualityDoctor = value; }
        }

        /// <summary>
        /// kfysid is kept as a string under its exact name, next to QualityDoctor. The class does
        /// not pair or validate the two.
        /// </summary>
        string _kfysid = string.Empty;
        [DataMember]
        public string kfysid
        {
            get { return _kfysid; }
            set { _kfysid = value; }
        }

        /// <summary>
        /// QualityDoneFlag, zlwc_state and QualityDoneTime are three separate members. Setting the
        /// flag neither stamps the time nor changes the string.
        /// </summary>
        bool _qualityDoneFlag = false;
        [DataMember]
        public bool QualityDoneFlag
        {
            get { return _qualityDoneFlag; }
            set { _qualityDoneFlag = value; }
        }

        string _zlwc_state = string.Empty;
        [DataMember]
        public string zlwc_state
        {
            get { return _zlwc_state; }
            set { _zlwc_state = value; }
        }

        DateTime _qualityDoneTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime QualityDoneTime
        {
            get { return _qualityDoneTime; }
            set { _qualityDoneTime = value; }
        }

        DateTime _reviewTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ReviewTime
        {
            get { return _reviewTime; }
            set { _reviewTime = value; }
        }

        string _clinicalDiagnosis = string.Empty;
        [DataMember]
        public string ClinicalDiagnosis
        {
            get { return _clinicalDiagnosis; }
            set { _clinicalDiagnosis = value; }
        }

        string _reviewResult = string.Empty;
        [DataMember]
        public string ReviewResult
        {
            get { return _reviewResult; }
            set { _reviewResult = value; }
        }

        string _reviewDoctor = string.Empty;
        [DataMember]
        public string ReviewDoctor
        {
            get { return _reviewDoctor; }
            set { _reviewDoctor = value; }
        }

        /// <summary>
        /// ReviewDoctorId and ReviewDoctor are stored separately, just like the department
        /// identifier and name.
        /// </summary>
        string _reviewDoctorId = string.Empty;
        [DataMember]
        public string ReviewDoctorId
        {
            get { return _reviewDoctorId; }
            set { _reviewDoctorId = value; }
        }

        /// <summary>
        /// QualityDoneNote is free text with no length limit set here.
        /// </summary>
        string _qualityDoneNote = string.Empty;
        [DataMember]
        public string QualityDoneNote
        {
            get { return _qualityDoneNote; }
            set { _qualityDoneNote = value; }
        }

        string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// StateCode is a byte from 0 to 255. An int value such as 260, cast in an unchecked
        /// context, becomes 4.
        /// </summary>
        byte _stateCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte StateCode
        {
            get { return _stateCode; }
            set { _stateCode = value; }
        }

        /// <summary>
        /// last_modified holds only what the caller assigns; no setter in this class refreshes it.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion

    }
}
