/*
 * Holds one follow-up visit record as a plain property bag that WCF's DataContractSerializer can
 * send and receive under the contract name FollowUpRecord2. Each public property reads and writes
 * one private backing field, and none of them validates, converts or links its value to any other
 * field. New instances start every field at a fixed default from field initializers: empty
 * strings, false booleans, and the eroStandComm DefaultValue constants for dates, the byte and the
 * decimal. A deserialized instance may not hold those defaults, because the serializer builds
 * objects without running initializers or the constructor.
 */
namespace Database
{
	using System.Runtime.Serialization;
	using System;	
	using eroStandComm;
	
	/// <summary>
	/// The contract Name, not the class name, is the type name written to and expected from the
	/// wire. Renaming this class leaves peers unaffected. Changing this Name breaks exchange with
	/// any side that still expects FollowUpRecord2.
	/// </summary>
	[DataContractAttribute(Name = "FollowUpRecord2")]
	public class FollowUpRecord9 
	{
		
		/// <summary>
		/// String fields start as string.Empty, so a newly constructed record holds no null text
		/// until a caller assigns null. A record produced by DataContractSerializer from data that
		/// omits a member keeps that string null, because initializers are skipped on
		/// deserialization.
		/// </summary>
		private string _eventId = string.Empty;
		private string _patientCardId = string.Empty;
		private string _gridId = string.Empty;
		/// <summary>
		/// Every DateTime field starts at DefaultValue.DefaultValueForNullDate rather than
		/// default(DateTime). Code testing whether a date was ever set should compare against that
		/// same constant. A deserialized record with the member missing holds default(DateTime)
		/// instead.
		/// </summary>
		private DateTime _followUpTime = DefaultValue.DefaultValueForNullDate;
		private string _riskFactors = string.Empty;
		private string _symptoms = string.Empty;
		private string _symptomCategory = string.Empty;
		private string _sleepStatus = string.Empty;
		private string _dietStatus = string.Empty;
		private string _lifestyleActivity = string.Empty;
		private string _lifestyleSmoking = string.Empty;
		private string _lifestyleSmokingHistory = string.Empty;
		private string _lifestyleRestPattern = string.Empty;
		private string _lifestyleAlcohol = string.Empty;
		private string _medicineUsage = string.Empty;
		private string _generalStatus = string.Empty;
		private string _hospitalizationStatus = string.Empty;
		private string _examSummary = string.Empty;
		private string _medicationCompliance = string.Empty;
		private string _drugAdverseReaction = string.Empty;
		private string _treatmentChange = string.Empty;
		private string _referral = string.Empty;
		private string _referralReason = string.Empty;
		private string _referralDepartment = string.Empty;
		private string _medicationStatus = string.Empty;
		private string _rehabilitationMeasures = string.Empty;
		private string _followUpCategory = string.Empty;
		private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
		private string _nextFollowUpPeriod = string.Empty;
		private string _followUpUnitId = string.Empty;
		private string _followUpUnitName = string.Empty;
		private string _followUpDoctor = string.Empty;
		/// <summary>
		/// Status is a byte, so any assigned value is confined to 0 to 255 by the type itself. No
		/// other check applies to it.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _recordVersion = DefaultValue.DefaultValueForNullDate;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _createdByName = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		private string _updatedByName = string.Empty;
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		private string _deletedById = string.Empty;
		private string _deletedByName = string.Empty;
		private string _groupId = string.Empty;
		/// <summary>
		/// These flags start false on a new instance. False is also the CLR default, so a missing
		/// member after deserialization gives the same value.
		/// </summary>
		private bool _isSyncedToPlatform = false;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _followUpMethod = string.Empty;
		private bool _isFollowedUp = false;
		private string _followUpReason = string.Empty;
		private bool _isDeceased = false;
		private DateTime _deathDate = DefaultValue.DefaultValueForNullDate;
		private string _deathCause = string.Empty;
		private string _medicationPlan = string.Empty;
		/// <summary>
		/// TreatmentDosage starts at DefaultValue.DefaultValueForDecimal. A deserialized record
		/// without this member holds 0m instead.
		/// </summary>
		private decimal _treatmentDosage = DefaultValue.DefaultValueForDecimal;
		
		/// <summary>
		/// The constructor is empty, so all starting state comes from the field initializers above.
		/// DataContractSerializer does not call it when reading a record, so code placed here would
		/// run only for instances created with new.
		/// </summary>
		public FollowUpRecord9()
		{
		}
		
		#region Public Properties

