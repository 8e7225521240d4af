/*
 * Holds one patient visit as a serializable set of values: free-text findings, several dates, and
 * vital signs stored as byte or decimal. Each data-member property only reads or writes its
 * private field, so no range, unit or cross-field rule is applied. It shares the identity,
 * operator, status, remark and trailing UnitId, State and last_modified member names with the two
 * anesthesia records, but it is a separate type. Strings start empty, and the date, byte and
 * decimal members start from DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Every member below is serialized under its exact property name, so the lowercase status,
    /// sfysid and last_modified must keep their spelling for existing readers to match.
    /// </summary>
    [DataContractAttribute()]
    public class PatientVisitRecord
    {
        /// <summary>
        /// Deserialization through DataContractSerializer bypasses this constructor and the
        /// initializers. Absent members then hold null, zero or DateTime.MinValue instead of the
        /// defaults set below.
        /// </summary>
        public PatientVisitRecord()
        {
        }

        /// <summary>
        /// The key is an unchecked string; an empty value is accepted.
        /// </summary>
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
        /// An unset Date is the null-date constant, because DateTime cannot hold null.
        /// </summary>
        private DateTime _date = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute()]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }

        /// <summary>
        /// This free-text member is independent of the byte State member at the end.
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
        /// VisitId is stored alongside RecordId and ArchiveId with no check that they agree.
        /// </summary>
        private string _visitId = string.Empty;
        [DataMemberAttribute()]
        public string VisitId
        {
            get { return _visitId; }
            set { _visitId = value; }
        }

        private string _surgeryType = string.Empty;
        [DataMemberAttribute()]
        public string SurgeryType
        {
            get { return _surgeryType; }
            set { _surgeryType = value; }
        }

        private string _visitMethod = string.Empty;
        [DataMemberAttribute()]
        public string VisitMethod
        {
            get { return _visitMethod; }
            set { _visitMethod = value; }
        }

        /// <summary>
        /// VisitDate and ExamNoticeDate below are separate from Date, and each starts from the
        /// null-date constant. The class does not require any order among them.
        /// </summary>
        private DateTime _visitDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute()]
        public DateTime VisitDate
        {
            get { return _visitDate; }
            set { _visitDate = value; }
        }

        private string _chiefComplaint = string.Empty;
        [DataMemberAttribute()]
        public string ChiefComplaint
        {
            get { return _chiefComplaint; }
            set { _chiefComplaint = value; }
        }

        private DateTime _examNoticeDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute()]
        public DateTime ExamNoticeDate
        {
            get { return _examNoticeDate; }
            set { _examNoticeDate = value; }
        }

        /// <summary>
        /// The exam findings from here on are free-text strings. Nothing checks that they fit a
        /// fixed set of values.
        /// </summary>
        private string _examBodyCheck = string.Empty;
        [DataMemberAttribute()]
        public string ExamBodyCheck
        {
            get { return _examBodyCheck; }
            set { _examBodyCheck = value; }
        }

        private string _examXrayCheck = string.Empty;
        [DataMemberAttribute()]
        public string ExamXrayCheck
        {
            get { return _examXrayCheck; }
            set { _examXrayCheck = value; }
        }

        private string _examUrineCheck = string.Empty;
        [DataMemberAttribute()]
        public string ExamUrineCheck
        {
            get { return _examUrineCheck; }
            set { _examUrineCheck = value; }
        }

        private string _examBloodGasStatus = string.Empty;
        [DataMemberAttribute()]
        public string ExamBloodGasStatus
        {
            get { return _examBloodGasStatus; }
            set { _examBloodGasStatus = value; }
        }

        private string _complicationStatus = string.Empty;
        [DataMemberAttribute()]
        public string ComplicationStatus
        {
            get { return _complicationStatus; }
            set { _complicationStatus = value; }
        }

        private string _specialAnesthesiaStatus = string.Empty;
        [DataMemberAttribute()]
        public string SpecialAnesthesiaStatus
        {
            get { return _specialAnesthesiaStatus; }
            set { _specialAnesthesiaStatus = value; }
        }

        /// <summary>
        /// Weight is decimal and keeps fractional digits exactly. No unit or range is enforced.
        /// </summary>
        private decimal _weight = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute()]
        public decimal Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }

        /// <summary>
        /// The exam pressures are bytes, so only 0 to 255 fit, and a reading of 260 cannot be
        /// stored. Neither the exam pair nor the later SystolicPressure/DiastolicPressure pair is
        /// checked for systolic being higher than diastolic.
        /// </summary>
        private byte _examSystolicPressure = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte ExamSystolicPressure
        {
            get { return _examSystolicPressure; }
            set { _examSystolicPressure = value; }
        }

        private byte _examDiastolicPressure = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte ExamDiastolicPressure
        {
            get { return _examDiastolicPressure; }
            set { _examDiastolicPressure = value; }
        }

        private string _examBasicStatus = string.Empty;
        [DataMemberAttribute()]
        public string ExamBasicStatus
        {
            get { return _examBasicStatus; }
            set { _examBasicStatus = value; }
        }

        private string _examSpecialCondition = string.Empty;
        [DataMemberAttribute()]
        public string ExamSpecialCondition
        {
            get { return _examSpecialCondition; }
            set { _examSpecialCondition = value; }
        }

        /// <summary>
        /// The post-operative members are free text, separate from the exam members above. Filling
        /// one group never fills the other.
        /// </summary>
        private string _postOpBasicStatus = string.Empty;
        [DataMemberAttribute()]
        public string PostOpBasicStatus
        {
            get { return _postOpBasicStatus; }
            set { _postOpBasicStatus = value; }
        }

        private string _postOpLabResult = string.Empty;
        [DataMemberAttribute()]
        public string PostOpLabResult
        {
            get { return _postOpLabResult; }
            set { _postOpLabResult = value; }
        }

        private string _postOpSpecialCondition = string.Empty;
        [DataMemberAttribute()]
        public string PostOpSpecialCondition
        {
            get { return _postOpSpecialCondition; }
            set { _postOpSpecialCondition = value; }
        }

        private string _admissionExamResult = string.Empty;
        [DataMemberAttribute()]
        public string AdmissionExamResult
        {
            get { return _admissionExamResult; }
            set { _admissionExamResult = value; }
        }

        private string _medicationFollowUpStatus = string.Empty;
        [DataMemberAttribute()]
        public string MedicationFollowUpStatus
        {
            get { return _medicationFollowUpStatus; }
            set { _medicationFollowUpStatus = value; }
        }

        /// <summary>
        /// This second pressure pair is independent of ExamSystolicPressure and
        /// ExamDiastolicPressure. Each pair holds 0 to 255 and starts from
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _systolicPressure = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte SystolicPressure
        {
            get { return _systolicPressure; }
            set { _systolicPressure = value; }
        }

        private byte _diastolicPressure = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte DiastolicPressure
        {
            get { return _diastolicPressure; }
            set { _diastolicPressure = value; }
        }

        /// <summary>
        /// Temperature is decimal, so a value such as 36.5 keeps its exact digit. No unit or range
        /// is enforced.
        /// </summary>
        private decimal _temperature = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute()]
        public decimal Temperature
        {
            get { return _temperature; }
            set { _temperature = value; }
        }

        /// <summary>
        /// PulseRate is a byte, limited to 0 to 255 beats.
        /// </summary>
        private byte _pulseRate = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte PulseRate
        {
            get { return _pulseRate; }
            set { _pulseRate = value; }
        }

        private string _woundStatus = string.Empty;
        [DataMemberAttribute()]
        public string WoundStatus
        {
            get { return _woundStatus; }
            set { _woundStatus = value; }
        }

        private string _incisionStatus = string.Empty;
        [DataMemberAttribute()]
        public string IncisionStatus
        {
            get { return _incisionStatus; }
            set { _incisionStatus = value; }
        }

        /// <summary>
        /// PainScore is a string, while ConsciousnessLevel below is a byte. Numeric comparison
        /// works only on the latter, and a pain score must be parsed first.
        /// </summary>
        private string _painScore = string.Empty;
        [DataMemberAttribute()]
        public string PainScore
        {
            get { return _painScore; }
            set { _painScore = value; }
        }

        /// <summary>
        /// Any byte from 0 to 255 is accepted. The class defines no scale for it.
        /// </summary>
        private byte _consciousnessLevel = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte ConsciousnessLevel
        {
            get { return _consciousnessLevel; }
            set { _consciousnessLevel = value; }
        }

        private string _severityLevel = string.Empty;
        [DataMemberAttribute()]
        public string SeverityLevel
        {
            get { return _severityLevel; }
            set { _severityLevel = value; }
        }

        private string _diagnosisOpinion = string.Empty;
        [DataMemberAttribute()]
        public string DiagnosisOpinion
        {
            get { return _diagnosisOpinion; }
            set { _diagnosisOpinion = value; }
        }

        /// <summary>
        /// The nurse name and id are set separately, and neither updates the other.
        /// </summary>
        private string _visitNurse = string.Empty;
        [DataMemberAttribute()]
        public string VisitNurse
        {
            get { return _visitNurse; }
            set { _visitNurse = value; }
        }

        private string _visitNurseId = string.Empty;
        [DataMemberAttribute()]
        public string VisitNurseId
        {
            get { return _visitNurseId; }
            set { _visitNurseId = value; }
        }

        /// <summary>
        /// The doctor name is stored on its own, and the class links it to no other member.
        /// </summary>
        private string _visitDoctor = string.Empty;
        [DataMemberAttribute()]
        public string VisitDoctor
        {
            get { return _visitDoctor; }
            set { _visitDoctor = value; }
        }

        /// <summary>
        /// sfysid is an unchecked string, kept under its lowercase name because that name is also
        /// its serialized name.
        /// </summary>
        private string _sfysid = string.Empty;
        [DataMemberAttribute()]
        public string sfysid
        {
            get { return _sfysid; }
            set { _sfysid = value; }
        }

        private string _unitId = string.Empty;
        [DataMemberAttribute()]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// State accepts any byte and starts from DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }

        /// <summary>
        /// Setters never refresh last_modified, so it keeps the null-date constant until a caller
        /// assigns it.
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
