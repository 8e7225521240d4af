/*
 * Holds one quality-check record as settable properties for data-contract serialization, with no
 * logic of its own. Each property reads and writes a private field whose initializer supplies the
 * starting value: an empty string, false, or a DefaultValue constant. The leading bookkeeping
 * members and ExceptionFeedbackId match those in ExceptionFeedbackLog. The same contract rules
 * apply: wire names equal property names, and initializers are skipped when the serializer creates
 * the object.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is set, so the contract is identified by the class name and the CLR
    /// namespace Database.
    /// </summary>
    [DataContract]
    public class QualityCheckLog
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
        /// ExceptionFeedbackId is a plain string. The class does not check it against any
        /// ExceptionFeedbackLog record.
        /// </summary>
        string _exceptionFeedbackId = string.Empty;
        [DataMember]
        public string ExceptionFeedbackId
        {
            get { return _exceptionFeedbackId; }
            set { _exceptionFeedbackId = value; }
        }

        /// <summary>
        /// CreatedDate, StartTime and CompletionTime all start at
        /// DefaultValue.DefaultValueForNullDate. Nothing here orders them, so a completion time
        /// earlier than the start time is accepted.
        /// </summary>
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

        bool _qualityFlag = false;
        [DataMember]
        public bool QualityFlag
        {
            get { return _qualityFlag; }
            set { _qualityFlag = value; }
        }

        /// <summary>
        /// kfzl_state is a string kept beside the QualityFlag bool, and kfzl_zd_dybid further down
        /// is also a free string. Both keep their exact names as contract member names.
        /// </summary>
        string _kfzl_state = string.Empty;
        [DataMember]
        public string kfzl_state
        {
            get { return _kfzl_state; }
            set { _kfzl_state = value; }
        }

        DateTime _startTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime StartTime
        {
            get { return _startTime; }
            set { _startTime = value; }
        }

        /// <summary>
        /// MakerUnitId and MakerUnitName are stored apart from UnitId. The class does not require
        /// the two unit identifiers to match.
        /// </summary>
        string _makerUnitId = string.Empty;
        [DataMember]
        public string MakerUnitId
        {
            get { return _makerUnitId; }
            set { _makerUnitId = value; }
        }

        string _makerUnitName = string.Empty;
        [DataMember]
        public string MakerUnitName
        {
            get { return _makerUnitName; }
            set { _makerUnitName = value; }
        }

        string _makerDoctor = string.Empty;
        [DataMember]
        public string MakerDoctor
        {
            get { return _makerDoctor; }
            set { _makerDoctor = value; }
        }

        string _makerDoctorId = string.Empty;
        [DataMember]
        public string MakerDoctorId
        {
            get { return _makerDoctorId; }
            set { _makerDoctorId = value; }
        }

        string _makerTemplate = string.Empty;
        [DataMember]
        public string MakerTemplate
        {
            get { return _makerTemplate; }
            set { _makerTemplate = value; }
        }

        string _kfzl_zd_dybid = string.Empty;
        [DataMember]
        public string kfzl_zd_dybid
        {
            get { return _kfzl_zd_dybid; }
            set { _kfzl_zd_dybid = value; }
        }

        /// <summary>
        /// CompletedFlag is not derived from CompletionTime or CompletedBy. Setting the flag leaves
        /// those members as they were, so callers have to update them together.
        /// </summary>
        bool _completedFlag = false;
        [DataMember]
        public bool CompletedFlag
        {
            get { return _completedFlag; }
            set { _completedFlag = value; }
        }

        DateTime _completionTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CompletionTime
        {
            get { return _completionTime; }
            set { _completionTime = value; }
        }

        string _completionType = string.Empty;
        [DataMember]
        public string CompletionType
        {
            get { return _completionType; }
            set { _completionType = value; }
        }

        string _completedBy = string.Empty;
        [DataMember]
        public string CompletedBy
        {
            get { return _completedBy; }
            set { _completedBy = value; }
        }

        /// <summary>
        /// CompletedById and CompletedBy, like MakerDoctorId and MakerDoctor, are an identifier and
        /// a name held separately, with no link enforced between them.
        /// </summary>
        string _completedById = string.Empty;
        [DataMember]
        public string CompletedById
        {
            get { return _completedById; }
            set { _completedById = value; }
        }

        string _completionNote = string.Empty;
        [DataMember]
        public string CompletionNote
        {
            get { return _completionNote; }
            set { _completionNote = value; }
        }

        string _qualityRemark = string.Empty;
        [DataMember]
        public string QualityRemark
        {
            get { return _qualityRemark; }
            set { _qualityRemark = value; }
        }

        string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// StateCode holds 0 to 255 as a byte, so assigning a larger int needs a cast. In an
        /// unchecked context the cast keeps only the low eight bits, so 256 becomes 0.
        /// </summary>
        byte _stateCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte StateCode
        {
            get { return _stateCode; }
            set { _stateCode = value; }
        }

        /// <summary>
        /// last_modified changes only when a caller sets it; the other setters leave it alone.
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
