/*
 * Carries one newborn registration as a data-contract object. It holds the shared log and
 * ownership members, then identity and birth details, body measurements and an eyes-to-limbs
 * examination where each check has a matching abnormal-detail text. After those come cord care,
 * Apgar scores, screening and hepatitis B immunoglobulin results, defect, follow-up and discharge
 * notes, and recorder sign-off. No property reads or updates another, so related members stay
 * consistent only if callers set them together, such as a check and its detail, or the Apgar parts
 * and their total.
 */
using System;

using System.Runtime.Serialization;

namespace Database
{
    #region NewbornRegistration
    /// <summary>
    /// DataContractSerializer writes the [DataMember] properties in alphabetical order by default,
    /// not declaration order. Moving declarations here leaves the XML unchanged, but renaming a
    /// property changes it, since no member sets an explicit Name or Order.
    /// </summary>
    [DataContract]
    public class NewbornRegistration
    {
        #region 构造
        /// <summary>
        /// Objects built with new get every field initializer below. Deserialized objects skip both
        /// this constructor and those initializers, so absent strings stay null and absent numbers
        /// zero.
        /// </summary>
        public NewbornRegistration()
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
        /// NewbornId is a string key held beside LogId and UserId; no format or uniqueness is
        /// checked here.
        /// </summary>
        string _newbornId = string.Empty;
        [DataMember]
        public string NewbornId
        {
            get { return _newbornId; }
            set { _newbornId = value; }
        }

        string _wardId = string.Empty;
        [DataMember]
        public string WardId
        {
            get { return _wardId; }
            set { _wardId = value; }
        }

        /// <summary>
        /// Head circumference is a whole int, while Height, Weight and Temperature are decimals. A
        /// value such as 34.5 cannot be stored here unless the caller rounds or scales it first.
        /// </summary>
        int _headCircumference = dorrevanStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HeadCircumference
        {
            get { return _headCircumference; }
            set { _headCircumference = value; }
        }

        string _newbornName = string.Empty;
        [DataMember]
        public string NewbornName
        {
            get { return _newbornName; }
            set { _newbornName = value; }
        }

        /// <summary>
        /// Sex is free text rather than an enum, so any string is accepted.
        /// </summary>
        string _newbornSex = string.Empty;
        [DataMember]
        public string NewbornSex
        {
            get { return _newbornSex; }
            set { _newbornSex = value; }
        }

        /// <summary>
        /// BirthTime is a full DateTime. A registration saved before the birth time is entered
        /// keeps the null-date constant instead of a real time.
        /// </summary>
        DateTime _birthTime = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime BirthTime
        {
            get { return _birthTime; }
            set { _birthTime = value; }
        }

        string _birthHospital = string.Empty;
        [DataMember]
        public string BirthHospital
        {
            get { return _birthHospital; }
            set { _birthHospital = value; }
        }

        /// <summary>
        /// The hospital appears twice, as free text in BirthHospital and as this integer code, and
        /// nothing keeps the two in agreement.
        /// </summary>
        int _birthHospitalCode = dorrevanStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int BirthHospitalCode
        {
            get { return _birthHospitalCode; }
            set { _birthHospitalCode = value; }
        }

        /// <summary>
        /// The certificate number is a string, so leading zeros and letters are kept: "00123" stays
        /// "00123" instead of becoming 123.
        /// </summary>
        string _birthCertificateNo = string.Empty;
        [DataMember]
        public string BirthCertificateNo
        {
            get { return _birthCertificateNo; }
            set { _birthCertificateNo = value; }
        }

        string _healthStatus = string.Empty;
        [DataMember]
        public string HealthStatus
        {
            get { return _healthStatus; }
            set { _healthStatus = value; }
        }

        /// <summary>
        /// Decimal keeps the scale the caller supplies, so 3.20 and 3.2 compare equal but format
        /// differently.
        /// </summary>
        decimal _height = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Height
        {
            get { return _height; }
            set { _height = value; }
        }

        decimal _weight = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }

        decimal _temperature = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Temperature
        {
            get { return _temperature; }
            set { _temperature = value; }
        }

        string _department = string.Empty;
        [DataMember]
        public string Department
        {
            get { return _department; }
            set { _department = value; }
        }

        string _breathing = string.Empty;
        [DataMember]
        public string Breathing
        {
            get { return _breathing; }
            set { _breathing = value; }
        }

