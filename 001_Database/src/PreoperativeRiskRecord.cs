/*
 * Holds one preoperative risk assessment as a data-contract object. It has the shared log and
 * ownership block, then surgery and anesthesia details, several assessed items stored as a text
 * value with a byte score beside it, flag bytes, and sign-off triplets of name, id and date for
 * the anesthesiologist, surgeon, circulating nurse and attending doctor. No total risk is computed
 * from the scores. Every property is a bare get/set with no validation, so the caller keeps each
 * text value and its score in step.
 */
using System;

using System.Runtime.Serialization;

namespace Database
{
    #region PreoperativeRiskRecord
    /// <summary>
    /// DataContractSerializer writes only the [DataMember] properties, by property name and in
    /// alphabetical order by default. On deserialization it skips the constructor and field
    /// initializers, so absent members come back null, zero or false rather than the defaults
    /// below.
    /// </summary>
    [DataContract]
    public class PreoperativeRiskRecord
    {
        #region 构造
        public PreoperativeRiskRecord()
        { }
        #endregion

        #region 字段
        string _logId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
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

        DateTime _recordDate = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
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

        string _logRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }

        string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        /// <summary>
        /// AssessmentId is this assessment's own string key, held next to the generic LogId; the
        /// class links it to nothing.
        /// </summary>
        string _assessmentId = string.Empty;
        [DataMember]
        public string AssessmentId
        {
            get { return _assessmentId; }
            set { _assessmentId = value; }
        }

        string _wardId = string.Empty;
        [DataMember]
        public string WardId
        {
            get { return _wardId; }
            set { _wardId = value; }
        }

        string _surgeryName = string.Empty;
        [DataMember]
        public string SurgeryName
        {
            get { return _surgeryName; }
            set { _surgeryName = value; }
        }

        /// <summary>
        /// The anesthesia method is text and its score is a separate byte, so changing the method
        /// does not reset or recompute the score.
        /// </summary>
        string _anesthesiaMethod = string.Empty;
        [DataMember]
        public string AnesthesiaMethod
        {
            get { return _anesthesiaMethod; }
            set { _anesthesiaMethod = value; }
        }

        byte _anesthesiaScore = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte AnesthesiaScore
        {
            get { return _anesthesiaScore; }
            set { _anesthesiaScore = value; }
        }

        /// <summary>
        /// Each sign-off has three members: name, id and a date that defaults to the null-date
        /// constant. A slot whose date still equals that constant has had no date assigned.
        /// </summary>
        string _anesthesiologistName = string.Empty;
        [DataMember]
        public string AnesthesiologistName
        {
            get { return _anesthesiologistName; }
            set { _anesthesiologistName = value; }
        }

        string _anesthesiologistId = string.Empty;
        [DataMember]
        public string AnesthesiologistId
        {
            get { return _anesthesiologistId; }
            set { _anesthesiologistId = value; }
        }

        DateTime _anesthesiologistSignDate = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime AnesthesiologistSignDate
        {
            get { return _anesthesiologistSignDate; }
            set { _anesthesiologistSignDate = value; }
        }

        /// <summary>
        /// Status check, duration and operating-room time each pair a string with a byte score.
        /// Scores take 0 to 255 with no range check, so a score of 3 is stored as is, whatever the
        /// text beside it says.
        /// </summary>
        string _surgeryStatusCheck = string.Empty;
        [DataMember]
        public string SurgeryStatusCheck
        {
            get { return _surgeryStatusCheck; }
            set { _surgeryStatusCheck = value; }
        }

        byte _surgeryStatusCheckScore = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte SurgeryStatusCheckScore
        {
            get { return _surgeryStatusCheckScore; }
            set { _surgeryStatusCheckScore = value; }
        }

        /// <summary>
        /// Duration is a string, so "2h" and "120 min" are both accepted; only the byte score
        /// beside it is numeric.
        /// </summary>
        string _surgeryDuration = string.Empty;
        [DataMember]
        public string SurgeryDuration
        {
            get { return _surgeryDuration; }
            set { _surgeryDuration = value; }
        }

        byte _surgeryDurationScore = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte SurgeryDurationScore
        {
            get { return _surgeryDurationScore; }
            set { _surgeryDurationScore = value; }
        }

