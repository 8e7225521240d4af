/*
 * Holds one post-anesthesia follow-up as a serializable set of values, where each data-member
 * property only reads or writes its private field and nothing is validated or derived. Its leading
 * identity, operator, date, status and remark members and its trailing UnitId, State and
 * last_modified members have the same names as those in the assessment record. The two classes are
 * still unrelated types, so values must be copied across member by member. Strings start empty,
 * and the date and byte members start from DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Property names, including the lowercase status, cs_stewerd and last_modified, are written as
    /// the serialized element names. Renaming any of them changes the serialized form.
    /// </summary>
    [DataContractAttribute()]
    public class AnesthesiaFollowUpRecord
    {
        /// <summary>
        /// The field initializers apply only when code calls this constructor. A
        /// DataContractSerializer read skips both, so absent members stay null, zero or
        /// DateTime.MinValue.
        /// </summary>
        public AnesthesiaFollowUpRecord()
        {
        }

        private string _recordId = string.Empty;
        [DataMemberAttribute()]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }

        private string _operatorId = string.Empty;
        [DataMemberAttribute()]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }

        private string _operatorName = string.Empty;
        [DataMemberAttribute()]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }

        /// <summary>
        /// Date cannot be null, so an unset value is the null-date constant. Test for it by
        /// comparing with DefaultValue.DefaultValueForNullDate, not by checking for null.
        /// </summary>
        private DateTime _date = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute()]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }

        /// <summary>
        /// This free-text member is independent of the byte State member at the end, and setting
        /// one leaves the other unchanged.
        /// </summary>
        private string _status = string.Empty;
        [DataMemberAttribute()]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        private string _remark = string.Empty;
        [DataMemberAttribute()]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }

        private string _patientId = string.Empty;
        [DataMemberAttribute()]
        public string PatientId
        {
            get { return _patientId; }
            set { _patientId = value; }
        }

        private string _archiveId = string.Empty;
        [DataMemberAttribute()]
        public string ArchiveId
        {
            get { return _archiveId; }
            set { _archiveId = value; }
        }

        /// <summary>
        /// FollowUpId is stored apart from RecordId and ArchiveId, and the class does not check
        /// that they match.
        /// </summary>
        private string _followUpId = string.Empty;
        [DataMemberAttribute()]
        public string FollowUpId
        {
            get { return _followUpId; }
            set { _followUpId = value; }
        }

        private string _patientName = string.Empty;
        [DataMemberAttribute()]
        public string PatientName
        {
            get { return _patientName; }
            set { _patientName = value; }
        }

        private string _gender = string.Empty;
        [DataMemberAttribute()]
        public string Gender
        {
            get { return _gender; }
            set { _gender = value; }
        }

        /// <summary>
        /// Age is a byte limited to 0 to 255. Larger ints wrap under an unchecked cast (300 becomes
        /// 44) or throw OverflowException through Convert.ToByte.
        /// </summary>
        private byte _age = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte Age
        {
            get { return _age; }
            set { _age = value; }
        }

        /// <summary>
        /// This class names its department member DepartmentName, while the assessment record uses
        /// Department. Code copying between them must map the two names by hand.
        /// </summary>
        private string _departmentName = string.Empty;
        [DataMemberAttribute()]
        public string DepartmentName
        {
            get { return _departmentName; }
            set { _departmentName = value; }
        }

        private string _bedNumber = string.Empty;
        [DataMemberAttribute()]
        public string BedNumber
        {
            get { return _bedNumber; }
            set { _bedNumber = value; }
        }

        private string _hospitalNumber = string.Empty;
        [DataMemberAttribute()]
        public string HospitalNumber
        {
            get { return _hospitalNumber; }
            set { _hospitalNumber = value; }
        }

        private string _primarySurgery = string.Empty;
        [DataMemberAttribute()]
        public string PrimarySurgery
        {
            get { return _primarySurgery; }
            set { _primarySurgery = value; }
        }

        private string _anesthesiaMethod = string.Empty;
        [DataMemberAttribute()]
        public string AnesthesiaMethod
        {
            get { return _anesthesiaMethod; }
            set { _anesthesiaMethod = value; }
        }

        /// <summary>
        /// The duration is a string, not a number or TimeSpan, so no arithmetic or range check is
        /// done on it. Code that parses it must cope with any text, including empty.
        /// </summary>
        private string _anesthesiaDuration = string.Empty;
        [DataMemberAttribute()]
        public string AnesthesiaDuration
        {
            get { return _anesthesiaDuration; }
            set { _anesthesiaDuration = value; }
        }

        /// <summary>
        /// The check members from here through LumbarPunctureCheck are all free-text strings with
        /// no fixed vocabulary. An empty string means nothing was recorded.
        /// </summary>
        private string _patientRiskCheck = string.Empty;
        [DataMemberAttribute()]
        public string PatientRiskCheck
        {
            get { return _patientRiskCheck; }
            set { _patientRiskCheck = value; }
        }

        private string _skinTestCheck = string.Empty;
        [DataMemberAttribute()]
        public string SkinTestCheck
        {
            get { return _skinTestCheck; }
            set { _skinTestCheck = value; }
        }

        /// <summary>
        /// This member keeps its exact lowercase name, which is also its serialized name. Like its
        /// neighbours, it is an unchecked string.
        /// </summary>
        private string _cs_stewerd = string.Empty;
        [DataMemberAttribute()]
        public string cs_stewerd
        {
            get { return _cs_stewerd; }
            set { _cs_stewerd = value; }
        }

        private string _airwayCheck = string.Empty;
        [DataMemberAttribute()]
        public string AirwayCheck
        {
            get { return _airwayCheck; }
            set { _airwayCheck = value; }
        }

        private string _respiratoryCheck = string.Empty;
        [DataMemberAttribute()]
        public string RespiratoryCheck
        {
            get { return _respiratoryCheck; }
            set { _respiratoryCheck = value; }
        }

        private string _circulationCheck = string.Empty;
        [DataMemberAttribute()]
        public string CirculationCheck
        {
            get { return _circulationCheck; }
            set { _circulationCheck = value; }
        }

        private string _anesthesiaDrugCheck = string.Empty;
        [DataMemberAttribute()]
        public string AnesthesiaDrugCheck
        {
            get { return _anesthesiaDrugCheck; }
            set { _anesthesiaDrugCheck = value; }
        }

        private string _oxygenSupplyCheck = string.Empty;
        [DataMemberAttribute()]
        public string OxygenSupplyCheck
        {
            get { return _oxygenSupplyCheck; }
            set { _oxygenSupplyCheck = value; }
        }

        private string _oxygenAssessmentCheck = string.Empty;
        [DataMemberAttribute()]
        public string OxygenAssessmentCheck
        {
            get { return _oxygenAssessmentCheck; }
            set { _oxygenAssessmentCheck = value; }
        }

        private string _consciousnessCheck = string.Empty;
        [DataMemberAttribute()]
        public string ConsciousnessCheck
        {
            get { return _consciousnessCheck; }
            set { _consciousnessCheck = value; }
        }

        private string _muscleRelaxantCheck = string.Empty;
        [DataMemberAttribute()]
        public string MuscleRelaxantCheck
        {
            get { return _muscleRelaxantCheck; }
            set { _muscleRelaxantCheck = value; }
        }

        private string _lumbarPunctureCheck = string.Empty;
        [DataMemberAttribute()]
        public string LumbarPunctureCheck
        {
            get { return _lumbarPunctureCheck; }
            set { _lumbarPunctureCheck = value; }
        }

        /// <summary>
        /// OperatingRoomTime starts at the null-date constant and is independent of Date, so each
        /// must be set separately.
        /// </summary>
        private DateTime _operatingRoomTime = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute()]
        public DateTime OperatingRoomTime
        {
            get { return _operatingRoomTime; }
            set { _operatingRoomTime = value; }
        }

        /// <summary>
        /// The name and the id below are stored separately, and neither setter fills in the other.
        /// </summary>
        private string _anesthesiologist = string.Empty;
        [DataMemberAttribute()]
        public string Anesthesiologist
        {
            get { return _anesthesiologist; }
            set { _anesthesiologist = value; }
        }

        private string _anesthesiologistId = string.Empty;
        [DataMemberAttribute()]
        public string AnesthesiologistId
        {
            get { return _anesthesiologistId; }
            set { _anesthesiologistId = value; }
        }

        /// <summary>
        /// UnitId is an unchecked string. It is kept apart from every other identifier in the
        /// record.
        /// </summary>
        private string _unitId = string.Empty;
        [DataMemberAttribute()]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// State accepts any byte from 0 to 255 and starts from DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }

        /// <summary>
        /// No setter updates last_modified, so it keeps the null-date constant until a caller sets
        /// it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