        /// <summary>
        /// Examination members come in pairs from eyes through limbs: a Check string for the
        /// finding and an AbnormalDetail string describing it. An empty detail does not show
        /// whether the check was normal or never filled, so the Check string has to be read as
        /// well.
        /// </summary>
        string _eyeCheck = string.Empty;
        [DataMember]
        public string EyeCheck
        {
            get { return _eyeCheck; }
            set { _eyeCheck = value; }
        }

        string _eyeAbnormalDetail = string.Empty;
        [DataMember]
        public string EyeAbnormalDetail
        {
            get { return _eyeAbnormalDetail; }
            set { _eyeAbnormalDetail = value; }
        }

        string _earCheck = string.Empty;
        [DataMember]
        public string EarCheck
        {
            get { return _earCheck; }
            set { _earCheck = value; }
        }

        string _earAbnormalDetail = string.Empty;
        [DataMember]
        public string EarAbnormalDetail
        {
            get { return _earAbnormalDetail; }
            set { _earAbnormalDetail = value; }
        }

        string _noseCheck = string.Empty;
        [DataMember]
        public string NoseCheck
        {
            get { return _noseCheck; }
            set { _noseCheck = value; }
        }

        string _noseAbnormalDetail = string.Empty;
        [DataMember]
        public string NoseAbnormalDetail
        {
            get { return _noseAbnormalDetail; }
            set { _noseAbnormalDetail = value; }
        }

        string _navelCheck = string.Empty;
        [DataMember]
        public string NavelCheck
        {
            get { return _navelCheck; }
            set { _navelCheck = value; }
        }

        string _navelAbnormalDetail = string.Empty;
        [DataMember]
        public string NavelAbnormalDetail
        {
            get { return _navelAbnormalDetail; }
            set { _navelAbnormalDetail = value; }
        }

        string _mouthCheck = string.Empty;
        [DataMember]
        public string MouthCheck
        {
            get { return _mouthCheck; }
            set { _mouthCheck = value; }
        }

        string _mouthAbnormalDetail = string.Empty;
        [DataMember]
        public string MouthAbnormalDetail
        {
            get { return _mouthAbnormalDetail; }
            set { _mouthAbnormalDetail = value; }
        }

        string _chestCheck = string.Empty;
        [DataMember]
        public string ChestCheck
        {
            get { return _chestCheck; }
            set { _chestCheck = value; }
        }

        string _chestAbnormalDetail = string.Empty;
        [DataMember]
        public string ChestAbnormalDetail
        {
            get { return _chestAbnormalDetail; }
            set { _chestAbnormalDetail = value; }
        }

        string _abdomenCheck = string.Empty;
        [DataMember]
        public string AbdomenCheck
        {
            get { return _abdomenCheck; }
            set { _abdomenCheck = value; }
        }

        string _abdomenAbnormalDetail = string.Empty;
        [DataMember]
        public string AbdomenAbnormalDetail
        {
            get { return _abdomenAbnormalDetail; }
            set { _abdomenAbnormalDetail = value; }
        }

        string _spineCheck = string.Empty;
        [DataMember]
        public string SpineCheck
        {
            get { return _spineCheck; }
            set { _spineCheck = value; }
        }

        string _spineAbnormalDetail = string.Empty;
        [DataMember]
        public string SpineAbnormalDetail
        {
            get { return _spineAbnormalDetail; }
            set { _spineAbnormalDetail = value; }
        }

        string _skinCheck = string.Empty;
        [DataMember]
        public string SkinCheck
        {
            get { return _skinCheck; }
            set { _skinCheck = value; }
        }

        string _skinAbnormalDetail = string.Empty;
        [DataMember]
        public string SkinAbnormalDetail
        {
            get { return _skinAbnormalDetail; }
            set { _skinAbnormalDetail = value; }
        }

        string _limbCheck = string.Empty;
        [DataMember]
        public string LimbCheck
        {
            get { return _limbCheck; }
            set { _limbCheck = value; }
        }

        string _limbAbnormalDetail = string.Empty;
        [DataMember]
        public string LimbAbnormalDetail
        {
            get { return _limbAbnormalDetail; }
            set { _limbAbnormalDetail = value; }
        }

        /// <summary>
        /// Cord care mixes free-text items (dressing, condition, discharge, clamp) with two
        /// decimals, the dressing score and the cord length.
        /// </summary>
        string _cordDressing = string.Empty;
        [DataMember]
        public string CordDressing
        {
            get { return _cordDressing; }
            set { _cordDressing = value; }
        }

        decimal _cordDressingScore = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal CordDressingScore
        {
            get { return _cordDressingScore; }
            set { _cordDressingScore = value; }
        }