		/// <summary>
		/// DataMemberAttribute with no arguments serializes the member under the property's own
		/// name. With no Order set, DataContractSerializer writes members alphabetically by that
		/// name, not in declaration order. For example, CreatedByName precedes CreatedDate, and
		/// both precede EventId.
		/// </summary>
		[DataMemberAttribute()]
		public string EventId
		{
		    get { return _eventId; }
		    set { _eventId = value; }
		}
		[DataMemberAttribute()]
		public string PatientCardId
		{
		    get { return _patientCardId; }
		    set { _patientCardId = value; }
		}
		[DataMemberAttribute()]
		public string GridId
		{
		    get { return _gridId; }
		    set { _gridId = value; }
		}
		[DataMemberAttribute()]
		public DateTime FollowUpTime
		{
		    get { return _followUpTime; }
		    set { _followUpTime = value; }
		}
		[DataMemberAttribute()]
		public string RiskFactors
		{
		    get { return _riskFactors; }
		    set { _riskFactors = value; }
		}
		[DataMemberAttribute()]
		public string Symptoms
		{
		    get { return _symptoms; }
		    set { _symptoms = value; }
		}
		[DataMemberAttribute()]
		public string SymptomCategory
		{
		    get { return _symptomCategory; }
		    set { _symptomCategory = value; }
		}
		[DataMemberAttribute()]
		public string SleepStatus
		{
		    get { return _sleepStatus; }
		    set { _sleepStatus = value; }
		}
		[DataMemberAttribute()]
		public string DietStatus
		{
		    get { return _dietStatus; }
		    set { _dietStatus = value; }
		}
		[DataMemberAttribute()]
		public string LifestyleActivity
		{
		    get { return _lifestyleActivity; }
		    set { _lifestyleActivity = value; }
		}
		[DataMemberAttribute()]
		public string LifestyleSmoking
		{
		    get { return _lifestyleSmoking; }
		    set { _lifestyleSmoking = value; }
		}
		[DataMemberAttribute()]
		public string LifestyleSmokingHistory
		{
		    get { return _lifestyleSmokingHistory; }
		    set { _lifestyleSmokingHistory = value; }
		}
		[DataMemberAttribute()]
		public string LifestyleRestPattern
		{
		    get { return _lifestyleRestPattern; }
		    set { _lifestyleRestPattern = value; }
		}
		[DataMemberAttribute()]
		public string LifestyleAlcohol
		{
		    get { return _lifestyleAlcohol; }
		    set { _lifestyleAlcohol = value; }
		}
		[DataMemberAttribute()]
		public string MedicineUsage
		{
		    get { return _medicineUsage; }
		    set { _medicineUsage = value; }
		}
		[DataMemberAttribute()]
		public string GeneralStatus
		{
		    get { return _generalStatus; }
		    set { _generalStatus = value; }
		}
		[DataMemberAttribute()]
		public string HospitalizationStatus
		{
		    get { return _hospitalizationStatus; }
		    set { _hospitalizationStatus = value; }
		}
		[DataMemberAttribute()]
		public string ExamSummary
		{
		    get { return _examSummary; }
		    set { _examSummary = value; }
		}
		[DataMemberAttribute()]
		public string MedicationCompliance
		{
		    get { return _medicationCompliance; }
		    set { _medicationCompliance = value; }
		}
		[DataMemberAttribute()]
		public string DrugAdverseReaction
		{
		    get { return _drugAdverseReaction; }
		    set { _drugAdverseReaction = value; }
		}
		[DataMemberAttribute()]
		public string TreatmentChange
		{
		    get { return _treatmentChange; }
		    set { _treatmentChange = value; }
		}
		[DataMemberAttribute()]
		public string Referral
		{
		    get { return _referral; }
		    set { _referral = value; }
		}
		[DataMemberAttribute()]
		public string ReferralReason
		{
		    get { return _referralReason; }
		    set { _referralReason = value; }
		}
		[DataMemberAttribute()]
		public string ReferralDepartment
		{
		    get { return _referralDepartment; }
		    set { _referralDepartment = value; }
		}
		[DataMemberAttribute()]
		public string MedicationStatus
		{
		    get { return _medicationStatus; }
		    set { _medicationStatus = value; }
		}
		[DataMemberAttribute()]
		public string RehabilitationMeasures
		{
		    get { return _rehabilitationMeasures; }
		    set { _rehabilitationMeasures = value; }
		}
		[DataMemberAttribute()]
		public string FollowUpCategory
		{
		    get { return _followUpCategory; }
		    set { _followUpCategory = value; }
		}
		[DataMemberAttribute()]
		public DateTime AppointmentDate
		{
		    get { return _appointmentDate; }
		    set { _appointmentDate = value; }
		}
		[DataMemberAttribute()]
		public string NextFollowUpPeriod
		{
		    get { return _nextFollowUpPeriod; }
		    set { _nextFollowUpPeriod = value; }
		}
		[DataMemberAttribute()]
		public string FollowUpUnitId
		{
		    get { return _followUpUnitId; }
		    set { _followUpUnitId = value; }
		}
		[DataMemberAttribute()]
		public string FollowUpUnitName
		{
		    get { return _followUpUnitName; }
		    set { _followUpUnitName = value; }
		}
		[DataMemberAttribute()]
		public string FollowUpDoctor
		{
		    get { return _followUpDoctor; }
		    set { _followUpDoctor = value; }
		}
		/// <summary>
		/// The setter stores the byte as given. Mapping particular numbers to record states is left
		/// to callers.
		/// </summary>
		[DataMemberAttribute()]
		public byte Status
		{
		    get { return _status; }
		    set { _status = value; }
		}
		[DataMemberAttribute()]
		public string UnitId
		{
		    get { return _unitId; }
		    set { _unitId = value; }
		}
		/// <summary>
		/// RecordVersion is a DateTime stored and returned unchanged. Nothing here sets or compares
		/// it, so any versioning or concurrency use lives in the callers.
		/// </summary>
		[DataMemberAttribute()]
		public DateTime RecordVersion
		{
		    get { return _recordVersion; }
		    set { _recordVersion = value; }
		}
		[DataMemberAttribute()]
		public DateTime CreatedDate
		{
		    get { return _createdDate; }
		    set { _createdDate = value; }
		}
		[DataMemberAttribute()]
		public string CreatedByName
		{
		    get { return _createdByName; }
		    set { _createdByName = value; }
		}
		[DataMemberAttribute()]
		public DateTime UpdatedDate
		{
		    get { return _updatedDate; }
		    set { _updatedDate = value; }
		}
		[DataMemberAttribute()]
		public string UpdatedByName
		{
		    get { return _updatedByName; }
		    set { _updatedByName = value; }
		}
		[DataMemberAttribute()]
		public DateTime DeletedDate
		{
		    get { return _deletedDate; }
		    set { _deletedDate = value; }
		}
		[DataMemberAttribute()]
		public string DeletedById
		{
		    get { return _deletedById; }
		    set { _deletedById = value; }
		}
		[DataMemberAttribute()]
		public string DeletedByName
		{
		    get { return _deletedByName; }
		    set { _deletedByName = value; }
		}
		[DataMemberAttribute()]
		public string GroupId
		{
		    get { return _groupId; }
		    set { _groupId = value; }
		}
		[DataMemberAttribute()]
		public bool IsSyncedToPlatform
		{
		    get { return _isSyncedToPlatform; }
		    set { _isSyncedToPlatform = value; }
		}
		/// <summary>
		/// The serialized member name is exactly last_modified, taken from the property name.
		/// Renaming the property changes the wire name unless a Name is added to the attribute.
		/// </summary>
		[DataMemberAttribute()]
		public DateTime last_modified
		{
		    get { return _last_modified; }
		    set { _last_modified = value; }
		}
		/// <summary>
		/// FollowUpMethod and IsFollowedUp are independent fields. Setting one does not change or
		/// check the other.
		/// </summary>
		[DataMemberAttribute()]
		public string FollowUpMethod
		{
		    get { return _followUpMethod; }
		    set { _followUpMethod = value; }
		}
		[DataMemberAttribute()]
		public bool IsFollowedUp
		{
		    get { return _isFollowedUp; }
		    set { _isFollowedUp = value; }
		}
		[DataMemberAttribute()]
		public string FollowUpReason
		{
		    get { return _followUpReason; }
		    set { _followUpReason = value; }
		}
		/// <summary>
		/// IsDeceased, DeathDate and DeathCause are stored independently. Setting IsDeceased to
		/// true leaves DeathDate at its default unless a caller assigns it, and the reverse also
		/// holds.
		/// </summary>
		[DataMemberAttribute()]
		public bool IsDeceased
		{
		    get { return _isDeceased; }
		    set { _isDeceased = value; }
		}
		[DataMemberAttribute()]
		public DateTime DeathDate
		{
		    get { return _deathDate; }
		    set { _deathDate = value; }
		}
		[DataMemberAttribute()]
		public string DeathCause
		{
		    get { return _deathCause; }
		    set { _deathCause = value; }
		}
		[DataMemberAttribute()]
		public string MedicationPlan
		{
		    get { return _medicationPlan; }
		    set { _medicationPlan = value; }
		}
		[DataMemberAttribute()]
		public decimal TreatmentDosage
		{
		    get { return _treatmentDosage; }
		    set { _treatmentDosage = value; }
		}
		
		#endregion
	}
}
