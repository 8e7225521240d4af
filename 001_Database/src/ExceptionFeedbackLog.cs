/*
 * Holds one exception-feedback record as a flat set of properties for data-contract serialization.
 * No method here reads, checks or combines the values. Each property is a plain get/set over a
 * private field. Each field starts at a fixed value: an empty string, false, or a DefaultValue
 * constant for dates and numbers. Those starting values apply only when the object is built with
 * new; after that, every setter accepts whatever is passed, including null for strings. The same
 * bookkeeping members (record, operator, user, unit, state code, last_modified) and
 * ExceptionFeedbackId also appear in QualityCheckLog and QualityCheckPlanLog.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is given, so the contract name is the class name and the contract
    /// namespace comes from the CLR namespace Database. Renaming the class or moving it changes
    /// what peers expect. Only members tagged DataMember take part.
    /// </summary>
    [DataContract]
    public class ExceptionFeedbackLog
    {

        #region public properties
        /// <summary>
        /// Field initializers like this one run as part of the constructor. DataContractSerializer
        /// creates objects without calling the constructor, so a member missing from an incoming
        /// payload is left at null, zero or DateTime's default, not at the value written here.
        /// </summary>
        string _recordId = string.Empty;
        /// <summary>
        /// With no Name argument, each member's wire name is the property name exactly. Changing a
        /// property's spelling or case, as in status or el_liang, breaks payloads written under the
        /// old name.
        /// </summary>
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

        /// <summary>
        /// Dates start at DefaultValue.DefaultValueForNullDate from eroStandComm. Code that tests
        /// whether a date was filled in has to compare against that constant, since a DateTime
        /// cannot hold null.
        /// </summary>
        DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _recordDate; }
            set { _recordDate = value; }
        }

        /// <summary>
        /// status is a free string with no allowed values set in this class. It sits alongside the
        /// numeric StateCode, and nothing here keeps the two in step.
        /// </summary>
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

        string _senderId = string.Empty;
        [DataMember]
        public string SenderId
        {
            get { return _senderId; }
            set { _senderId = value; }
        }

        string _groupId = string.Empty;
        [DataMember]
        public string GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }

        string _checkId = string.Empty;
        [DataMember]
        public string CheckId
        {
            get { return _checkId; }
            set { _checkId = value; }
        }

        /// <summary>
        /// ExceptionFeedbackId is stored as given. QualityCheckLog and QualityCheckPlanLog carry a
        /// member of the same name, but no code here looks it up or checks that it matches
        /// anything.
        /// </summary>
        string _exceptionFeedbackId = string.Empty;
        [DataMember]
        public string ExceptionFeedbackId
        {
            get { return _exceptionFeedbackId; }
            set { _exceptionFeedbackId = value; }
        }

        /// <summary>
        /// The follow-up moment is split in two: FollowUpDate is a DateTime and FollowUpTime is an
        /// unparsed string. Combining them into one point in time is left to callers.
        /// </summary>
        DateTime _followUpDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime FollowUpDate
        {
            get { return _followUpDate; }
            set { _followUpDate = value; }
        }

        string _followUpTime = string.Empty;
        [DataMember]
        public string FollowUpTime
        {
            get { return _followUpTime; }
            set { _followUpTime = value; }
        }

        string _followUpMethod = string.Empty;
        [DataMember]
        public string FollowUpMethod
        {
            get { return _followUpMethod; }
            set { _followUpMethod = value; }
        }

        /// <summary>
        /// Boolean flags default to false and stand apart from the other members. Setting
        /// CheckedFlag does not touch any date, name or text here.
        /// </summary>
        bool _checkedFlag = false;
        [DataMember]
        public bool CheckedFlag
        {
            get { return _checkedFlag; }
            set { _checkedFlag = value; }
        }

        /// <summary>
        /// The vital-sign members use fixed numeric types: decimal for temperature, int for the two
        /// pressures and byte for pulse. Each starts at its own DefaultValue constant.
        /// </summary>
        decimal _bodyTemperature = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal BodyTemperature
        {
            get { return _bodyTemperature; }
            set { _bodyTemperature = value; }
        }

        int _systolicPressure = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SystolicPressure
        {
            get { return _systolicPressure; }
            set { _systolicPressure = value; }
        }

        int _diastolicPressure = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int DiastolicPressure
        {
            get { return _diastolicPressure; }
            set { _diastolicPressure = value; }
        }

        /// <summary>
        /// PulseRate is a byte, so it holds only 0 to 255, and an int reading needs a cast. In an
        /// unchecked context (byte)300 wraps to 44; in a checked context the cast throws
        /// OverflowException.
        /// </summary>
        byte _pulseRate = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PulseRate
        {
            get { return _pulseRate; }
            set { _pulseRate = value; }
        }

        string _recordType = string.Empty;
        [DataMember]
        public string RecordType
        {
            get { return _recordType; }
            set { _recordType = value; }
        }

        string _recordText = string.Empty;
        [DataMember]
        public string RecordText
        {
            get { return _recordText; }
            set { _recordText = value; }
        }

        string _referralSummary = string.Empty;
        [DataMember]
        public string ReferralSummary
        {
            get { return _referralSummary; }
            set { _referralSummary = value; }
        }

        string _referenceText = string.Empty;
        [DataMember]
        public string ReferenceText
        {
            get { return _referenceText; }
            set { _referenceText = value; }
        }

        string _referenceAbnormality = string.Empty;
        [DataMember]
        public string ReferenceAbnormality
        {
            get { return _referenceAbnormality; }
            set { _referenceAbnormality = value; }
        }

        /// <summary>
        /// Grade is also a byte, so values are limited to 0 through 255. This class gives no
        /// particular grade a meaning.
        /// </summary>
        byte _grade = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Grade
        {
            get { return _grade; }
            set { _grade = value; }
        }

        string _finalAssessment = string.Empty;
        [DataMember]
        public string FinalAssessment
        {
            get { return _finalAssessment; }
            set { _finalAssessment = value; }
        }

        string _finalAssessmentAbnormality = string.Empty;
        [DataMember]
        public string FinalAssessmentAbnormality
        {
            get { return _finalAssessmentAbnormality; }
            set { _finalAssessmentAbnormality = value; }
        }

        string _consultReview = string.Empty;
        [DataMember]
        public string ConsultReview
        {
            get { return _consultReview; }
            set { _consultReview = value; }
        }

        string _feedbackReview = string.Empty;
        [DataMember]
        public string FeedbackReview
        {
            get { return _feedbackReview; }
            set { _feedbackReview = value; }
        }

        string _guidelineReview = string.Empty;
        [DataMember]
        public string GuidelineReview
        {
            get { return _guidelineReview; }
            set { _guidelineReview = value; }
        }

        string _reviewRemarkNote = string.Empty;
        [DataMember]
        public string ReviewRemarkNote
        {
            get { return _reviewRemarkNote; }
            set { _reviewRemarkNote = value; }
        }

        string _elementName = string.Empty;
        [DataMember]
        public string ElementName
        {
            get { return _elementName; }
            set { _elementName = value; }
        }

        string _elementSpec = string.Empty;
        [DataMember]
        public string ElementSpec
        {
            get { return _elementSpec; }
            set { _elementSpec = value; }
        }

        /// <summary>
        /// el_liang keeps this exact spelling as its wire name. Its content is a free string with
        /// no format rule applied here.
        /// </summary>
        string _el_liang = string.Empty;
        [DataMember]
        public string el_liang
        {
            get { return _el_liang; }
            set { _el_liang = value; }
        }

        string _elementForm = string.Empty;
        [DataMember]
        public string ElementForm
        {
            get { return _elementForm; }
            set { _elementForm = value; }
        }

        string _elementAbnormality = string.Empty;
        [DataMember]
        public string ElementAbnormality
        {
            get { return _elementAbnormality; }
            set { _elementAbnormality = value; }
        }

        string _category = string.Empty;
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }

        string _gender = string.Empty;
        [DataMember]
        public string Gender
        {
            get { return _gender; }
            set { _gender = value; }
        }

        string _psychologicalStatus = string.Empty;
        [DataMember]
        public string PsychologicalStatus
        {
            get { return _psychologicalStatus; }
            set { _psychologicalStatus = value; }
        }

        string _healthStatus = string.Empty;
        [DataMember]
        public string HealthStatus
        {
            get { return _healthStatus; }
            set { _healthStatus = value; }
        }

        string _diseaseDiagnosis = string.Empty;
        [DataMember]
        public string DiseaseDiagnosis
        {
            get { return _diseaseDiagnosis; }
            set { _diseaseDiagnosis = value; }
        }

        string _provisionalDiagnosis = string.Empty;
        [DataMember]
        public string ProvisionalDiagnosis
        {
            get { return _provisionalDiagnosis; }
            set { _provisionalDiagnosis = value; }
        }

        /// <summary>
        /// ReferralFlag does not gate the referral members below it. Reason, institution and
        /// department can be filled in or left empty whatever the flag says.
        /// </summary>
        bool _referralFlag = false;
        [DataMember]
        public bool ReferralFlag
        {
            get { return _referralFlag; }
            set { _referralFlag = value; }
        }

        string _referralReason = string.Empty;
        [DataMember]
        public string ReferralReason
        {
            get { return _referralReason; }
            set { _referralReason = value; }
        }

        string _referralInstitutionName = string.Empty;
        [DataMember]
        public string ReferralInstitutionName
        {
            get { return _referralInstitutionName; }
            set { _referralInstitutionName = value; }
        }

        /// <summary>
        /// zz_jgid and zz_ksid sit beside the institution and department names, but nothing here
        /// ties each identifier to its name. Callers must set both sides together to keep them
        /// consistent.
        /// </summary>
        string _zz_jgid = string.Empty;
        [DataMember]
        public string zz_jgid
        {
            get { return _zz_jgid; }
            set { _zz_jgid = value; }
        }

        string _referralDepartmentName = string.Empty;
        [DataMember]
        public string ReferralDepartmentName
        {
            get { return _referralDepartmentName; }
            set { _referralDepartmentName = value; }
        }

        string _zz_ksid = string.Empty;
        [DataMember]
        public string zz_ksid
        {
            get { return _zz_ksid; }
            set { _zz_ksid = value; }
        }

        string _remarkNote = string.Empty;
        [DataMember]
        public string RemarkNote
        {
            get { return _remarkNote; }
            set { _remarkNote = value; }
        }

        string _sendReasonId = string.Empty;
        [DataMember]
        public string SendReasonId
        {
            get { return _sendReasonId; }
            set { _sendReasonId = value; }
        }

        string _sendReason = string.Empty;
        [DataMember]
        public string SendReason
        {
            get { return _sendReason; }
            set { _sendReason = value; }
        }

        string _senderDoctor = string.Empty;
        [DataMember]
        public string SenderDoctor
        {
            get { return _senderDoctor; }
            set { _senderDoctor = value; }
        }

        string _fsysid = string.Empty;
        [DataMember]
        public string fsysid
        {
            get { return _fsysid; }
            set { _fsysid = value; }
        }

        /// <summary>
        /// AppointmentWeekday is a separate string, not computed from AppointmentDate. If the date
        /// changes, the weekday keeps whatever was last assigned.
        /// </summary>
        DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime AppointmentDate
        {
            get { return _appointmentDate; }
            set { _appointmentDate = value; }
        }

        string _appointmentWeekday = string.Empty;
        [DataMember]
        public string AppointmentWeekday
        {
            get { return _appointmentWeekday; }
            set { _appointmentWeekday = value; }
        }

        bool _confirmedFlag = false;
        [DataMember]
        public bool ConfirmedFlag
        {
            get { return _confirmedFlag; }
            set { _confirmedFlag = value; }
        }

        string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// StateCode is a byte, limited to 0 to 255, and starts at
        /// DefaultValue.DefaultValueForByte. The class attaches no meaning to its values.
        /// </summary>
        byte _stateCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte StateCode
        {
            get { return _stateCode; }
            set { _stateCode = value; }
        }

        /// <summary>
        /// last_modified is an ordinary settable field. No setter in this class updates it when
        /// other members change, so it holds only what the caller assigns.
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