        string _cordCondition = string.Empty;
        [DataMember]
        public string CordCondition
        {
            get { return _cordCondition; }
            set { _cordCondition = value; }
        }

        decimal _cordLength = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal CordLength
        {
            get { return _cordLength; }
            set { _cordLength = value; }
        }

        string _cordDischarge = string.Empty;
        [DataMember]
        public string CordDischarge
        {
            get { return _cordDischarge; }
            set { _cordDischarge = value; }
        }

        string _cordClamp = string.Empty;
        [DataMember]
        public string CordClamp
        {
            get { return _cordClamp; }
            set { _cordClamp = value; }
        }

        /// <summary>
        /// The detach time is a string, not a DateTime. It is stored exactly as entered and cannot
        /// be compared or sorted as a date without parsing.
        /// </summary>
        string _cordDetachTime = string.Empty;
        [DataMember]
        public string CordDetachTime
        {
            get { return _cordDetachTime; }
            set { _cordDetachTime = value; }
        }

        string _tactileResponse = string.Empty;
        [DataMember]
        public string TactileResponse
        {
            get { return _tactileResponse; }
            set { _tactileResponse = value; }
        }

        string _activityObservation = string.Empty;
        [DataMember]
        public string ActivityObservation
        {
            get { return _activityObservation; }
            set { _activityObservation = value; }
        }

        /// <summary>
        /// Vaccination is a single free-text string, so several vaccines share it in whatever form
        /// the caller writes them.
        /// </summary>
        string _preventiveVaccination = string.Empty;
        [DataMember]
        public string PreventiveVaccination
        {
            get { return _preventiveVaccination; }
            set { _preventiveVaccination = value; }
        }

        string _caregiverName = string.Empty;
        [DataMember]
        public string CaregiverName
        {
            get { return _caregiverName; }
            set { _caregiverName = value; }
        }

        string _caregiverId = string.Empty;
        [DataMember]
        public string CaregiverId
        {
            get { return _caregiverId; }
            set { _caregiverId = value; }
        }

        /// <summary>
        /// Apgar scores are bytes, so anything from 0 to 255 is accepted; nothing here limits them
        /// to a clinical range.
        /// </summary>
        byte _apgarScore1 = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ApgarScore1
        {
            get { return _apgarScore1; }
            set { _apgarScore1 = value; }
        }

        byte _apgarScore5 = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ApgarScore5
        {
            get { return _apgarScore5; }
            set { _apgarScore5 = value; }
        }

        byte _apgarScore10 = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ApgarScore10
        {
            get { return _apgarScore10; }
            set { _apgarScore10 = value; }
        }

        /// <summary>
        /// ApgarTotal is stored, not computed. With ApgarScore1 = 8, ApgarScore5 = 9 and
        /// ApgarScore10 = 10, it still holds whatever was last assigned to it.
        /// </summary>
        byte _apgarTotal = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ApgarTotal
        {
            get { return _apgarTotal; }
            set { _apgarTotal = value; }
        }

        /// <summary>
        /// IsScreeningComplete starts false and is independent of the screening code, date, result
        /// and note below; filling those does not set it.
        /// </summary>
        bool _isScreeningComplete = false;
        [DataMember]
        public bool IsScreeningComplete
        {
            get { return _isScreeningComplete; }
            set { _isScreeningComplete = value; }
        }

        string _neonatalScreeningCode = string.Empty;
        [DataMember]
        public string NeonatalScreeningCode
        {
            get { return _neonatalScreeningCode; }
            set { _neonatalScreeningCode = value; }
        }

        DateTime _neonatalScreeningDate = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime NeonatalScreeningDate
        {
            get { return _neonatalScreeningDate; }
            set { _neonatalScreeningDate = value; }
        }

        /// <summary>
        /// The screening result is a decimal number, and the free-text note beside it holds
        /// anything a number cannot.
        /// </summary>
        decimal _neonatalScreeningResult = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal NeonatalScreeningResult
        {
            get { return _neonatalScreeningResult; }
            set { _neonatalScreeningResult = value; }
        }

        string _neonatalScreeningNote = string.Empty;
        [DataMember]
        public string NeonatalScreeningNote
        {
            get { return _neonatalScreeningNote; }
            set { _neonatalScreeningNote = value; }
        }

        /// <summary>
        /// Hepatitis B immunoglobulin uses the same four-part layout as screening: a text value, a
        /// date, a decimal result and a note.
        /// </summary>
        string _hepBImmunoglobulin = string.Empty;
        [DataMember]
        public string HepBImmunoglobulin
        {
            get { return _hepBImmunoglobulin; }
            set { _hepBImmunoglobulin = value; }
        }

