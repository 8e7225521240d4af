/*
 * Holds one case record as a flat set of properties for DataContractSerializer. Each public
 * property is a data member that simply reads or writes its private backing field, with no
 * validation, derivation or cross-checks between properties. Callers fill the object through the
 * setters and the serializer reads it back through the getters, so the properties, not the fields,
 * define what travels. Fields start at string.Empty, false, or values taken from DefaultValue, but
 * those initializers apply only when the object is built with new.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	/// <summary>
	/// The contract name is fixed as CaseRecord, so the serialized element name does not follow the
	/// class name. Renaming the class leaves the wire format unchanged, while changing this Name
	/// breaks exchange with peers that expect CaseRecord.
	/// </summary>
	[DataContractAttribute(Name = "CaseRecord")]
	public class CaseRecord4
	{
		/// <summary>
		/// String fields start empty rather than null, but the setters accept null.
		/// DataContractSerializer also runs neither field initializers nor the constructor when it
		/// deserializes, so a member missing from the payload comes back as null, not empty.
		/// </summary>
		private string _caseId=string.Empty;
		private string _personId=string.Empty;
		private string _caseNumber=string.Empty;
		/// <summary>
		/// Date fields start at DefaultValue.DefaultValueForNullDate instead of being nullable
		/// DateTime, so code that treats a date as unset has to compare against that same value.
		/// After deserialization, an absent date holds DateTime.MinValue instead, because
		/// initializers do not run.
		/// </summary>
		private DateTime _reportTime=DefaultValue.DefaultValueForNullDate;
		private string _suspectedCondition=string.Empty;
		private string _suspectedConditionNote=string.Empty;
		/// <summary>
		/// Submitted and SubmittedDate are independent: setting the flag does not stamp the date,
		/// and nothing keeps the two in step. The same holds for Reviewed and ReviewDate.
		/// </summary>
		private bool _submitted=false;
		private DateTime _submittedDate=DefaultValue.DefaultValueForNullDate;
		private string _tjzz_dwid=string.Empty;
		private string _submittedUnitName=string.Empty;
		private bool _reviewed=false;
		private DateTime _reviewDate=DefaultValue.DefaultValueForNullDate;
		private string _sf_dwid=string.Empty;
		private string _reviewUnitName=string.Empty;
		private string _reviewerName=string.Empty;
		private bool _reviewConfirmed=false;
		private string _reviewConclusionNote=string.Empty;
		private bool _referred=false;
		private string _zz_dybid=string.Empty;
		/// <summary>
		/// Status is a byte code with no range check, so any value from 0 to 255 is stored as
		/// given.
		/// </summary>
		private byte _status=DefaultValue.DefaultValueForByte;
		private string _unitId=string.Empty;
		private DateTime _createdDate=DefaultValue.DefaultValueForNullDate;
		private string _createdByOperatorId=string.Empty;
		private string _createdByOperatorName=string.Empty;
		private DateTime _updatedDate=DefaultValue.DefaultValueForNullDate;
		private string _updatedByOperatorId=string.Empty;
		private string _updatedByOperatorName=string.Empty;
		private DateTime _deletedDate=DefaultValue.DefaultValueForNullDate;
		private string _deletedByOperatorId=string.Empty;
		private string _deletedByOperatorName=string.Empty;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The four follow-up fields are byte codes rather than dates or enums. Their values are
		/// stored unchecked within 0 to 255, while the fee amount alongside them is a decimal.
		/// </summary>
		private byte _followUpMethod=DefaultValue.DefaultValueForByte;
		private byte _followUpMethodDate=DefaultValue.DefaultValueForByte;
		private byte _followUpFeeMethod=DefaultValue.DefaultValueForByte;
		private byte _followUpFeeDate=DefaultValue.DefaultValueForByte;
		private decimal _followUpFeeAmount=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// TreatmentStopped, TreatmentStopDate and the four stop-reason flags are separate members.
		/// More than one reason, or a reason without TreatmentStopped, can be stored, because the
		/// class does not enforce a single reason.
		/// </summary>
		private bool _treatmentStopped=false;
		private DateTime _treatmentStopDate=DefaultValue.DefaultValueForNullDate;
		private bool _stopReasonCompleted=false;
		private bool _stopReasonDeath=false;
		private bool _stopReasonDropout=false;
		private bool _stopReasonRelocated=false;
		private string _assessingDoctor=string.Empty;
		private string _jddwid=string.Empty;
		private string _reportingUnitName=string.Empty;
		private string _assessorName=string.Empty;
		/// <summary>
		/// TreatmentCompletionRate is stored as supplied, not computed from other properties, so it
		/// changes only when a caller sets it.
		/// </summary>
		private decimal _treatmentCompletionRate=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The parameterless constructor adds nothing beyond the field initializers, and
		/// DataContractSerializer bypasses it on deserialization.
		/// </summary>
		public CaseRecord4()
		{}
		/// <summary>
		/// Members carry no Name or Order, so each is serialized under its property name and, by
		/// DataContractSerializer rules, in alphabetical order. Renaming a property changes the
		/// element name that peers must send.
		/// </summary>
		[DataMember]
		public string CaseId
		{
			get { return _caseId; }
			set { _caseId=value; }
		}
		[DataMember]
		public string PersonId
		{
			get { return _personId; }
			set { _personId=value; }
		}
		[DataMember]
		public string CaseNumber
		{
			get { return _caseNumber; }
			set { _caseNumber=value; }
		}
		[DataMember]
		public DateTime ReportTime
		{
			get { return _reportTime; }
			set { _reportTime=value; }
		}
		[DataMember]
		public string SuspectedCondition
		{
			get { return _suspectedCondition; }
			set { _suspectedCondition=value; }
		}
		[DataMember]
		public string SuspectedConditionNote
		{
			get { return _suspectedConditionNote; }
			set { _suspectedConditionNote=value; }
		}
		[DataMember]
		public bool Submitted
		{
			get { return _submitted; }
			set { _submitted=value; }
		}
		[DataMember]
		public DateTime SubmittedDate
		{
			get { return _submittedDate; }
			set { _submittedDate=value; }
		}
		[DataMember]
		public string tjzz_dwid
		{
			get { return _tjzz_dwid; }
			set { _tjzz_dwid=value; }
		}
		[DataMember]
		public string SubmittedUnitName
		{
			get { return _submittedUnitName; }
			set { _submittedUnitName=value; }
		}
		[DataMember]
		public bool Reviewed
		{
			get { return _reviewed; }
			set { _reviewed=value; }
		}
		[DataMember]
		public DateTime ReviewDate
		{
			get { return _reviewDate; }
			set { _reviewDate=value; }
		}
		[DataMember]
		public string sf_dwid
		{
			get { return _sf_dwid; }
			set { _sf_dwid=value; }
		}
		[DataMember]
		public string ReviewUnitName
		{
			get { return _reviewUnitName; }
			set { _reviewUnitName=value; }
		}
		[DataMember]
		public string ReviewerName
		{
			get { return _reviewerName; }
			set { _reviewerName=value; }
		}
		[DataMember]
		public bool ReviewConfirmed
		{
			get { return _reviewConfirmed; }
			set { _reviewConfirmed=value; }
		}
		[DataMember]
		public string ReviewConclusionNote
		{
			get { return _reviewConclusionNote; }
			set { _reviewConclusionNote=value; }
		}
		[DataMember]
		public bool Referred
		{
			get { return _referred; }
			set { _referred=value; }
		}
		[DataMember]
		public string zz_dybid
		{
			get { return _zz_dybid; }
			set { _zz_dybid=value; }
		}
		[DataMember]
		public byte Status
		{
			get { return _status; }
			set { _status=value; }
		}
		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId=value; }
		}
		[DataMember]
		public DateTime CreatedDate
		{
			get { return _createdDate; }
			set { _createdDate=value; }
		}
		[DataMember]
		public string CreatedByOperatorId
		{
			get { return _createdByOperatorId; }
			set { _createdByOperatorId=value; }
		}
		[DataMember]
		public string CreatedByOperatorName
		{
			get { return _createdByOperatorName; }
			set { _createdByOperatorName=value; }
		}
		[DataMember]
		public DateTime UpdatedDate
		{
			get { return _updatedDate; }
			set { _updatedDate=value; }
		}
		[DataMember]
		public string UpdatedByOperatorId
		{
			get { return _updatedByOperatorId; }
			set { _updatedByOperatorId=value; }
		}
		[DataMember]
		public string UpdatedByOperatorName
		{
			get { return _updatedByOperatorName; }
			set { _updatedByOperatorName=value; }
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
		/// <summary>
		/// last_modified is a separate member from UpdatedDate, and no setter here refreshes either
		/// one, so callers must set each themselves.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified=value; }
		}
		[DataMember]
		public byte FollowUpMethod
		{
			get { return _followUpMethod; }
			set { _followUpMethod=value; }
		}
		[DataMember]
		public byte FollowUpMethodDate
		{
			get { return _followUpMethodDate; }
			set { _followUpMethodDate=value; }
		}
		[DataMember]
		public byte FollowUpFeeMethod
		{
			get { return _followUpFeeMethod; }
			set { _followUpFeeMethod=value; }
		}
		[DataMember]
		public byte FollowUpFeeDate
		{
			get { return _followUpFeeDate; }
			set { _followUpFeeDate=value; }
		}
		[DataMember]
		public decimal FollowUpFeeAmount
		{
			get { return _followUpFeeAmount; }
			set { _followUpFeeAmount=value; }
		}
		[DataMember]
		public bool TreatmentStopped
		{
			get { return _treatmentStopped; }
			set { _treatmentStopped=value; }
		}
		[DataMember]
		public DateTime TreatmentStopDate
		{
			get { return _treatmentStopDate; }
			set { _treatmentStopDate=value; }
		}
		[DataMember]
		public bool StopReasonCompleted
		{
			get { return _stopReasonCompleted; }
			set { _stopReasonCompleted=value; }
		}
		[DataMember]
		public bool StopReasonDeath
		{
			get { return _stopReasonDeath; }
			set { _stopReasonDeath=value; }
		}
		[DataMember]
		public bool StopReasonDropout
		{
			get { return _stopReasonDropout; }
			set { _stopReasonDropout=value; }
		}
		[DataMember]
		public bool StopReasonRelocated
		{
			get { return _stopReasonRelocated; }
			set { _stopReasonRelocated=value; }
		}
		[DataMember]
		public string AssessingDoctor
		{
			get { return _assessingDoctor; }
			set { _assessingDoctor=value; }
		}
		[DataMember]
		public string jddwid
		{
			get { return _jddwid; }
			set { _jddwid=value; }
		}
		[DataMember]
		public string ReportingUnitName
		{
			get { return _reportingUnitName; }
			set { _reportingUnitName=value; }
		}
		[DataMember]
		public string AssessorName
		{
			get { return _assessorName; }
			set { _assessorName=value; }
		}
		[DataMember]
		public decimal TreatmentCompletionRate
		{
			get { return _treatmentCompletionRate; }
			set { _treatmentCompletionRate=value; }
		}
	}
}
