/*
 * Holds one inspection log entry as a flat data contract. Each value sits in a private field with
 * a starting value, and a public property marked for serialization reads and writes it with no
 * checks. The members fall into groups: who logged the entry and when, the inspected unit, paired
 * feedback texts, issue and result details, diagnosis texts, a state byte, create/update/delete
 * audit triples and a sync flag. Nothing in the class links one member to another, so any
 * consistency between them, such as a feedback value and its note, is left to the code that fills
 * the record.
 */
using System;
using System.Runtime.Serialization;
using Database;
namespace Database
{
	/// <summary>
	/// Serialization is opt-in: only members marked DataMember are written. No Name or Namespace is
	/// set, so the contract namespace comes from the CLR namespace Database, and each member is
	/// written under its property name in alphabetical order. Renaming a property or moving the
	/// class changes the serialized shape.
	/// </summary>
	[DataContract]
	public class InspectionLogRecord
	{
		/// <summary>
		/// The constructor does nothing, and every starting value comes from the field
		/// initializers. DataContractSerializer creates instances without running constructors or
		/// field initializers. A deserialized record therefore holds null, not string.Empty, for
		/// any string member missing from the payload.
		/// </summary>
		public InspectionLogRecord()
		{

		}
		/// <summary>
		/// Strings start as string.Empty, but the setters also accept null, and a null assigned
		/// here is returned as null. Code that reads these members cannot assume they are non-null.
		/// </summary>
		private string _logId= string.Empty;
		[DataMember]
		public string LogId
		{
			get{return _logId;}
			set{_logId=value;}
		}
		private string _operatorId= string.Empty;
		[DataMember]
		public string OperatorId
		{
			get{return _operatorId;}
			set{_operatorId=value;}
		}
		private string _operatorName= string.Empty;
		[DataMember]
		public string OperatorName
		{
			get{return _operatorName;}
			set{_operatorName=value;}
		}
		/// <summary>
		/// Date members start at the shared null-date default from eroStandComm.DefaultValue. To
		/// test whether a date was ever set, compare it against that same value.
		/// </summary>
		private DateTime _logDate= eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime LogDate
		{
			get{return _logDate;}
			set{_logDate=value;}
		}
		private string _status= string.Empty;
		/// <summary>
		/// The lowercase name status is written to the serialized form exactly as it appears, so
		/// changing its case changes the contract.
		/// </summary>
		[DataMember]
		public string status
		{
			get{return _status;}
			set{_status=value;}
		}
		private string _logRemark= string.Empty;
		[DataMember]
		public string LogRemark
		{
			get{return _logRemark;}
			set{_logRemark=value;}
		}
		private string _userId= string.Empty;
		[DataMember]
		public string UserId
		{
			get{return _userId;}
			set{_userId=value;}
		}
		private string _archiveId= string.Empty;
		[DataMember]
		public string ArchiveId
		{
			get{return _archiveId;}
			set{_archiveId=value;}
		}
		private string _gridId= string.Empty;
		[DataMember]
		public string GridId
		{
			get{return _gridId;}
			set{_gridId=value;}
		}
		/// <summary>
		/// Completed is a byte, so it can hold only 0 to 255. It starts at the shared byte default,
		/// and the class places no further limit on it.
		/// </summary>
		private byte _completed= eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Completed
		{
			get{return _completed;}
			set{_completed=value;}
		}
		private DateTime _inspectionDate= eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime InspectionDate
		{
			get{return _inspectionDate;}
			set{_inspectionDate=value;}
		}
		private string _inspectedUnitId= string.Empty;
		[DataMember]
		public string InspectedUnitId
		{
			get{return _inspectedUnitId;}
			set{_inspectedUnitId=value;}
		}
		private string _inspectedUnitName= string.Empty;
		[DataMember]
		public string InspectedUnitName
		{
			get{return _inspectedUnitName;}
			set{_inspectedUnitName=value;}
		}
		/// <summary>
		/// Feedback members mostly come in pairs: a Check value with an Other text, or a value with
		/// a Note. Each member of a pair is stored on its own, and setting one leaves its partner
		/// unchanged.
		/// </summary>
		private string _feedbackPropertyCheck= string.Empty;
		[DataMember]
		public string FeedbackPropertyCheck
		{
			get{return _feedbackPropertyCheck;}
			set{_feedbackPropertyCheck=value;}
		}
		private string _feedbackPropertyOther= string.Empty;
		[DataMember]
		public string FeedbackPropertyOther
		{
			get{return _feedbackPropertyOther;}
			set{_feedbackPropertyOther=value;}
		}
		private string _feedbackYardCheck= string.Empty;
		[DataMember]
		public string FeedbackYardCheck
		{
			get{return _feedbackYardCheck;}
			set{_feedbackYardCheck=value;}
		}
		private string _feedbackYardOther= string.Empty;
		[DataMember]
		public string FeedbackYardOther
		{
			get{return _feedbackYardOther;}
			set{_feedbackYardOther=value;}
		}
		private string _feedbackPipeCheck= string.Empty;
		[DataMember]
		public string FeedbackPipeCheck
		{
			get{return _feedbackPipeCheck;}
			set{_feedbackPipeCheck=value;}
		}
		private string _feedbackPipeOther= string.Empty;
		[DataMember]
		public string FeedbackPipeOther
		{
			get{return _feedbackPipeOther;}
			set{_feedbackPipeOther=value;}
		}
		/// <summary>
		/// The seven FeedbackGt members are independent strings, and none of them is derived from
		/// another.
		/// </summary>
		private string _feedbackGtLocation= string.Empty;
		[DataMember]
		public string FeedbackGtLocation
		{
			get{return _feedbackGtLocation;}
			set{_feedbackGtLocation=value;}
		}
		private string _feedbackGtSize= string.Empty;
		[DataMember]
		public string FeedbackGtSize
		{
			get{return _feedbackGtSize;}
			set{_feedbackGtSize=value;}
		}
		private string _feedbackGtContinuity= string.Empty;
		[DataMember]
		public string FeedbackGtContinuity
		{
			get{return _feedbackGtContinuity;}
			set{_feedbackGtContinuity=value;}
		}
		private string _feedbackGtObstacle= string.Empty;
		[DataMember]
		public string FeedbackGtObstacle
		{
			get{return _feedbackGtObstacle;}
			set{_feedbackGtObstacle=value;}
		}
		private string _feedbackGtOverflow= string.Empty;
		[DataMember]
		public string FeedbackGtOverflow
		{
			get{return _feedbackGtOverflow;}
			set{_feedbackGtOverflow=value;}
		}
		private string _feedbackGtUsage= string.Empty;
		[DataMember]
		public string FeedbackGtUsage
		{
			get{return _feedbackGtUsage;}
			set{_feedbackGtUsage=value;}
		}
		private string _feedbackGtOther= string.Empty;
		[DataMember]
		public string FeedbackGtOther
		{
			get{return _feedbackGtOther;}
			set{_feedbackGtOther=value;}
		}
		/// <summary>
		/// The Positive and Negative entries each have their own Note. Setting one side does not
		/// clear or change the opposite side.
		/// </summary>
		private string _feedbackFjPositive= string.Empty;
		[DataMember]
		public string FeedbackFjPositive
		{
			get{return _feedbackFjPositive;}
			set{_feedbackFjPositive=value;}
		}
		private string _feedbackFjPositiveNote= string.Empty;
		[DataMember]
		public string FeedbackFjPositiveNote
		{
			get{return _feedbackFjPositiveNote;}
			set{_feedbackFjPositiveNote=value;}
		}
		private string _feedbackFjNegative= string.Empty;
		[DataMember]
		public string FeedbackFjNegative
		{
			get{return _feedbackFjNegative;}
			set{_feedbackFjNegative=value;}
		}
		private string _feedbackFjNegativeNote= string.Empty;
		[DataMember]
		public string FeedbackFjNegativeNote
		{
			get{return _feedbackFjNegativeNote;}
			set{_feedbackFjNegativeNote=value;}
		}
		private string _feedbackRxPositive= string.Empty;
		[DataMember]
		public string FeedbackRxPositive
		{
			get{return _feedbackRxPositive;}
			set{_feedbackRxPositive=value;}
		}
		private string _feedbackRxPositiveNote= string.Empty;
		[DataMember]
		public string FeedbackRxPositiveNote
		{
			get{return _feedbackRxPositiveNote;}
			set{_feedbackRxPositiveNote=value;}
		}
		private string _feedbackRxNegative= string.Empty;
		[DataMember]
		public string FeedbackRxNegative
		{
			get{return _feedbackRxNegative;}
			set{_feedbackRxNegative=value;}
		}
		private string _feedbackRxNegativeNote= string.Empty;
		[DataMember]
		public string FeedbackRxNegativeNote
		{
			get{return _feedbackRxNegativeNote;}
			set{_feedbackRxNegativeNote=value;}
		}
		private string _feedbackRectification= string.Empty;
		[DataMember]
		public string FeedbackRectification
		{
			get{return _feedbackRectification;}
			set{_feedbackRectification=value;}
		}
		private string _feedbackRectificationNote= string.Empty;
		[DataMember]
		public string FeedbackRectificationNote
		{
			get{return _feedbackRectificationNote;}
			set{_feedbackRectificationNote=value;}
		}
		private string _feedbackArchive= string.Empty;
		[DataMember]
		public string FeedbackArchive
		{
			get{return _feedbackArchive;}
			set{_feedbackArchive=value;}
		}
		private string _feedbackArchiveNote= string.Empty;
		[DataMember]
		public string FeedbackArchiveNote
		{
			get{return _feedbackArchiveNote;}
			set{_feedbackArchiveNote=value;}
		}
		private string _feedbackSupplement= string.Empty;
		[DataMember]
		public string FeedbackSupplement
		{
			get{return _feedbackSupplement;}
			set{_feedbackSupplement=value;}
		}
		private string _feedbackSupplementNote= string.Empty;
		[DataMember]
		public string FeedbackSupplementNote
		{
			get{return _feedbackSupplementNote;}
			set{_feedbackSupplementNote=value;}
		}
		private string _inspectorName= string.Empty;
		[DataMember]
		public string InspectorName
		{
			get{return _inspectorName;}
			set{_inspectorName=value;}
		}
		/// <summary>
		/// fkjc_jcysid is serialized under exactly this spelling. Any code that shares the
		/// serialized form depends on that exact name.
		/// </summary>
		private string _fkjc_jcysid= string.Empty;
		[DataMember]
		public string fkjc_jcysid
		{
			get{return _fkjc_jcysid;}
			set{_fkjc_jcysid=value;}
		}
		private string _issuingOfficer= string.Empty;
		[DataMember]
		public string IssuingOfficer
		{
			get{return _issuingOfficer;}
			set{_issuingOfficer=value;}
		}
		/// <summary>
		/// IssueTime starts at the same null-date default as the other dates. Nothing ties it to
		/// IssuingOfficer being set.
		/// </summary>
		private DateTime _issueTime= eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime IssueTime
		{
			get{return _issueTime;}
			set{_issueTime=value;}
		}
		private string _inspectionResult= string.Empty;
		[DataMember]
		public string InspectionResult
		{
			get{return _inspectionResult;}
			set{_inspectionResult=value;}
		}
		private string _diagnosisProperty= string.Empty;
		[DataMember]
		public string DiagnosisProperty
		{
			get{return _diagnosisProperty;}
			set{_diagnosisProperty=value;}
		}
		private string _diagnosisYard= string.Empty;
		[DataMember]
		public string DiagnosisYard
		{
			get{return _diagnosisYard;}
			set{_diagnosisYard=value;}
		}
		private string _diagnosisPipe= string.Empty;
		[DataMember]
		public string DiagnosisPipe
		{
			get{return _diagnosisPipe;}
			set{_diagnosisPipe=value;}
		}
		/// <summary>
		/// The Diagnosis members share group names with the feedback members, but they are separate
		/// strings with no link to those fields.
		/// </summary>
		private string _diagnosisGt= string.Empty;
		[DataMember]
		public string DiagnosisGt
		{
			get{return _diagnosisGt;}
			set{_diagnosisGt=value;}
		}
		private string _diagnosisNc= string.Empty;
		[DataMember]
		public string DiagnosisNc
		{
			get{return _diagnosisNc;}
			set{_diagnosisNc=value;}
		}
		private string _diagnosisRx= string.Empty;
		[DataMember]
		public string DiagnosisRx
		{
			get{return _diagnosisRx;}
			set{_diagnosisRx=value;}
		}
		private string _diagnosisOther= string.Empty;
		[DataMember]
		public string DiagnosisOther
		{
			get{return _diagnosisOther;}
			set{_diagnosisOther=value;}
		}
		private string _basicGuidance= string.Empty;
		[DataMember]
		public string BasicGuidance
		{
			get{return _basicGuidance;}
			set{_basicGuidance=value;}
		}
		private string _treatmentOpinion= string.Empty;
		[DataMember]
		public string TreatmentOpinion
		{
			get{return _treatmentOpinion;}
			set{_treatmentOpinion=value;}
		}
		/// <summary>
		/// State is a byte kept apart from Completed. Both start at the same byte default, and
		/// neither setter looks at the other.
		/// </summary>
		private byte _state= eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte State
		{
			get{return _state;}
			set{_state=value;}
		}
		private string _unitId= string.Empty;
		[DataMember]
		public string UnitId
		{
			get{return _unitId;}
			set{_unitId=value;}
		}
		/// <summary>
		/// VersionNumber is typed as DateTime, so it stores a point in time rather than a counter.
		/// Like the other dates, it starts at the null-date default.
		/// </summary>
		private DateTime _versionNumber= eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime VersionNumber
		{
			get{return _versionNumber;}
			set{_versionNumber=value;}
		}
		/// <summary>
		/// last_modified has a lowercase, underscored name that is serialized as written. It is
		/// separate from UpdatedDate, and nothing here keeps the two equal.
		/// </summary>
		private DateTime _last_modified= eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime last_modified
		{
			get{return _last_modified;}
			set{_last_modified=value;}
		}
		/// <summary>
		/// The creator, updater and deleter each have a name, an id and a date. Setting one member
		/// of a triple does not fill in the others. For example, DeletedDate stays at the null-date
		/// default unless it is assigned.
		/// </summary>
		private string _creatorName= string.Empty;
		[DataMember]
		public string CreatorName
		{
			get{return _creatorName;}
			set{_creatorName=value;}
		}
		private string _creatorId= string.Empty;
		[DataMember]
		public string CreatorId
		{
			get{return _creatorId;}
			set{_creatorId=value;}
		}
		private DateTime _createdDate= eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime CreatedDate
		{
			get{return _createdDate;}
			set{_createdDate=value;}
		}
		private string _updaterName= string.Empty;
		[DataMember]
		public string UpdaterName
		{
			get{return _updaterName;}
			set{_updaterName=value;}
		}
		private string _updaterId= string.Empty;
		[DataMember]
		public string UpdaterId
		{
			get{return _updaterId;}
			set{_updaterId=value;}
		}
		private DateTime _updatedDate= eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime UpdatedDate
		{
			get{return _updatedDate;}
			set{_updatedDate=value;}
		}
		private string _deleterName= string.Empty;
		[DataMember]
		public string DeleterName
		{
			get{return _deleterName;}
			set{_deleterName=value;}
		}
		private string _deleterId= string.Empty;
		[DataMember]
		public string DeleterId
		{
			get{return _deleterId;}
			set{_deleterId=value;}
		}
		private DateTime _deletedDate= eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime DeletedDate
		{
			get{return _deletedDate;}
			set{_deletedDate=value;}
		}
		/// <summary>
		/// IsSynced starts false on a newly constructed record. After deserialization it takes the
		/// payload value, or false if the payload has none.
		/// </summary>
		private bool _isSynced=false;
		[DataMember]
		public bool IsSynced
		{
			get{return _isSynced;}
			set{_isSynced=value;}
		}
	}
}
