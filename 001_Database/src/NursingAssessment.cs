/*
 * Holds one patient nursing assessment record as a plain data-contract object that the
 * DataContractSerializer can read and write. Each private field backs exactly one public
 * [DataMember] property whose getter returns the field and whose setter stores the value
 * unchanged. Nothing here validates, converts or derives anything, so values such as blood
 * pressure, body mass index or the assessment date stay exactly as the caller last set them. Text
 * members start as string.Empty, and the numeric, byte and date members start from the matching
 * constant in DefaultValue. No call order is required.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 病人护理评估信息
    /// </summary>
    [DataContract]
    public class NursingAssessment
    {
        /// <summary>
        /// Field initializers like this one run only when the object is created with new. The data
        /// contract serializer creates instances without running them, so a member missing from
        /// incoming data comes back as null, zero or DateTime.MinValue rather than these starting
        /// values.
        /// </summary>
        private string _userId = string.Empty;
        private string _assessmentId = string.Empty;
        private string _checkId = string.Empty;
        private string _groupId = string.Empty;
        private string _skinCondition = string.Empty;
        private string _bodyPart = string.Empty;
        private string _consciousnessState = string.Empty;
        private string _quantity = string.Empty;
        private string _quantityAbnormality = string.Empty;
        private string _strength = string.Empty;
        private string _strengthAbnormality = string.Empty;
        private string _mobilityAbility = string.Empty;
        private string _dailyLivingAbility = string.Empty;
        private string _respiratoryNote = string.Empty;
        private string _respiratoryAbnormality = string.Empty;
        private string _skin = string.Empty;
        private string _skinAbnormality = string.Empty;
        private string _skinAbnormalitySite = string.Empty;
        private string _skinAbnormalityExtent = string.Empty;
        private string _pressureSoreSite = string.Empty;
        private string _pressureSoreDegree = string.Empty;
        /// <summary>
        /// This is the class's only integer member. It starts at DefaultValue.DefaultValueForInt
        /// rather than being left at the language default, so an assessment that never set it holds
        /// that constant.
        /// </summary>
        private int _pressureSoreDirection = DefaultValue.DefaultValueForInt;
        private string _symptom = string.Empty;
        private string _dietIssue = string.Empty;
        private string _dietIssueFrequency = string.Empty;
        private string _dietIssueAbnormality = string.Empty;
        private string _excretionUrination = string.Empty;
        private string _excretionStool = string.Empty;
        private string _excretionDescription = string.Empty;
        /// <summary>
        /// The count is the one decimal among the excretion members; the other excretion values are
        /// free text and are never parsed.
        /// </summary>
        private decimal _excretionDescriptionCount = DefaultValue.DefaultValueForDecimal;
        private string _excretionDescriptionOutput = string.Empty;
        private string _excretionDescriptionOutputNote = string.Empty;
        private string _mentalState = string.Empty;
        private string _consciousnessDisorder = string.Empty;
        private string _consciousnessDescription = string.Empty;
        /// <summary>
        /// Height, weight and body mass index are three independent fields. No setter recomputes
        /// one from the others, so they stay consistent only if the caller assigns all three
        /// together.
        /// </summary>
        private decimal _height = DefaultValue.DefaultValueForDecimal;
        private decimal _weight = DefaultValue.DefaultValueForDecimal;
        private decimal _bodyMassIndex = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// The vital signs are decimals with no range check. A value that was never assigned keeps
        /// DefaultValue.DefaultValueForDecimal, which readers have to tell apart from a real
        /// reading.
        /// </summary>
        private decimal _systolicPressure = DefaultValue.DefaultValueForDecimal;
        private decimal _diastolicPressure = DefaultValue.DefaultValueForDecimal;
        private decimal _pulseRate = DefaultValue.DefaultValueForDecimal;
        private decimal _bodyTemperature = DefaultValue.DefaultValueForDecimal;
        private decimal _heartRate = DefaultValue.DefaultValueForDecimal;
        private string _admissionStatus = string.Empty;
        private string _nursingGrade = string.Empty;
        private string _pgysid = string.Empty;
        private string _assessorName = string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot be null, so an assessment date that was never
        /// assigned is represented by DefaultValue.DefaultValueForNullDate.
        /// </summary>
        private DateTime _assessmentDate = DefaultValue.DefaultValueForNullDate;
        private string _assessmentShift = string.Empty;
        private string _departmentId = string.Empty;
        private string _departmentName = string.Empty;
        private string _remarks = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// Because the field is a byte, it can only hold values from 0 to 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// None of the setters in this class touch this timestamp, so it changes only when a caller
        /// assigns last_modified directly.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// No Name is given on the attribute, so the contract member is named after the property.
        /// Renaming a property changes the serialized name, and peers still using the old name stop
        /// matching it. Because no Order is given either, the serializer writes members in
        /// alphabetical order rather than in declaration order.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        /// <summary>
        /// Like every string property here, the setter accepts null and stores it, replacing the
        /// string.Empty start value.
        /// </summary>
        [DataMember]
        public string AssessmentId
        {
            get { return _assessmentId; }
            set { _assessmentId = value; }
        }
        [DataMember]
        public string CheckId
        {
            get { return _checkId; }
            set { _checkId = value; }
        }
        [DataMember]
        public string GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }
        [DataMember]
        public string SkinCondition
        {
            get { return _skinCondition; }
            set { _skinCondition = value; }
        }
        [DataMember]
        public string BodyPart
        {
            get { return _bodyPart; }
            set { _bodyPart = value; }
        }
        [DataMember]
        public string ConsciousnessState
        {
            get { return _consciousnessState; }
            set { _consciousnessState = value; }
        }
        /// <summary>
        /// Quantity is kept as text, so whatever number format or unit the caller supplies passes
        /// through as written.
        /// </summary>
        [DataMember]
        public string Quantity
        {
            get { return _quantity; }
            set { _quantity = value; }
        }
        [DataMember]
        public string QuantityAbnormality
        {
            get { return _quantityAbnormality; }
            set { _quantityAbnormality = value; }
        }
        [DataMember]
        public string Strength
        {
            get { return _strength; }
            set { _strength = value; }
        }
        [DataMember]
        public string StrengthAbnormality
        {
            get { return _strengthAbnormality; }
            set { _strengthAbnormality = value; }
        }
        [DataMember]
        public string MobilityAbility
        {
            get { return _mobilityAbility; }
            set { _mobilityAbility = value; }
        }
        [DataMember]
        public string DailyLivingAbility
        {
            get { return _dailyLivingAbility; }
            set { _dailyLivingAbility = value; }
        }
        [DataMember]
        public string RespiratoryNote
        {
            get { return _respiratoryNote; }
            set { _respiratoryNote = value; }
        }
        [DataMember]
        public string RespiratoryAbnormality
        {
            get { return _respiratoryAbnormality; }
            set { _respiratoryAbnormality = value; }
        }
        [DataMember]
        public string Skin
        {
            get { return _skin; }
            set { _skin = value; }
        }
        [DataMember]
        public string SkinAbnormality
        {
            get { return _skinAbnormality; }
            set { _skinAbnormality = value; }
        }
        [DataMember]
        public string SkinAbnormalitySite
        {
            get { return _skinAbnormalitySite; }
            set { _skinAbnormalitySite = value; }
        }
        [DataMember]
        public string SkinAbnormalityExtent
        {
            get { return _skinAbnormalityExtent; }
            set { _skinAbnormalityExtent = value; }
        }
        [DataMember]
        public string PressureSoreSite
        {
            get { return _pressureSoreSite; }
            set { _pressureSoreSite = value; }
        }
        [DataMember]
        public string PressureSoreDegree
        {
            get { return _pressureSoreDegree; }
            set { _pressureSoreDegree = value; }
        }
        /// <summary>
        /// This is serialized as an integer, so it cannot carry free text the way the neighbouring
        /// pressure sore site and degree strings can.
        /// </summary>
        [DataMember]
        public int PressureSoreDirection
        {
            get { return _pressureSoreDirection; }
            set { _pressureSoreDirection = value; }
        }
        [DataMember]
        public string Symptom
        {
            get { return _symptom; }
            set { _symptom = value; }
        }
        [DataMember]
        public string DietIssue
        {
            get { return _dietIssue; }
            set { _dietIssue = value; }
        }
        [DataMember]
        public string DietIssueFrequency
        {
            get { return _dietIssueFrequency; }
            set { _dietIssueFrequency = value; }
        }
        [DataMember]
        public string DietIssueAbnormality
        {
            get { return _dietIssueAbnormality; }
            set { _dietIssueAbnormality = value; }
        }
        [DataMember]
        public string ExcretionUrination
        {
            get { return _excretionUrination; }
            set { _excretionUrination = value; }
        }
        [DataMember]
        public string ExcretionStool
        {
            get { return _excretionStool; }
            set { _excretionStool = value; }
        }
        [DataMember]
        public string ExcretionDescription
        {
            get { return _excretionDescription; }
            set { _excretionDescription = value; }
        }
        /// <summary>
        /// The getter returns the stored decimal unchanged, with no rounding or scaling.
        /// </summary>
        [DataMember]
        public decimal ExcretionDescriptionCount
        {
            get { return _excretionDescriptionCount; }
            set { _excretionDescriptionCount = value; }
        }
        [DataMember]
        public string ExcretionDescriptionOutput
        {
            get { return _excretionDescriptionOutput; }
            set { _excretionDescriptionOutput = value; }
        }
        [DataMember]
        public string ExcretionDescriptionOutputNote
        {
            get { return _excretionDescriptionOutputNote; }
            set { _excretionDescriptionOutputNote = value; }
        }
        [DataMember]
        public string MentalState
        {
            get { return _mentalState; }
            set { _mentalState = value; }
        }
        [DataMember]
        public string ConsciousnessDisorder
        {
            get { return _consciousnessDisorder; }
            set { _consciousnessDisorder = value; }
        }
        [DataMember]
        public string ConsciousnessDescription
        {
            get { return _consciousnessDescription; }
            set { _consciousnessDescription = value; }
        }
        [DataMember]
        public decimal Height
        {
            get { return _height; }
            set { _height = value; }
        }
        [DataMember]
        public decimal Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }
        /// <summary>
        /// This returns only what was last assigned. For example, setting Height to 170 and Weight
        /// to 65 leaves BodyMassIndex at its previous value until it is set too.
        /// </summary>
        [DataMember]
        public decimal BodyMassIndex
        {
            get { return _bodyMassIndex; }
            set { _bodyMassIndex = value; }
        }
        [DataMember]
        public decimal SystolicPressure
        {
            get { return _systolicPressure; }
            set { _systolicPressure = value; }
        }
        [DataMember]
        public decimal DiastolicPressure
        {
            get { return _diastolicPressure; }
            set { _diastolicPressure = value; }
        }
        [DataMember]
        public decimal PulseRate
        {
            get { return _pulseRate; }
            set { _pulseRate = value; }
        }
        [DataMember]
        public decimal BodyTemperature
        {
            get { return _bodyTemperature; }
            set { _bodyTemperature = value; }
        }
        [DataMember]
        public decimal HeartRate
        {
            get { return _heartRate; }
            set { _heartRate = value; }
        }
        [DataMember]
        public string AdmissionStatus
        {
            get { return _admissionStatus; }
            set { _admissionStatus = value; }
        }
        [DataMember]
        public string NursingGrade
        {
            get { return _nursingGrade; }
            set { _nursingGrade = value; }
        }
        /// <summary>
        /// The property name is lowercase, so the contract member name is exactly pgysid. Matching
        /// during deserialization is case-sensitive.
        /// </summary>
        [DataMember]
        public string pgysid
        {
            get { return _pgysid; }
            set { _pgysid = value; }
        }
        [DataMember]
        public string AssessorName
        {
            get { return _assessorName; }
            set { _assessorName = value; }
        }
        /// <summary>
        /// A date that was never assigned reads back as DefaultValue.DefaultValueForNullDate, not
        /// as null.
        /// </summary>
        [DataMember]
        public DateTime AssessmentDate
        {
            get { return _assessmentDate; }
            set { _assessmentDate = value; }
        }
        [DataMember]
        public string AssessmentShift
        {
            get { return _assessmentShift; }
            set { _assessmentShift = value; }
        }
        [DataMember]
        public string DepartmentId
        {
            get { return _departmentId; }
            set { _departmentId = value; }
        }
        [DataMember]
        public string DepartmentName
        {
            get { return _departmentName; }
            set { _departmentName = value; }
        }
        [DataMember]
        public string Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        /// <summary>
        /// Status is written and read as a plain byte.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// The snake_case property name is used as-is for the contract member name.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
