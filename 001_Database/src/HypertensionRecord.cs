/*
 * Carries one hypertension follow-up visit as serializable data. It holds blood pressure pairs for
 * four positions, visit and next-visit dates, the visiting unit and doctor, outcome and medication
 * text, and audit fields for creation, update and deletion. Every public property is a data member
 * that reads or writes its private field with no checks, so DataContractSerializer moves the
 * values through the getters and setters as they stand.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	/// <summary>
	/// No Name is given, so the contract name is the class name HypertensionRecord and the contract
	/// namespace is derived from the CLR namespace Database. Renaming either one changes what peers
	/// must match.
	/// </summary>
	[DataContractAttribute]
	public class HypertensionRecord
	{
		private string _eventId=string.Empty;
		private string _personId=string.Empty;
		/// <summary>
		/// Readings are ints starting at DefaultValue.DefaultValueForInt, so a reading that was
		/// never set is told apart only by comparing with that value. After deserialization, an
		/// absent reading is 0 because initializers do not run.
		/// </summary>
		private int _standingSystolic=DefaultValue.DefaultValueForInt;
		private int _standingDiastolic=DefaultValue.DefaultValueForInt;
		private int _sittingSystolic=DefaultValue.DefaultValueForInt;
		private int _sittingDiastolic=DefaultValue.DefaultValueForInt;
		private int _supineSystolic=DefaultValue.DefaultValueForInt;
		private int _supineDiastolic=DefaultValue.DefaultValueForInt;
		private int _otherSystolic=DefaultValue.DefaultValueForInt;
		private int _otherDiastolic=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// NextVisitDate is stored as given and not derived from VisitDate, so the class allows it
		/// to fall before the visit.
		/// </summary>
		private DateTime _nextVisitDate=DefaultValue.DefaultValueForNullDate;
		private DateTime _visitDate=DefaultValue.DefaultValueForNullDate;
		private string _visitingDoctor=string.Empty;
		/// <summary>
		/// UnitId and VisitUnitId are separate and unlinked, so they may hold different values.
		/// </summary>
		private string _unitId=string.Empty;
		private string _sfysid=string.Empty;
		private string _visitUnitId=string.Empty;
		private string _visitUnitName=string.Empty;
		private string _hypertensionOutcome=string.Empty;
		private string _hypertensionType=string.Empty;
		private string _medicationGroup=string.Empty;
		private string _symptomNotes=string.Empty;
		private string _treatingDepartment=string.Empty;
		/// <summary>
		/// Status is an unchecked byte code from 0 to 255.
		/// </summary>
		private byte _status=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// last_modified is kept apart from UpdatedDate and CreatedDate, and no setter updates it,
		/// so each write path has to stamp it.
		/// </summary>
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		private DateTime _createdDate=DefaultValue.DefaultValueForNullDate;
		private string _createdByOperatorName=string.Empty;
		private string _createdByOperatorId=string.Empty;
		private DateTime _updatedDate=DefaultValue.DefaultValueForNullDate;
		private string _updatedByOperatorName=string.Empty;
		private string _updatedByOperatorId=string.Empty;
		/// <summary>
		/// Deletion details are plain fields set independently of Status, and the class does not
		/// tie them together.
		/// </summary>
		private DateTime _deletedDate=DefaultValue.DefaultValueForNullDate;
		private string _deletedByOperatorId=string.Empty;
		private string _deletedByOperatorName=string.Empty;
		/// <summary>
		/// The constructor is empty, so the field initializers do the setup, and
		/// DataContractSerializer skips both when it rebuilds an object.
		/// </summary>
		public HypertensionRecord()
		{}
		[DataMember]
		public string EventId
		{
			get { return _eventId; }
			set { _eventId=value; }
		}
		[DataMember]
		public string PersonId
		{
			get { return _personId; }
			set { _personId=value; }
		}
		/// <summary>
		/// Each systolic value and its diastolic partner are set independently, with no check that
		/// systolic exceeds diastolic or that both halves of a pair are present.
		/// </summary>
		[DataMember]
		public int StandingSystolic
		{
			get { return _standingSystolic; }
			set { _standingSystolic=value; }
		}
		[DataMember]
		public int StandingDiastolic
		{
			get { return _standingDiastolic; }
			set { _standingDiastolic=value; }
		}
		[DataMember]
		public int SittingSystolic
		{
			get { return _sittingSystolic; }
			set { _sittingSystolic=value; }
		}
		[DataMember]
		public int SittingDiastolic
		{
			get { return _sittingDiastolic; }
			set { _sittingDiastolic=value; }
		}
		[DataMember]
		public int SupineSystolic
		{
			get { return _supineSystolic; }
			set { _supineSystolic=value; }
		}
		[DataMember]
		public int SupineDiastolic
		{
			get { return _supineDiastolic; }
			set { _supineDiastolic=value; }
		}
		[DataMember]
		public int OtherSystolic
		{
			get { return _otherSystolic; }
			set { _otherSystolic=value; }
		}
		[DataMember]
		public int OtherDiastolic
		{
			get { return _otherDiastolic; }
			set { _otherDiastolic=value; }
		}
		[DataMember]
		public DateTime NextVisitDate
		{
			get { return _nextVisitDate; }
			set { _nextVisitDate=value; }
		}
		[DataMember]
		public DateTime VisitDate
		{
			get { return _visitDate; }
			set { _visitDate=value; }
		}
		[DataMember]
		public string VisitingDoctor
		{
			get { return _visitingDoctor; }
			set { _visitingDoctor=value; }
		}
		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId=value; }
		}
		[DataMember]
		public string sfysid
		{
			get { return _sfysid; }
			set { _sfysid=value; }
		}
		[DataMember]
		public string VisitUnitId
		{
			get { return _visitUnitId; }
			set { _visitUnitId=value; }
		}
		[DataMember]
		public string VisitUnitName
		{
			get { return _visitUnitName; }
			set { _visitUnitName=value; }
		}
		[DataMember]
		public string HypertensionOutcome
		{
			get { return _hypertensionOutcome; }
			set { _hypertensionOutcome=value; }
		}
		[DataMember]
		public string HypertensionType
		{
			get { return _hypertensionType; }
			set { _hypertensionType=value; }
		}
		[DataMember]
		public string MedicationGroup
		{
			get { return _medicationGroup; }
			set { _medicationGroup=value; }
		}
		[DataMember]
		public string SymptomNotes
		{
			get { return _symptomNotes; }
			set { _symptomNotes=value; }
		}
		[DataMember]
		public string TreatingDepartment
		{
			get { return _treatingDepartment; }
			set { _treatingDepartment=value; }
		}
		[DataMember]
		public byte Status
		{
			get { return _status; }
			set { _status=value; }
		}
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified=value; }
		}
		[DataMember]
		public DateTime CreatedDate
		{
			get { return _createdDate; }
			set { _createdDate=value; }
		}
		[DataMember]
		public string CreatedByOperatorName
		{
			get { return _createdByOperatorName; }
			set { _createdByOperatorName=value; }
		}
		[DataMember]
		public string CreatedByOperatorId
		{
			get { return _createdByOperatorId; }
			set { _createdByOperatorId=value; }
		}
		[DataMember]
		public DateTime UpdatedDate
		{
			get { return _updatedDate; }
			set { _updatedDate=value; }
		}
		[DataMember]
		public string UpdatedByOperatorName
		{
			get { return _updatedByOperatorName; }
			set { _updatedByOperatorName=value; }
		}
		[DataMember]
		public string UpdatedByOperatorId
		{
			get { return _updatedByOperatorId; }
			set { _updatedByOperatorId=value; }
		}
		[DataMember]
		public DateTime DeletedDate
		{
			get { return _deletedDate; }
			set { _deletedDate=value; }
		}
		[DataMember]
		public string DeletedByOperatorId
		{
			get { return _deletedByOperatorId; }
			set { _deletedByOperatorId=value; }
		}
		[DataMember]
		public string DeletedByOperatorName
		{
			get { return _deletedByOperatorName; }
			set { _deletedByOperatorName=value; }
		}
	}
}
