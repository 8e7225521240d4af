/*
 * Holds one record as a flat set of mutable values that can be carried through DataContract
 * serialization. Each value sits in a private backing field with an initializer. A public property
 * marked as a data member exposes each field, and its getter and setter only read and write that
 * field, with no checks. Objects built with new start from string.Empty or the shared
 * eroStandComm.DefaultValue constants. Objects produced by DataContractSerializer skip those
 * initializers, so absent members arrive as the type's default instead. Nothing here computes,
 * validates or links one value to another.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 数据对象类:(VisitRecord4)
    /// </summary>
    [DataContract]
    public class VisitRecord4
    {

        #region property
        /// <summary>
        /// Every string field starts as string.Empty, so a freshly constructed record can be read
        /// without null checks. The setters do not keep that rule: assigning null, or deserializing
        /// data that lacks the member, leaves null behind.
        /// </summary>
        private string _userId = string.Empty, _senderId = string.Empty, _entityId = string.Empty, _mqGrid = string.Empty, _mqDaid = string.Empty, _mqCkid = string.Empty, _mqFsid = string.Empty;
        /// <summary>
        /// DateTime fields start from the shared DefaultValueForNullDate constant rather than a
        /// real date. Comparing against that same constant is how an unset ChargeDate or other date
        /// can be told apart from one that was set.
        /// </summary>
        private DateTime _chargeDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Numeric defaults also come from eroStandComm.DefaultValue, so changing those constants
        /// changes the starting value of every new record of this class without touching this file.
        /// </summary>
        private int _quantity = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The three decimal values share one default constant. No unit, scale or range is enforced
        /// here, and any decimal the caller sets is stored as given.
        /// </summary>
        private decimal _weight = eroStandComm.DefaultValue.DefaultValueForDecimal, _length = eroStandComm.DefaultValue.DefaultValueForDecimal, _temperature = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Level and Rank are bytes, so callers must fit values into 0 to 255. An out-of-range int
        /// wraps at the caller's cast rather than here; for example, 256 cast unchecked to byte
        /// becomes 0.
        /// </summary>
        private byte _level = eroStandComm.DefaultValue.DefaultValueForByte, _rank = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Most text values from here on come in pairs, a plain field and a matching Abnormal
        /// field, and the two are stored independently: setting one never clears or fills the
        /// other.
        /// </summary>
        private string _handling = string.Empty, _qualifier = string.Empty, _qualifierDetail = string.Empty;
        private string _description = string.Empty, _descriptionAbnormal = string.Empty, _inspection = string.Empty, _inspectionAbnormal = string.Empty, _examination = string.Empty, _examinationAbnormal = string.Empty;
        private string _secondOpinion = string.Empty, _secondOpinionAbnormal = string.Empty, _diseaseHistory = string.Empty, _diseaseHistoryAbnormal = string.Empty, _symptom = string.Empty, _symptomAbnormal = string.Empty;
        private string _diagnosis = string.Empty, _diagnosisAbnormal = string.Empty, _exposure = string.Empty, _exposureAbnormal = string.Empty, _medication = string.Empty, _medicationAbnormal = string.Empty;
        private string _treatment = string.Empty, _treatmentAbnormal = string.Empty, _healthPeriod = string.Empty, _healthPeriodAbnormal = string.Empty, _disposal = string.Empty, _disposalAbnormal = string.Empty;
        private string _prescription = string.Empty, _prescriptionAbnormal = string.Empty;
        private string _progress = string.Empty, _progressAbnormal = string.Empty, _grade = string.Empty, _tag = string.Empty, _notice = string.Empty;
        
        /// <summary>
        /// These two counts are plain bytes with no tie to PairSummary or PairType; nothing here
        /// checks that PairCount agrees with the contents of any string field.
        /// </summary>
        private byte _extraCount = eroStandComm.DefaultValue.DefaultValueForByte, _pairCount = eroStandComm.DefaultValue.DefaultValueForByte;

        private string _pairSummary = string.Empty, _pairType = string.Empty, _bundle = string.Empty, _other = string.Empty, _summary = string.Empty, _delivery = string.Empty, _deliveryNote = string.Empty;
        /// <summary>
        /// cn_liang is an int kept apart from Quantity; this class stores the two separately and
        /// never compares them.
        /// </summary>
        private int _cnLiang = eroStandComm.DefaultValue.DefaultValueForInt;
        private byte _processCount = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _xsedn = string.Empty;
        /// <summary>
        /// xsedn_sj is a date stored beside the xsedn string and starts from the same null-date
        /// constant as the other dates.
        /// </summary>
        private DateTime _xsednSj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _opinion = string.Empty, _conclusion = string.Empty;
        /// <summary>
        /// Referred starts false. The referral text and id fields that follow are neither cleared
        /// nor required when it changes, so a record can hold referral details while Referred is
        /// false.
        /// </summary>
        private bool _referred = false;
        private string _referralReason = string.Empty, _referralInstitutionName = string.Empty, _zzJgid = string.Empty, _referralDepartmentName = string.Empty, _zzKsid = string.Empty, _remark = string.Empty;
        private string _originHospitalId = string.Empty, _originHospital = string.Empty, _originDoctor = string.Empty, _fsysid = string.Empty;
        /// <summary>
        /// AppointmentDate and AppointmentSlot are held as two separate values; nothing combines
        /// them or checks that a slot is set only when the date is.
        /// </summary>
        private DateTime _appointmentDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private byte _appointmentSlot = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// Status is a raw byte with no enumeration attached here, so any value from 0 to 255 is
        /// accepted.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// last_modified is not updated by any setter in this class; it changes only when a caller
        /// assigns it.
        /// </summary>
        private DateTime _lastModified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The constructor does no work. The field initializers above run before its body on new,
        /// and DataContractSerializer does not call it at all when it creates an instance.
        /// </summary>
        public VisitRecord4()
        {
        }

        /// <summary>
        /// Only members carrying DataMember are serialized, and these properties carry it rather
        /// than the private fields, so the wire names are the property names. Renaming a property
        /// changes the contract and breaks data written under the old name. With no Order given,
        /// DataContractSerializer writes the members in alphabetical order of those names.
        /// </summary>
        [DataMember]
        public string UserId { get { return _userId; } set { _userId = value; } }
        [DataMember]
        public string SenderId { get { return _senderId; } set { _senderId = value; } }
        [DataMember]
        public string EntityId { get { return _entityId; } set { _entityId = value; } }
        /// <summary>
        /// Lower-case names such as mq_grid are serialized exactly as spelled, so any matching
        /// client or stored data must use the same spelling.
        /// </summary>
        [DataMember]
        public string mq_grid { get { return _mqGrid; } set { _mqGrid = value; } }
        [DataMember]
        public string mq_daid { get { return _mqDaid; } set { _mqDaid = value; } }
        [DataMember]
        public string mq_ckid { get { return _mqCkid; } set { _mqCkid = value; } }
        [DataMember]
        public string mq_fsid { get { return _mqFsid; } set { _mqFsid = value; } }
        /// <summary>
        /// DateTime values are stored as given, including their Kind; no conversion to local or
        /// universal time happens on get or set.
        /// </summary>
        [DataMember]
        public DateTime ChargeDate { get { return _chargeDate; } set { _chargeDate = value; } }
        [DataMember]
        public int Quantity { get { return _quantity; } set { _quantity = value; } }
        [DataMember]
        public decimal Weight { get { return _weight; } set { _weight = value; } }
        [DataMember]
        public decimal Length { get { return _length; } set { _length = value; } }
        [DataMember]
        public decimal Temperature { get { return _temperature; } set { _temperature = value; } }
        [DataMember]
        public byte Level { get { return _level; } set { _level = value; } }
        [DataMember]
        public byte Rank { get { return _rank; } set { _rank = value; } }
        [DataMember]
        public string Handling { get { return _handling; } set { _handling = value; } }
        [DataMember]
        public string Qualifier { get { return _qualifier; } set { _qualifier = value; } }
        [DataMember]
        public string QualifierDetail { get { return _qualifierDetail; } set { _qualifierDetail = value; } }
        [DataMember]
        public string Description { get { return _description; } set { _description = value; } }
        /// <summary>
        /// The Abnormal companions follow the same pattern as their plain fields: a bare read and
        /// write of a string that may be empty or, after assignment or deserialization, null.
        /// </summary>
        [DataMember]
        public string DescriptionAbnormal { get { return _descriptionAbnormal; } set { _descriptionAbnormal = value; } }
        [DataMember]
        public string Inspection { get { return _inspection; } set { _inspection = value; } }
        [DataMember]
        public string InspectionAbnormal { get { return _inspectionAbnormal; } set { _inspectionAbnormal = value; } }
        [DataMember]
        public string Examination { get { return _examination; } set { _examination = value; } }
        [DataMember]
        public string ExaminationAbnormal { get { return _examinationAbnormal; } set { _examinationAbnormal = value; } }
        [DataMember]
        public string SecondOpinion { get { return _secondOpinion; } set { _secondOpinion = value; } }
        [DataMember]
        public string SecondOpinionAbnormal { get { return _secondOpinionAbnormal; } set { _secondOpinionAbnormal = value; } }
        [DataMember]
        public string DiseaseHistory { get { return _diseaseHistory; } set { _diseaseHistory = value; } }
        [DataMember]
        public string DiseaseHistoryAbnormal { get { return _diseaseHistoryAbnormal; } set { _diseaseHistoryAbnormal = value; } }
        [DataMember]
        public string Symptom { get { return _symptom; } set { _symptom = value; } }
        [DataMember]
        public string SymptomAbnormal { get { return _symptomAbnormal; } set { _symptomAbnormal = value; } }
        [DataMember]
        public string Diagnosis { get { return _diagnosis; } set { _diagnosis = value; } }
        [DataMember]
        public string DiagnosisAbnormal { get { return _diagnosisAbnormal; } set { _diagnosisAbnormal = value; } }
        [DataMember]
        public string Exposure { get { return _exposure; } set { _exposure = value; } }
        [DataMember]
        public string ExposureAbnormal { get { return _exposureAbnormal; } set { _exposureAbnormal = value; } }
        [DataMember]
        public string Medication { get { return _medication; } set { _medication = value; } }
        [DataMember]
        public string MedicationAbnormal { get { return _medicationAbnormal; } set { _medicationAbnormal = value; } }
        [DataMember]
        public string Treatment { get { return _treatment; } set { _treatment = value; } }
        [DataMember]
        public string TreatmentAbnormal { get { return _treatmentAbnormal; } set { _treatmentAbnormal = value; } }
        [DataMember]
        public string HealthPeriod { get { return _healthPeriod; } set { _healthPeriod = value; } }
        [DataMember]
        public string HealthPeriodAbnormal { get { return _healthPeriodAbnormal; } set { _healthPeriodAbnormal = value; } }
        [DataMember]
        public string Disposal { get { return _disposal; } set { _disposal = value; } }
        [DataMember]
        public string DisposalAbnormal { get { return _disposalAbnormal; } set { _disposalAbnormal = value; } }
        [DataMember]
        public string Prescription { get { return _prescription; } set { _prescription = value; } }
        [DataMember]
        public string PrescriptionAbnormal { get { return _prescriptionAbnormal; } set { _prescriptionAbnormal = value; } }
        [DataMember]
        public string Progress { get { return _progress; } set { _progress = value; } }
        [DataMember]
        public string ProgressAbnormal { get { return _progressAbnormal; } set { _progressAbnormal = value; } }
        [DataMember]
        public string Grade { get { return _grade; } set { _grade = value; } }
        [DataMember]
        public string Tag { get { return _tag; } set { _tag = value; } }
        [DataMember]
        public string Notice { get { return _notice; } set { _notice = value; } }
        /// <summary>
        /// ExtraCount and PairCount store bytes, so a count above 255 cannot be represented.
        /// </summary>
        [DataMember]
        public byte ExtraCount { get { return _extraCount; } set { _extraCount = value; } }
        [DataMember]
        public byte PairCount { get { return _pairCount; } set { _pairCount = value; } }
        [DataMember]
        public string PairSummary { get { return _pairSummary; } set { _pairSummary = value; } }
        [DataMember]
        public string PairType { get { return _pairType; } set { _pairType = value; } }
        [DataMember]
        public string Bundle { get { return _bundle; } set { _bundle = value; } }
        [DataMember]
        public string Other { get { return _other; } set { _other = value; } }
        [DataMember]
        public string Summary { get { return _summary; } set { _summary = value; } }
        [DataMember]
        public string Delivery { get { return _delivery; } set { _delivery = value; } }
        [DataMember]
        public string DeliveryNote { get { return _deliveryNote; } set { _deliveryNote = value; } }
        /// <summary>
        /// cn_liang keeps its lower-case name on the wire; an int payload value is stored without
        /// any range check.
        /// </summary>
        [DataMember]
        public int cn_liang { get { return _cnLiang; } set { _cnLiang = value; } }
        [DataMember]
        public byte ProcessCount { get { return _processCount; } set { _processCount = value; } }
        [DataMember]
        public string xsedn { get { return _xsedn; } set { _xsedn = value; } }
        [DataMember]
        public DateTime xsedn_sj { get { return _xsednSj; } set { _xsednSj = value; } }
        [DataMember]
        public string Opinion { get { return _opinion; } set { _opinion = value; } }
        [DataMember]
        public string Conclusion { get { return _conclusion; } set { _conclusion = value; } }
        /// <summary>
        /// Referred serializes as a boolean. If a payload omits it, deserialization leaves it
        /// false, which matches the field initializer.
        /// </summary>
        [DataMember]
        public bool Referred { get { return _referred; } set { _referred = value; } }
        [DataMember]
        public string ReferralReason { get { return _referralReason; } set { _referralReason = value; } }
        [DataMember]
        public string ReferralInstitutionName { get { return _referralInstitutionName; } set { _referralInstitutionName = value; } }
        [DataMember]
        public string zz_jgid { get { return _zzJgid; } set { _zzJgid = value; } }
        [DataMember]
        public string ReferralDepartmentName { get { return _referralDepartmentName; } set { _referralDepartmentName = value; } }
        [DataMember]
        public string zz_ksid { get { return _zzKsid; } set { _zzKsid = value; } }
        [DataMember]
        public string Remark { get { return _remark; } set { _remark = value; } }
        [DataMember]
        public string OriginHospitalId { get { return _originHospitalId; } set { _originHospitalId = value; } }
        [DataMember]
        public string OriginHospital { get { return _originHospital; } set { _originHospital = value; } }
        [DataMember]
        public string OriginDoctor { get { return _originDoctor; } set { _originDoctor = value; } }
        [DataMember]
        public string fsysid { get { return _fsysid; } set { _fsysid = value; } }
        /// <summary>
        /// AppointmentDate, like the other dates, comes back as default(DateTime) when missing from
        /// incoming data, not as the null-date constant, because deserialization skips the
        /// initializer.
        /// </summary>
        [DataMember]
        public DateTime AppointmentDate { get { return _appointmentDate; } set { _appointmentDate = value; } }
        [DataMember]
        public byte AppointmentSlot { get { return _appointmentSlot; } set { _appointmentSlot = value; } }
        [DataMember]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }
        /// <summary>
        /// Status serializes as a plain number; any meaning given to its values lives outside this
        /// class.
        /// </summary>
        [DataMember]
        public byte Status { get { return _status; } set { _status = value; } }
        /// <summary>
        /// last_modified keeps its lower-case name on the wire. If it is missing from incoming data
        /// it becomes default(DateTime), not whatever the null-date constant holds, since the
        /// initializer is skipped.
        /// </summary>
        [DataMember]
        public DateTime last_modified { get { return _lastModified; } set { _lastModified = value; } }
        #endregion
    }
}