        DateTime _hepBImmunoglobulinDate = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime HepBImmunoglobulinDate
        {
            get { return _hepBImmunoglobulinDate; }
            set { _hepBImmunoglobulinDate = value; }
        }

        decimal _hepBImmunoglobulinResult = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal HepBImmunoglobulinResult
        {
            get { return _hepBImmunoglobulinResult; }
            set { _hepBImmunoglobulinResult = value; }
        }

        string _hepBImmunoglobulinNote = string.Empty;
        [DataMember]
        public string HepBImmunoglobulinNote
        {
            get { return _hepBImmunoglobulinNote; }
            set { _hepBImmunoglobulinNote = value; }
        }

        /// <summary>
        /// IsBirthDefect and DefectDescription are set separately. A description can exist while
        /// the flag is false, and neither is cleared when the other changes.
        /// </summary>
        bool _isBirthDefect = false;
        [DataMember]
        public bool IsBirthDefect
        {
            get { return _isBirthDefect; }
            set { _isBirthDefect = value; }
        }

        string _defectDescription = string.Empty;
        [DataMember]
        public string DefectDescription
        {
            get { return _defectDescription; }
            set { _defectDescription = value; }
        }

        /// <summary>
        /// Follow-up is a flag plus a method and the follow-up person's name and id. These are
        /// stored apart, so changing one leaves the others as they were.
        /// </summary>
        bool _isFollowUpVisit = false;
        [DataMember]
        public bool IsFollowUpVisit
        {
            get { return _isFollowUpVisit; }
            set { _isFollowUpVisit = value; }
        }

        string _followUpMethod = string.Empty;
        [DataMember]
        public string FollowUpMethod
        {
            get { return _followUpMethod; }
            set { _followUpMethod = value; }
        }

        string _followUpPersonName = string.Empty;
        [DataMember]
        public string FollowUpPersonName
        {
            get { return _followUpPersonName; }
            set { _followUpPersonName = value; }
        }

        string _followUpPersonId = string.Empty;
        [DataMember]
        public string FollowUpPersonId
        {
            get { return _followUpPersonId; }
            set { _followUpPersonId = value; }
        }

        string _dischargeAdvice = string.Empty;
        [DataMember]
        public string DischargeAdvice
        {
            get { return _dischargeAdvice; }
            set { _dischargeAdvice = value; }
        }

        string _symptoms = string.Empty;
        [DataMember]
        public string Symptoms
        {
            get { return _symptoms; }
            set { _symptoms = value; }
        }

        /// <summary>
        /// Symptoms and SymptomReason are both free text with no link between them.
        /// </summary>
        string _symptomReason = string.Empty;
        [DataMember]
        public string SymptomReason
        {
            get { return _symptomReason; }
            set { _symptomReason = value; }
        }

        /// <summary>
        /// IsNewbornDeceased is a plain bool defaulting to false, and no other member reacts to it.
        /// </summary>
        bool _isNewbornDeceased = false;
        [DataMember]
        public bool IsNewbornDeceased
        {
            get { return _isNewbornDeceased; }
            set { _isNewbornDeceased = value; }
        }

        string _remarks = string.Empty;
        [DataMember]
        public string Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }

        /// <summary>
        /// RecordTime and RecordDate are separate members with the same null-date default. They are
        /// serialized as two elements, and setting one does not touch the other.
        /// </summary>
        DateTime _recordTime = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordTime
        {
            get { return _recordTime; }
            set { _recordTime = value; }
        }

        /// <summary>
        /// Recorder name and id are separate from OperatorName and OperatorId in the log block, so
        /// the person filling the form and the operator on the log entry can differ.
        /// </summary>
        string _recorderName = string.Empty;
        [DataMember]
        public string RecorderName
        {
            get { return _recorderName; }
            set { _recorderName = value; }
        }

        string _recorderId = string.Empty;
        [DataMember]
        public string RecorderId
        {
            get { return _recorderId; }
            set { _recorderId = value; }
        }

        string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// RecordState is a byte with 256 possible values, and this class gives none of them a
        /// meaning.
        /// </summary>
        byte _recordState = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte RecordState
        {
            get { return _recordState; }
            set { _recordState = value; }
        }

        /// <summary>
        /// last_modified keeps its lowercase, underscored form as the serialized name. It stays at
        /// its default unless a caller assigns it.
        /// </summary>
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
