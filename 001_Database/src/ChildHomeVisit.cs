/*
 * Holds one child home-visit record as a flat data contract. It covers identifiers, vital signs,
 * feeding and body observations, diagnosis and referral, the next appointment, visit unit, audit
 * members and sync flags. Each public property is a get/set pass-through over a private field
 * tagged DataMember, so DataContractSerializer moves each value unchanged. A new instance starts
 * every field at string.Empty, false or a DefaultValue constant from eroStandComm. No setter
 * validates, converts or derives anything, so calls can happen in any order, and the code that
 * fills the object must keep related members consistent.
 */
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContract opts the class into explicit serialization, so only DataMember members travel.
    /// With no Name or Namespace given, the contract name is the class name and its namespace comes
    /// from the CLR namespace Database, so renaming either changes what peers must match. Without
    /// Order values the serializer emits members alphabetically, not in the order they are declared
    /// here.
    /// </summary>
    [DataContract]
    public class ChildHomeVisit
    {
        /// <summary>
        /// The string.Empty initializers only run on construction. DataContractSerializer skips
        /// constructors and field initializers when it deserializes, so a string member missing
        /// from an incoming payload comes back null rather than empty.
        /// </summary>
        private string _recordId = string.Empty;
        /// <summary>
        /// DataMember has no Name, so the property name itself is the serialized element name.
        /// Renaming any property here changes the wire format for every member it touches.
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }
        /// <summary>
        /// ResidentId and ChildId are free strings with no format or uniqueness check. The child
        /// record type sj_jkda_et_dasy uses the same two member names, and nothing else in these
        /// classes links a visit to that record.
        /// </summary>
        private string _residentId = string.Empty;
        [DataMember]
        public string ResidentId
        {
            get { return _residentId; }
            set { _residentId = value; }
        }
        private string _childId = string.Empty;
        [DataMember]
        public string ChildId
        {
            get { return _childId; }
            set { _childId = value; }
        }
        /// <summary>
        /// DateTime is a value type and cannot hold null, so a date with no value is marked by
        /// DefaultValue.DefaultValueForNullDate. Code that tests for "no date" has to compare
        /// against that same constant. A date absent from a deserialized payload is
        /// default(DateTime) instead, because the initializer is skipped.
        /// </summary>
        private System.DateTime _visitDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime VisitDate
        {
            get { return _visitDate; }
            set { _visitDate = value; }
        }
        /// <summary>
        /// VisitCount takes any int, so zero or negative counts are stored exactly as given.
        /// </summary>
        private int _visitCount = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int VisitCount
        {
            get { return _visitCount; }
            set { _visitCount = value; }
        }
        private string _umbilicalStatus = string.Empty;
        [DataMember]
        public string UmbilicalStatus
        {
            get { return _umbilicalStatus; }
            set { _umbilicalStatus = value; }
        }
        private string _illnessStatus = string.Empty;
        [DataMember]
        public string IllnessStatus
        {
            get { return _illnessStatus; }
            set { _illnessStatus = value; }
        }
        /// <summary>
        /// Decimal keeps base-10 digits exactly, so a weight assigned as 3.45 reads back and
        /// serializes as 3.45 rather than a nearby binary fraction.
        /// </summary>
        private decimal _currentWeight = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal CurrentWeight
        {
            get { return _currentWeight; }
            set { _currentWeight = value; }
        }
        private string _feedingMethod = string.Empty;
        [DataMember]
        public string FeedingMethod
        {
            get { return _feedingMethod; }
            set { _feedingMethod = value; }
        }
        /// <summary>
        /// MilkVolume is free text, while MilkAmount further down is an int. The class keeps the
        /// two apart and never converts one into the other.
        /// </summary>
        private string _milkVolume = string.Empty;
        [DataMember]
        public string MilkVolume
        {
            get { return _milkVolume; }
            set { _milkVolume = value; }
        }
        private string _breastfeedingFrequency = string.Empty;
        [DataMember]
        public string BreastfeedingFrequency
        {
            get { return _breastfeedingFrequency; }
            set { _breastfeedingFrequency = value; }
        }
        private string _otherFindings = string.Empty;
        [DataMember]
        public string OtherFindings
        {
            get { return _otherFindings; }
            set { _otherFindings = value; }
        }
        private string _defecationStatus = string.Empty;
        [DataMember]
        public string DefecationStatus
        {
            get { return _defecationStatus; }
            set { _defecationStatus = value; }
        }
        /// <summary>
        /// Byte limits DefecationCount to 0–255. A caller converting from int with an unchecked
        /// cast wraps, so (byte)256 becomes 0 and (byte)300 becomes 44, while a checked cast throws
        /// OverflowException instead.
        /// </summary>
        private byte _defecationCount = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte DefecationCount
        {
            get { return _defecationCount; }
            set { _defecationCount = value; }
        }
        /// <summary>
        /// Temperature accepts any decimal, including zero or negative values, since no range or
        /// unit is enforced here.
        /// </summary>
        private decimal _temperature = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Temperature
        {
            get { return _temperature; }
            set { _temperature = value; }
        }
        private int _milkAmount = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MilkAmount
        {
            get { return _milkAmount; }
            set { _milkAmount = value; }
        }
        /// <summary>
        /// RespiratoryRate is an int with no bounds check, like the other counts in this class.
        /// </summary>
        private int _respiratoryRate = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int RespiratoryRate
        {
            get { return _respiratoryRate; }
            set { _respiratoryRate = value; }
        }
        private string _complexion = string.Empty;
        [DataMember]
        public string Complexion
        {
            get { return _complexion; }
            set { _complexion = value; }
        }
        private string _activityLevel = string.Empty;
        [DataMember]
        public string ActivityLevel
        {
            get { return _activityLevel; }
            set { _activityLevel = value; }
        }
        private string _extremities = string.Empty;
        [DataMember]
        public string Extremities
        {
            get { return _extremities; }
            set { _extremities = value; }
        }
        private string _extremitiesDetail = string.Empty;
        [DataMember]
        public string ExtremitiesDetail
        {
            get { return _extremitiesDetail; }
            set { _extremitiesDetail = value; }
        }
        private string _umbilicus = string.Empty;
        [DataMember]
        public string Umbilicus
        {
            get { return _umbilicus; }
            set { _umbilicus = value; }
        }
        private string _spine = string.Empty;
        [DataMember]
        public string Spine
        {
            get { return _spine; }
            set { _spine = value; }
        }
        private string _eyes = string.Empty;
        [DataMember]
        public string Eyes
        {
            get { return _eyes; }
            set { _eyes = value; }
        }
        private string _diseaseSymptoms = string.Empty;
        [DataMember]
        public string DiseaseSymptoms
        {
            get { return _diseaseSymptoms; }
            set { _diseaseSymptoms = value; }
        }
        private string _nose = string.Empty;
        [DataMember]
        public string Nose
        {
            get { return _nose; }
            set { _nose = value; }
        }
        private string _skin = string.Empty;
        [DataMember]
        public string Skin
        {
            get { return _skin; }
            set { _skin = value; }
        }
        private string _mouth = string.Empty;
        [DataMember]
        public string Mouth
        {
            get { return _mouth; }
            set { _mouth = value; }
        }
        private string _allergies = string.Empty;
        [DataMember]
        public string Allergies
        {
            get { return _allergies; }
            set { _allergies = value; }
        }
        /// <summary>
        /// The member is serialized under the name xinfei exactly as spelled, lower case included,
        /// because DataMember takes the property name.
        /// </summary>
        private string _xinfei = string.Empty;
        [DataMember]
        public string xinfei
        {
            get { return _xinfei; }
            set { _xinfei = value; }
        }
        private string _vitaminSupplement = string.Empty;
        [DataMember]
        public string VitaminSupplement
        {
            get { return _vitaminSupplement; }
            set { _vitaminSupplement = value; }
        }
        private string _treatment = string.Empty;
        [DataMember]
        public string Treatment
        {
            get { return _treatment; }
            set { _treatment = value; }
        }
        private string _referral = string.Empty;
        [DataMember]
        public string Referral
        {
            get { return _referral; }
            set { _referral = value; }
        }
        private string _advice = string.Empty;
        [DataMember]
        public string Advice
        {
            get { return _advice; }
            set { _advice = value; }
        }
        private string _diagnosis = string.Empty;
        [DataMember]
        public string Diagnosis
        {
            get { return _diagnosis; }
            set { _diagnosis = value; }
        }
        private string _diagnosisReason = string.Empty;
        [DataMember]
        public string DiagnosisReason
        {
            get { return _diagnosisReason; }
            set { _diagnosisReason = value; }
        }
        private string _diagnosisDepartment = string.Empty;
        [DataMember]
        public string DiagnosisDepartment
        {
            get { return _diagnosisDepartment; }
            set { _diagnosisDepartment = value; }
        }
        private string _diagnosisCode = string.Empty;
        [DataMember]
        public string DiagnosisCode
        {
            get { return _diagnosisCode; }
            set { _diagnosisCode = value; }
        }
        /// <summary>
        /// AppointmentDate follows the same DefaultValueForNullDate convention as VisitDate for "no
        /// appointment set".
        /// </summary>
        private System.DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime AppointmentDate
        {
            get { return _appointmentDate; }
            set { _appointmentDate = value; }
        }
        private string _appointmentLocation = string.Empty;
        [DataMember]
        public string AppointmentLocation
        {
            get { return _appointmentLocation; }
            set { _appointmentLocation = value; }
        }
        private string _visitUnitId = string.Empty;
        [DataMember]
        public string VisitUnitId
        {
            get { return _visitUnitId; }
            set { _visitUnitId = value; }
        }
        private string _visitUnitName = string.Empty;
        [DataMember]
        public string VisitUnitName
        {
            get { return _visitUnitName; }
            set { _visitUnitName = value; }
        }
        private string _visitingPhysician = string.Empty;
        [DataMember]
        public string VisitingPhysician
        {
            get { return _visitingPhysician; }
            set { _visitingPhysician = value; }
        }
        /// <summary>
        /// IsHighRisk is a plain flag. Nothing in the class sets it from Diagnosis, Temperature or
        /// any other member.
        /// </summary>
        private bool _isHighRisk = false;
        [DataMember]
        public bool IsHighRisk
        {
            get { return _isHighRisk; }
            set { _isHighRisk = value; }
        }
        /// <summary>
        /// Status takes any byte from 0 to 255. The class defines no named values for it and checks
        /// nothing.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        /// <summary>
        /// None of the version, created, updated and deleted members that follow is stamped by this
        /// class. Code that saves or deletes a visit must fill each date and user member itself.
        /// </summary>
        private System.DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime VersionDate
        {
            get { return _versionDate; }
            set { _versionDate = value; }
        }
        private System.DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        private string _createdByUserName = string.Empty;
        [DataMember]
        public string CreatedByUserName
        {
            get { return _createdByUserName; }
            set { _createdByUserName = value; }
        }
        private System.DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        private string _updatedByUserName = string.Empty;
        [DataMember]
        public string UpdatedByUserName
        {
            get { return _updatedByUserName; }
            set { _updatedByUserName = value; }
        }
        /// <summary>
        /// The deletion members only carry values, so setting DeletedDate or DeletedByUserId
        /// removes nothing by itself.
        /// </summary>
        private System.DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }
        private string _deletedByUserId = string.Empty;
        [DataMember]
        public string DeletedByUserId
        {
            get { return _deletedByUserId; }
            set { _deletedByUserId = value; }
        }
        private string _deletedByUserName = string.Empty;
        [DataMember]
        public string DeletedByUserName
        {
            get { return _deletedByUserName; }
            set { _deletedByUserName = value; }
        }
        private string _streetId = string.Empty;
        [DataMember]
        public string StreetId
        {
            get { return _streetId; }
            set { _streetId = value; }
        }
        /// <summary>
        /// IsUploaded is false after construction, and nothing in the class ever sets it to true.
        /// </summary>
        private bool  _isUploaded = false;
        [DataMember]
        public bool IsUploaded
        {
            get { return _isUploaded; }
            set { _isUploaded = value; }
        }
        /// <summary>
        /// last_modified keeps its snake_case name on the wire. It is a separate member from
        /// UpdatedDate, and this class does not keep the two in step.
        /// </summary>
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        /// <summary>
        /// Sex is stored as free text, with no fixed set of values checked.
        /// </summary>
        private string _sex = string.Empty;
        [DataMember]
        public string Sex
        {
            get { return _sex; }
            set { _sex = value; }
        }
        /// <summary>
        /// WeightGain is stored, not computed. Nothing here subtracts an earlier CurrentWeight, so
        /// it holds whatever decimal the caller assigns.
        /// </summary>
        private decimal _weightGain = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal WeightGain
        {
            get { return _weightGain; }
            set { _weightGain = value; }
        }
        /// <summary>
        /// IsRequired and IsScheduled are independent flags. Both start false and can hold any
        /// combination.
        /// </summary>
        private bool _isRequired = false;
        [DataMember]
        public bool IsRequired
        {
            get { return _isRequired; }
            set { _isRequired = value; }
        }
        private bool _isScheduled = false;
        [DataMember]
        public bool IsScheduled
        {
            get { return _isScheduled; }
            set { _isScheduled = value; }
        }
        /// <summary>
        /// FollowUpMethod is free text with no check against a list of allowed values.
        /// </summary>
        private string _followUpMethod = string.Empty;
        [DataMember]
        public string FollowUpMethod
        {
            get { return _followUpMethod; }
            set { _followUpMethod = value; }
        }
        /// <summary>
        /// IsCommitteeSynced starts false and is independent of IsUploaded. The class sets no order
        /// or dependency between the two sync flags.
        /// </summary>
        private bool  _isCommitteeSynced = false;
        [DataMember]
        public bool IsCommitteeSynced
        {
            get { return _isCommitteeSynced; }
            set { _isCommitteeSynced = value; }
        }
    }
}
