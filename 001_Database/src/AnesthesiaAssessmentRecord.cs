/*
 * Holds one anesthesia assessment as a flat set of values for DataContractSerializer to write and
 * read. Every public property carries DataMemberAttribute and only reads or writes its own private
 * field, with no validation, conversion or cross-member logic. Text members start as empty
 * strings, and the date, byte and decimal members start from DefaultValue constants, so an
 * instance built through the constructor holds no nulls. Members are independent and can be set in
 * any order, so keeping identifiers consistent with names falls to whoever fills the object.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// DataContractSerializer writes only members marked DataMemberAttribute. With no Name or Order
    /// given, each member goes out under its exact property name and in alphabetical order.
    /// Renaming any property, including the lowercase status and last_modified, therefore changes
    /// the serialized form that the other side expects.
    /// </summary>
    [DataContractAttribute()]
    public class AnesthesiaAssessmentRecord
    {
        /// <summary>
        /// DataContractSerializer does not run this constructor or the field initializers below
        /// when it deserializes. A member missing from incoming data comes back as null, zero or
        /// DateTime.MinValue, not as the empty string or DefaultValue constant set here.
        /// </summary>
        public AnesthesiaAssessmentRecord()
        {
        }

        /// <summary>
        /// The key is plain text with no format or uniqueness check, so any string is accepted,
        /// including an empty one.
        /// </summary>
        private string _recordId = string.Empty;
        [DataMemberAttribute()]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }

        /// <summary>
        /// The operator id here and the name below are stored separately, so setting one never
        /// updates the other.
        /// </summary>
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
        /// DateTime is a value type and cannot be null, so DefaultValue.DefaultValueForNullDate
        /// marks an unset date. Readers should compare against that constant to tell it apart from
        /// a real date.
        /// </summary>
        private DateTime _date = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute()]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }

        /// <summary>
        /// The lowercase name is also the serialized element name. This free-text member is
        /// separate from the byte State member near the end of the class, and neither one updates
        /// the other.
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

        /// <summary>
        /// The patient, archive and assessment identifiers are three independent strings. The class
        /// does not check that they point to the same patient or record.
        /// </summary>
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

        private string _assessmentId = string.Empty;
        [DataMemberAttribute()]
        public string AssessmentId
        {
            get { return _assessmentId; }
            set { _assessmentId = value; }
        }

        private string _wardName = string.Empty;
        [DataMemberAttribute()]
        public string WardName
        {
            get { return _wardName; }
            set { _wardName = value; }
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

        /// <summary>
        /// Patient demographics are stored here as plain values. Nothing in the class keeps them in
        /// step with any other object that holds the same patient.
        /// </summary>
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
        /// As a byte, Age holds only 0 to 255. An int such as 300 must be cast: an unchecked cast
        /// wraps it to 44, and Convert.ToByte throws OverflowException. The starting value is
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _age = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte Age
        {
            get { return _age; }
            set { _age = value; }
        }

        private string _department = string.Empty;
        [DataMemberAttribute()]
        public string Department
        {
            get { return _department; }
            set { _department = value; }
        }

        /// <summary>
        /// Height and Weight are decimal, so fractional values keep their exact decimal digits. No
        /// unit or range is enforced, and both start from DefaultValue.DefaultValueForDecimal.
        /// </summary>
        private decimal _height = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute()]
        public decimal Height
        {
            get { return _height; }
            set { _height = value; }
        }

        private decimal _weight = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute()]
        public decimal Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }

        private string _preoperativeDiagnosis = string.Empty;
        [DataMemberAttribute()]
        public string PreoperativeDiagnosis
        {
            get { return _preoperativeDiagnosis; }
            set { _preoperativeDiagnosis = value; }
        }

        private string _surgicalProcedure = string.Empty;
        [DataMemberAttribute()]
        public string SurgicalProcedure
        {
            get { return _surgicalProcedure; }
            set { _surgicalProcedure = value; }
        }

        /// <summary>
        /// Each history member from here through OtherHistory is free text. Nothing limits it to a
        /// fixed vocabulary or length, and the empty string is its unset state.
        /// </summary>
        private string _pulmonaryHistory = string.Empty;
        [DataMemberAttribute()]
        public string PulmonaryHistory
        {
            get { return _pulmonaryHistory; }
            set { _pulmonaryHistory = value; }
        }

        private string _cardiacHistory = string.Empty;
        [DataMemberAttribute()]
        public string CardiacHistory
        {
            get { return _cardiacHistory; }
            set { _cardiacHistory = value; }
        }

        private string _cerebralHistory = string.Empty;
        [DataMemberAttribute()]
        public string CerebralHistory
        {
            get { return _cerebralHistory; }
            set { _cerebralHistory = value; }
        }

        private string _bleedingHistory = string.Empty;
        [DataMemberAttribute()]
        public string BleedingHistory
        {
            get { return _bleedingHistory; }
            set { _bleedingHistory = value; }
        }

        private string _hypertensionHistory = string.Empty;
        [DataMemberAttribute()]
        public string HypertensionHistory
        {
            get { return _hypertensionHistory; }
            set { _hypertensionHistory = value; }
        }

        private string _drugAllergyHistory = string.Empty;
        [DataMemberAttribute()]
        public string DrugAllergyHistory
        {
            get { return _drugAllergyHistory; }
            set { _drugAllergyHistory = value; }
        }

        private string _renalHistory = string.Empty;
        [DataMemberAttribute()]
        public string RenalHistory
        {
            get { return _renalHistory; }
            set { _renalHistory = value; }
        }

        private string _diabetesHistory = string.Empty;
        [DataMemberAttribute()]
        public string DiabetesHistory
        {
            get { return _diabetesHistory; }
            set { _diabetesHistory = value; }
        }

        private string _chronicHistory = string.Empty;
        [DataMemberAttribute()]
        public string ChronicHistory
        {
            get { return _chronicHistory; }
            set { _chronicHistory = value; }
        }

        private string _otherHistory = string.Empty;
        [DataMemberAttribute()]
        public string OtherHistory
        {
            get { return _otherHistory; }
            set { _otherHistory = value; }
        }

        /// <summary>
        /// The risk assessment and the plan members after it are plain strings. The class accepts
        /// any combination of general, spinal and nerve block values, and none clears another.
        /// </summary>
        private string _anesthesiaRiskAssessment = string.Empty;
        [DataMemberAttribute()]
        public string AnesthesiaRiskAssessment
        {
            get { return _anesthesiaRiskAssessment; }
            set { _anesthesiaRiskAssessment = value; }
        }

        private string _intubationPlan = string.Empty;
        [DataMemberAttribute()]
        public string IntubationPlan
        {
            get { return _intubationPlan; }
            set { _intubationPlan = value; }
        }

        private string _generalAnesthesia = string.Empty;
        [DataMemberAttribute()]
        public string GeneralAnesthesia
        {
            get { return _generalAnesthesia; }
            set { _generalAnesthesia = value; }
        }

        private string _spinalAnesthesia = string.Empty;
        [DataMemberAttribute()]
        public string SpinalAnesthesia
        {
            get { return _spinalAnesthesia; }
            set { _spinalAnesthesia = value; }
        }

        private string _nerveBlockAnesthesia = string.Empty;
        [DataMemberAttribute()]
        public string NerveBlockAnesthesia
        {
            get { return _nerveBlockAnesthesia; }
            set { _nerveBlockAnesthesia = value; }
        }

        private string _techniqueScheme = string.Empty;
        [DataMemberAttribute()]
        public string TechniqueScheme
        {
            get { return _techniqueScheme; }
            set { _techniqueScheme = value; }
        }

        private string _techniqueOther = string.Empty;
        [DataMemberAttribute()]
        public string TechniqueOther
        {
            get { return _techniqueOther; }
            set { _techniqueOther = value; }
        }

        private string _preoperativeMedication = string.Empty;
        [DataMemberAttribute()]
        public string PreoperativeMedication
        {
            get { return _preoperativeMedication; }
            set { _preoperativeMedication = value; }
        }

        private string _anesthesiaPreparation = string.Empty;
        [DataMemberAttribute()]
        public string AnesthesiaPreparation
        {
            get { return _anesthesiaPreparation; }
            set { _anesthesiaPreparation = value; }
        }

        private string _specialPreparation = string.Empty;
        [DataMemberAttribute()]
        public string SpecialPreparation
        {
            get { return _specialPreparation; }
            set { _specialPreparation = value; }
        }

        private string _riskPreventionMeasures = string.Empty;
        [DataMemberAttribute()]
        public string RiskPreventionMeasures
        {
            get { return _riskPreventionMeasures; }
            set { _riskPreventionMeasures = value; }
        }

        /// <summary>
        /// The anesthesiologist id and name are set separately, like the operator pair above.
        /// </summary>
        private string _anesthesiologistId = string.Empty;
        [DataMemberAttribute()]
        public string AnesthesiologistId
        {
            get { return _anesthesiologistId; }
            set { _anesthesiologistId = value; }
        }

        private string _anesthesiologist = string.Empty;
        [DataMemberAttribute()]
        public string Anesthesiologist
        {
            get { return _anesthesiologist; }
            set { _anesthesiologist = value; }
        }

        /// <summary>
        /// The unit name and id are independent. AnesthesiaUnitId is also a separate member from
        /// UnitId further down, so setting one leaves the other unchanged.
        /// </summary>
        private string _anesthesiaUnitName = string.Empty;
        [DataMemberAttribute()]
        public string AnesthesiaUnitName
        {
            get { return _anesthesiaUnitName; }
            set { _anesthesiaUnitName = value; }
        }

        private string _anesthesiaUnitId = string.Empty;
        [DataMemberAttribute()]
        public string AnesthesiaUnitId
        {
            get { return _anesthesiaUnitId; }
            set { _anesthesiaUnitId = value; }
        }

        /// <summary>
        /// This member is separate from Date above. Both start from the same null-date constant, so
        /// an unset AnesthesiaDate is detected the same way.
        /// </summary>
        private DateTime _anesthesiaDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute()]
        public DateTime AnesthesiaDate
        {
            get { return _anesthesiaDate; }
            set { _anesthesiaDate = value; }
        }

        private string _unitId = string.Empty;
        [DataMemberAttribute()]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// State is a byte from 0 to 255 that starts at DefaultValue.DefaultValueForByte. The class
        /// defines no set of allowed values, so it accepts any byte.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute()]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }

        /// <summary>
        /// No setter touches last_modified. Code that changes the record must set it explicitly;
        /// until then it keeps the null-date constant.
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
