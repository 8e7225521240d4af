/*
 * Holds one operation log record as a flat set of values for data-contract serialization: each
 * private field backs one public property marked DataMember, and the class is marked DataContract
 * so those members are what gets written and read. No member computes, validates or reads another,
 * so properties can be set in any order and each getter returns exactly what was last stored. A
 * caller fills the properties and serializes the entry, and a receiver reads them back. Fields
 * start at string.Empty, false or a DefaultValue constant, but the data-contract serializer builds
 * instances without running constructors or field initializers, so a deserialized entry missing a
 * member holds that type's language default instead.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// DataContract opts the type into data-contract serialization, so only members carrying
    /// DataMember are written; a new public property added without the attribute will not travel.
    /// No Name or Namespace is given, so the contract name comes from the class name and its CLR
    /// namespace, and renaming either changes what peers must expect.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class OperationLogEntry
    {
        /// <summary>
        /// The parameterless constructor adds nothing beyond letting the field initializers run.
        /// Writing it out means that adding a constructor with parameters later will not remove the
        /// no-argument form that object-initializer syntax without arguments depends on.
        /// </summary>
        public OperationLogEntry()
        {
        }
        #region 字段和属性

        /// <summary>
        /// String fields start as string.Empty, so a freshly constructed entry returns "" rather
        /// than null from each string getter. The setter stores whatever it is given, including
        /// null, so consumers cannot assume a non-null string after assignment or deserialization.
        /// </summary>
        private string _logId = string.Empty;
        /// <summary>
        /// DataMember without a Name serializes under the property name exactly as spelled, so this
        /// value travels as "LogId". With no Order set, the serializer writes the members in
        /// alphabetical order rather than in declaration order, so moving declarations around does
        /// not change the payload layout.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string LogId
        {
            set { _logId = value; }
            get { return _logId; }
        }
        private string _operatorId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string OperatorId
        {
            set { _operatorId = value; }
            get { return _operatorId; }
        }
        private string _operatorName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string OperatorName
        {
            set { _operatorName = value; }
            get { return _operatorName; }
        }
        /// <summary>
        /// DateTime fields start from the shared DefaultValue.DefaultValueForNullDate, so code
        /// testing whether LogDate was filled must compare against that same constant. A
        /// deserialized entry without LogDate holds default(DateTime) instead, which matches only
        /// if the constant has that value. DateTime also carries a Kind, and local and UTC values
        /// serialize differently, so mixing DateTime.Now and DateTime.UtcNow across entries gives
        /// inconsistent times.
        /// </summary>
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime LogDate
        {
            set { _logDate = value; }
            get { return _logDate; }
        }
        /// <summary>
        /// status is the only lower-case name among LogId through LogRemark. Because the serialized
        /// name is the property name, the payload element is "status", and data-contract name
        /// matching is case-sensitive, so a peer sending "Status" would leave this member unset.
        /// </summary>
        private string _status = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }
        private string _logRemark = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string LogRemark
        {
            set { _logRemark = value; }
            get { return _logRemark; }
        }
        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId
        {
            set { _userId = value; }
            get { return _userId; }
        }
        private string _senderId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SenderId
        {
            set { _senderId = value; }
            get { return _senderId; }
        }
        private string _entityId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string EntityId
        {
            set { _entityId = value; }
            get { return _entityId; }
        }
        /// <summary>
        /// mq_grid, mq_daid, mq_ckid and mq_fsid keep their lower-case, underscored names on the
        /// wire as well. Renaming them to match the PascalCase members would break exchange with
        /// any peer that uses the current names.
        /// </summary>
        private string _mq_grid = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string mq_grid
        {
            set { _mq_grid = value; }
            get { return _mq_grid; }
        }
        private string _mq_daid = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string mq_daid
        {
            set { _mq_daid = value; }
            get { return _mq_daid; }
        }
        private string _mq_ckid = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string mq_ckid
        {
            set { _mq_ckid = value; }
            get { return _mq_ckid; }
        }
        private string _mq_fsid = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string mq_fsid
        {
            set { _mq_fsid = value; }
            get { return _mq_fsid; }
        }
        private DateTime _paymentDate = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime PaymentDate
        {
            set { _paymentDate = value; }
            get { return _paymentDate; }
        }
        /// <summary>
        /// Numeric fields take their start value from DefaultValue constants rather than the
        /// literal 0. If those constants are nonzero, an entry built with the constructor differs
        /// from one deserialized without the member, where an int such as ProcessCount is 0.
        /// </summary>
        private int _processCount = DefaultValue.DefaultValueForInt;
        [System.Runtime.Serialization.DataMember]
        public int ProcessCount
        {
            set { _processCount = value; }
            get { return _processCount; }
        }
        /// <summary>
        /// Weight, Length and BodyTemperature are decimal, so a value such as 36.5 is held exactly
        /// in base 10 without binary rounding. They carry no unit, and nothing here checks their
        /// sign or range.
        /// </summary>
        private decimal _weight = DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Weight
        {
            set { _weight = value; }
            get { return _weight; }
        }
        private decimal _length = DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal Length
        {
            set { _length = value; }
            get { return _length; }
        }
        private decimal _bodyTemperature = DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal BodyTemperature
        {
            set { _bodyTemperature = value; }
            get { return _bodyTemperature; }
        }
        /// <summary>
        /// HeartRate and BreathRate are bytes, limited to 0 through 255. Assigning an int requires
        /// a cast, and in the default unchecked context (byte)300 silently becomes 44, so a reading
        /// above 255 has to be dealt with before it is stored.
        /// </summary>
        private byte _heartRate = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte HeartRate
        {
            set { _heartRate = value; }
            get { return _heartRate; }
        }
        private byte _breathRate = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte BreathRate
        {
            set { _breathRate = value; }
            get { return _breathRate; }
        }
        private string _activity = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Activity
        {
            set { _activity = value; }
            get { return _activity; }
        }
        private string _condition = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Condition
        {
            set { _condition = value; }
            get { return _condition; }
        }
        private string _conditionDetail = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ConditionDetail
        {
            set { _conditionDetail = value; }
            get { return _conditionDetail; }
        }
        /// <summary>
        /// From Appearance through Lymph, each finding comes as a pair: a main string plus a
        /// matching Abnormality string, fourteen pairs in all. The class does not require the
        /// second to be filled only when the first calls for it, so consumers must handle any
        /// combination, including both being empty.
        /// </summary>
        private string _appearance = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Appearance
        {
            set { _appearance = value; }
            get { return _appearance; }
        }
        private string _appearanceAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string AppearanceAbnormality
        {
            set { _appearanceAbnormality = value; }
            get { return _appearanceAbnormality; }
        }
        private string _eyes = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Eyes
        {
            set { _eyes = value; }
            get { return _eyes; }
        }
        private string _eyesAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string EyesAbnormality
        {
            set { _eyesAbnormality = value; }
            get { return _eyesAbnormality; }
        }
        private string _tongue = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Tongue
        {
            set { _tongue = value; }
            get { return _tongue; }
        }
        private string _tongueAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string TongueAbnormality
        {
            set { _tongueAbnormality = value; }
            get { return _tongueAbnormality; }
        }
        private string _ears = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Ears
        {
            set { _ears = value; }
            get { return _ears; }
        }
        private string _earsAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string EarsAbnormality
        {
            set { _earsAbnormality = value; }
            get { return _earsAbnormality; }
        }
        private string _chest = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Chest
        {
            set { _chest = value; }
            get { return _chest; }
        }
        private string _chestAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ChestAbnormality
        {
            set { _chestAbnormality = value; }
            get { return _chestAbnormality; }
        }
        private string _nose = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Nose
        {
            set { _nose = value; }
            get { return _nose; }
        }
        private string _noseAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string NoseAbnormality
        {
            set { _noseAbnormality = value; }
            get { return _noseAbnormality; }
        }
        private string _skin = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Skin
        {
            set { _skin = value; }
            get { return _skin; }
        }
        private string _skinAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SkinAbnormality
        {
            set { _skinAbnormality = value; }
            get { return _skinAbnormality; }
        }
        private string _oral = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Oral
        {
            set { _oral = value; }
            get { return _oral; }
        }
        private string _oralAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string OralAbnormality
        {
            set { _oralAbnormality = value; }
            get { return _oralAbnormality; }
        }
        private string _joints = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Joints
        {
            set { _joints = value; }
            get { return _joints; }
        }
        private string _jointsAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string JointsAbnormality
        {
            set { _jointsAbnormality = value; }
            get { return _jointsAbnormality; }
        }
        private string _sensation = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Sensation
        {
            set { _sensation = value; }
            get { return _sensation; }
        }
        private string _sensationAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SensationAbnormality
        {
            set { _sensationAbnormality = value; }
            get { return _sensationAbnormality; }
        }
        private string _neurology = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Neurology
        {
            set { _neurology = value; }
            get { return _neurology; }
        }
        private string _neurologyAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string NeurologyAbnormality
        {
            set { _neurologyAbnormality = value; }
            get { return _neurologyAbnormality; }
        }
        private string _reflexes = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Reflexes
        {
            set { _reflexes = value; }
            get { return _reflexes; }
        }
        private string _reflexesAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ReflexesAbnormality
        {
            set { _reflexesAbnormality = value; }
            get { return _reflexesAbnormality; }
        }
        private string _spine = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Spine
        {
            set { _spine = value; }
            get { return _spine; }
        }
        private string _spineAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SpineAbnormality
        {
            set { _spineAbnormality = value; }
            get { return _spineAbnormality; }
        }
        private string _lymph = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Lymph
        {
            set { _lymph = value; }
            get { return _lymph; }
        }
        private string _lymphAbnormality = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string LymphAbnormality
        {
            set { _lymphAbnormality = value; }
            get { return _lymphAbnormality; }
        }
        /// <summary>
        /// Diagnosis, Throat and Description break the pair pattern; each is a single string with
        /// no Abnormality partner.
        /// </summary>
        private string _diagnosis = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Diagnosis
        {
            set { _diagnosis = value; }
            get { return _diagnosis; }
        }
        private string _throat = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Throat
        {
            set { _throat = value; }
            get { return _throat; }
        }
        private string _description = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Description
        {
            set { _description = value; }
            get { return _description; }
        }
        /// <summary>
        /// PainLevel is a byte like HeartRate, so whatever scale is used must fit within 0 through
        /// 255. The class accepts every byte value and does not narrow it to a smaller scale.
        /// </summary>
        private byte _painLevel = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte PainLevel
        {
            set { _painLevel = value; }
            get { return _painLevel; }
        }
        /// <summary>
        /// DbCount is a byte while the two Db-prefixed strings that follow are free text. The count
        /// is neither derived from those strings nor checked against them, and it tops out at 255.
        /// </summary>
        private byte _dbCount = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte DbCount
        {
            set { _dbCount = value; }
            get { return _dbCount; }
        }
        private string _dbSymptom = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string DbSymptom
        {
            set { _dbSymptom = value; }
            get { return _dbSymptom; }
        }
        private string _dbType = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string DbType
        {
            set { _dbType = value; }
            get { return _dbType; }
        }
        /// <summary>
        /// Appointment is a string kept apart from AppointmentDate and AppointmentWeekday further
        /// down. Setting one does not update the others, so a caller that changes an appointment
        /// has to keep all three consistent itself.
        /// </summary>
        private string _appointment = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Appointment
        {
            set { _appointment = value; }
            get { return _appointment; }
        }
        private string _other = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Other
        {
            set { _other = value; }
            get { return _other; }
        }
        private string _treatment = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Treatment
        {
            set { _treatment = value; }
            get { return _treatment; }
        }
        private string _externalMethod = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ExternalMethod
        {
            set { _externalMethod = value; }
            get { return _externalMethod; }
        }
        private string _externalMethodNote = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ExternalMethodNote
        {
            set { _externalMethodNote = value; }
            get { return _externalMethodNote; }
        }
        /// <summary>
        /// cn_liang is an int while TreatmentCount below is a byte, so the two counts have
        /// different ceilings: 2,147,483,647 against 255.
        /// </summary>
        private int _cn_liang = DefaultValue.DefaultValueForInt;
        [System.Runtime.Serialization.DataMember]
        public int cn_liang
        {
            set { _cn_liang = value; }
            get { return _cn_liang; }
        }
        private byte _treatmentCount = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte TreatmentCount
        {
            set { _treatmentCount = value; }
            get { return _treatmentCount; }
        }
        /// <summary>
        /// xsedn is a string that sits next to the DateTime xsedn_sj. The two are set
        /// independently, so a filled xsedn can still have xsedn_sj at its starting date value.
        /// </summary>
        private string _xsedn = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string xsedn
        {
            set { _xsedn = value; }
            get { return _xsedn; }
        }
        private DateTime _xsedn_sj = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime xsedn_sj
        {
            set { _xsedn_sj = value; }
            get { return _xsedn_sj; }
        }
        private string _processingOpinion = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ProcessingOpinion
        {
            set { _processingOpinion = value; }
            get { return _processingOpinion; }
        }
        private string _doctorOpinion = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string DoctorOpinion
        {
            set { _doctorOpinion = value; }
            get { return _doctorOpinion; }
        }
        /// <summary>
        /// Referral starts as false, which equals default(bool), so constructed and deserialized
        /// entries agree when it is never set. ReferralReason and the referral fields after it are
        /// not cleared when Referral is false, so readers should check the flag before trusting
        /// them.
        /// </summary>
        private bool _referral = false;
        [System.Runtime.Serialization.DataMember]
        public bool Referral
        {
            set { _referral = value; }
            get { return _referral; }
        }
        private string _referralReason = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ReferralReason
        {
            set { _referralReason = value; }
            get { return _referralReason; }
        }
        /// <summary>
        /// ReferralInstitutionName and ReferralDepartmentName are each followed by a separately
        /// settable string, zz_jgid and zz_ksid. No code here ties a name to the string that
        /// follows it, so changing one leaves the other as it was.
        /// </summary>
        private string _referralInstitutionName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ReferralInstitutionName
        {
            set { _referralInstitutionName = value; }
            get { return _referralInstitutionName; }
        }
        private string _zz_jgid = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string zz_jgid
        {
            set { _zz_jgid = value; }
            get { return _zz_jgid; }
        }
        private string _referralDepartmentName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ReferralDepartmentName
        {
            set { _referralDepartmentName = value; }
            get { return _referralDepartmentName; }
        }
        private string _zz_ksid = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string zz_ksid
        {
            set { _zz_ksid = value; }
            get { return _zz_ksid; }
        }
        private string _remark = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Remark
        {
            set { _remark = value; }
            get { return _remark; }
        }
        /// <summary>
        /// SourceHospitalId, SourceHospital and SourceDepartment are independent strings; the class
        /// does not check that they agree with one another.
        /// </summary>
        private string _sourceHospitalId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SourceHospitalId
        {
            set { _sourceHospitalId = value; }
            get { return _sourceHospitalId; }
        }
        private string _sourceHospital = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SourceHospital
        {
            set { _sourceHospital = value; }
            get { return _sourceHospital; }
        }
        private string _sourceDepartment = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SourceDepartment
        {
            set { _sourceDepartment = value; }
            get { return _sourceDepartment; }
        }
        private string _fsysid = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string fsysid
        {
            set { _fsysid = value; }
            get { return _fsysid; }
        }

        private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime AppointmentDate
        {
            set { _appointmentDate = value; }
            get { return _appointmentDate; }
        }
        /// <summary>
        /// AppointmentWeekday is a byte rather than DayOfWeek and is not computed from
        /// AppointmentDate. For example, setting AppointmentDate to a Wednesday leaves
        /// AppointmentWeekday at its default until assigned, and the numbering, such as whether
        /// Sunday is 0 as in DayOfWeek, is left to the caller.
        /// </summary>
        private byte _appointmentWeekday = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte AppointmentWeekday
        {
            set { _appointmentWeekday = value; }
            get { return _appointmentWeekday; }
        }
        private string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            set { _unitId = value; }
            get { return _unitId; }
        }
        /// <summary>
        /// State is a byte code with no enum behind it in this class, so the meaning of each value
        /// lies with the code that sets and reads it. It is separate from the string status near
        /// the top, and nothing keeps the two in step.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte State
        {
            set { _state = value; }
            get { return _state; }
        }
        /// <summary>
        /// last_modified is a plain settable DateTime. No setter in this class updates it when
        /// another property changes, so whoever edits an entry must assign it explicitly if it is
        /// to reflect that edit.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion
    }
}