        /// <summary>
        /// SurgeryCategory has no score of its own, unlike the items around it.
        /// </summary>
        string _surgeryCategory = string.Empty;
        [DataMember]
        public string SurgeryCategory
        {
            get { return _surgeryCategory; }
            set { _surgeryCategory = value; }
        }

        /// <summary>
        /// PreopSupplementFlag and PostopCheckFlag are bytes rather than bools, so more than two
        /// states fit; this class gives no meaning to any value.
        /// </summary>
        byte _preopSupplementFlag = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PreopSupplementFlag
        {
            get { return _preopSupplementFlag; }
            set { _preopSupplementFlag = value; }
        }

        /// <summary>
        /// The surgeon sign-off uses the same name, id and date layout. Its date has no link to
        /// OperatingRoomTime.
        /// </summary>
        string _surgeonName = string.Empty;
        [DataMember]
        public string SurgeonName
        {
            get { return _surgeonName; }
            set { _surgeonName = value; }
        }

        string _surgeonId = string.Empty;
        [DataMember]
        public string SurgeonId
        {
            get { return _surgeonId; }
            set { _surgeonId = value; }
        }

        DateTime _surgeonSignDate = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime SurgeonSignDate
        {
            get { return _surgeonSignDate; }
            set { _surgeonSignDate = value; }
        }

        /// <summary>
        /// IsEmergencySurgery is a real bool defaulting to false, independent of the
        /// SurgeryCategory text.
        /// </summary>
        bool _isEmergencySurgery = false;
        [DataMember]
        public bool IsEmergencySurgery
        {
            get { return _isEmergencySurgery; }
            set { _isEmergencySurgery = value; }
        }

        string _operatingRoomTime = string.Empty;
        [DataMember]
        public string OperatingRoomTime
        {
            get { return _operatingRoomTime; }
            set { _operatingRoomTime = value; }
        }

        byte _operatingRoomTimeScore = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte OperatingRoomTimeScore
        {
            get { return _operatingRoomTimeScore; }
            set { _operatingRoomTimeScore = value; }
        }

        byte _postopCheckFlag = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PostopCheckFlag
        {
            get { return _postopCheckFlag; }
            set { _postopCheckFlag = value; }
        }

        /// <summary>
        /// The circulating nurse sign-off follows the same triplet. Each of its members is set
        /// independently, so a name without a date can be stored.
        /// </summary>
        string _circulatingNurseName = string.Empty;
        [DataMember]
        public string CirculatingNurseName
        {
            get { return _circulatingNurseName; }
            set { _circulatingNurseName = value; }
        }

        string _circulatingNurseId = string.Empty;
        [DataMember]
        public string CirculatingNurseId
        {
            get { return _circulatingNurseId; }
            set { _circulatingNurseId = value; }
        }

        DateTime _circulatingNurseSignDate = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CirculatingNurseSignDate
        {
            get { return _circulatingNurseSignDate; }
            set { _circulatingNurseSignDate = value; }
        }

        /// <summary>
        /// Condition notes and the "other" text are two free-text members, and neither is required.
        /// </summary>
        string _patientConditionNotes = string.Empty;
        [DataMember]
        public string PatientConditionNotes
        {
            get { return _patientConditionNotes; }
            set { _patientConditionNotes = value; }
        }

        string _patientConditionOther = string.Empty;
        [DataMember]
        public string PatientConditionOther
        {
            get { return _patientConditionOther; }
            set { _patientConditionOther = value; }
        }

        string _attendingDoctorName = string.Empty;
        [DataMember]
        public string AttendingDoctorName
        {
            get { return _attendingDoctorName; }
            set { _attendingDoctorName = value; }
        }

        string _attendingDoctorId = string.Empty;
        [DataMember]
        public string AttendingDoctorId
        {
            get { return _attendingDoctorId; }
            set { _attendingDoctorId = value; }
        }

        DateTime _attendingDoctorSignDate = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime AttendingDoctorSignDate
        {
            get { return _attendingDoctorSignDate; }
            set { _attendingDoctorSignDate = value; }
        }

        string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// RecordState and last_modified close the shared block that also ends the other two
        /// records. The class never sets last_modified itself.
        /// </summary>
        byte _recordState = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte RecordState
        {
            get { return _recordState; }
            set { _recordState = value; }
        }

        DateTime _last_modified = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
    #endregion

}
