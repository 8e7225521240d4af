/*
 * Holds the header of one inspection as a flat data-contract object. It records who and where the
 * inspection was for, the sample, verify and review times with a physician for each, and the
 * status and report date. It also carries create, update and submit audit stamps, machine ids, a
 * sync flag, report and print details, and the IsLisSubmitted flag with LisSubmissionId. Every
 * property reads or writes only its own field, so no flag changes when a related id or time is
 * set. DataContractSerializer copies each DataMember using its property name.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	[DataContract]
	public class InspectionRecord
	{
		private string _userId = string.Empty;
		private string _inspectionId = string.Empty;
		private string _childId = string.Empty;
		private string _inspectionSite = string.Empty;
		private string _clinicNo = string.Empty;
		private string _inspectionUnitId = string.Empty;
		private string _inspectionUnitName = string.Empty;
		/// <summary>
		/// Sample, verified and review times start at the DefaultValueForNullDate constant. A
		/// DataContractSerializer payload without one of them yields DateTime.MinValue, since
		/// initializers do not run on deserialization.
		/// </summary>
		private DateTime _sampleTime = DefaultValue.DefaultValueForNullDate;
		private string _submittingPhysician = string.Empty;
		private DateTime _verifiedTime = DefaultValue.DefaultValueForNullDate;
		private string _verifyingPhysician = string.Empty;
		private DateTime _reviewTime = DefaultValue.DefaultValueForNullDate;
		private string _reviewingPhysician = string.Empty;
		/// <summary>
		/// Status is a raw byte accepting any value from 0 to 255. No setter here changes it when
		/// times or physicians are filled in.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _reportDate = DefaultValue.DefaultValueForNullDate;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _createdByName = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		private string _updatedByName = string.Empty;
		private DateTime _submittedDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// SubmittedById and SubmittedByName are set separately, so one can be filled while the
		/// other still holds its starting empty string.
		/// </summary>
		private string _submittedById = string.Empty;
		private string _submittedByName = string.Empty;
		private string _createdMachineId = string.Empty;
		private string _machineId = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// IsSynced, IsLisSubmitted and IsPrinted start false via new bool(). Nothing in this class
		/// sets them, so they change only when a caller assigns them.
		/// </summary>
		private bool _isSynced = new bool();
		private string _submissionItem = string.Empty;
		private string _reportType = string.Empty;
		private string _reportNo = string.Empty;
		private string _diagnosis = string.Empty;
		private string _description = string.Empty;
		private string _printTemplate = string.Empty;
		private string _dybid = string.Empty;
		private string _inspectionNo = string.Empty;
		private string _templateCode = string.Empty;
		private string _printBusinessName = string.Empty;
		/// <summary>
		/// IsLisSubmitted and LisSubmissionId are not linked: setting the flag to true neither
		/// requires nor sets an id, and clearing it leaves any id in place.
		/// </summary>
		private bool _isLisSubmitted = new bool();
		private string _lisSubmissionId = string.Empty;
		private bool _isPrinted = new bool();
		/// <summary>
		/// Copies is an int starting at DefaultValueForInt. The setter stores zero and negative
		/// values unchanged.
		/// </summary>
		private int _copies = DefaultValue.DefaultValueForInt;
		private string _typeCode = string.Empty;
		
		/// <summary>
		/// The constructor does nothing; every field takes its starting value from its initializer
		/// above.
		/// </summary>
		public InspectionRecord() {
		}
		
		[DataMember]
		public string UserId {
			get {
				return _userId;
			}
			set {
				_userId = value;
			}
		}
		
		[DataMember]
		public string InspectionId {
			get {
				return _inspectionId;
			}
			set {
				_inspectionId = value;
			}
		}
		
		[DataMember]
		public string ChildId {
			get {
				return _childId;
			}
			set {
				_childId = value;
			}
		}
		
		[DataMember]
		public string InspectionSite {
			get {
				return _inspectionSite;
			}
			set {
				_inspectionSite = value;
			}
		}
		
		[DataMember]
		public string ClinicNo {
			get {
				return _clinicNo;
			}
			set {
				_clinicNo = value;
			}
		}
		
		[DataMember]
		public string InspectionUnitId {
			get {
				return _inspectionUnitId;
			}
			set {
				_inspectionUnitId = value;
			}
		}
		
		[DataMember]
		public string InspectionUnitName {
			get {
				return _inspectionUnitName;
			}
			set {
				_inspectionUnitName = value;
			}
		}
		
		[DataMember]
		public DateTime SampleTime {
			get {
				return _sampleTime;
			}
			set {
				_sampleTime = value;
			}
		}
		
		[DataMember]
		public string SubmittingPhysician {
			get {
				return _submittingPhysician;
			}
			set {
				_submittingPhysician = value;
			}
		}
		
		[DataMember]
		public DateTime VerifiedTime {
			get {
				return _verifiedTime;
			}
			set {
				_verifiedTime = value;
			}
		}
		
		[DataMember]
		public string VerifyingPhysician {
			get {
				return _verifyingPhysician;
			}
			set {
				_verifyingPhysician = value;
			}
		}
		
		[DataMember]
		public DateTime ReviewTime {
			get {
				return _reviewTime;
			}
			set {
				_reviewTime = value;
			}
		}
		
		[DataMember]
		public string ReviewingPhysician {
			get {
				return _reviewingPhysician;
			}
			set {
				_reviewingPhysician = value;
			}
		}
		
		[DataMember]
		public byte Status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
		
		[DataMember]
		public string UnitId {
			get {
				return _unitId;
			}
			set {
				_unitId = value;
			}
		}
		
		[DataMember]
		public DateTime ReportDate {
			get {
				return _reportDate;
			}
			set {
				_reportDate = value;
			}
		}
		
		[DataMember]
		public DateTime CreatedDate {
			get {
				return _createdDate;
			}
			set {
				_createdDate = value;
			}
		}
		
		[DataMember]
		public string CreatedByName {
			get {
				return _createdByName;
			}
			set {
				_createdByName = value;
			}
		}
		
		[DataMember]
		public DateTime UpdatedDate {
			get {
				return _updatedDate;
			}
			set {
				_updatedDate = value;
			}
		}
		
		[DataMember]
		public string UpdatedByName {
			get {
				return _updatedByName;
			}
			set {
				_updatedByName = value;
			}
		}
		
		[DataMember]
		public DateTime SubmittedDate {
			get {
				return _submittedDate;
			}
			set {
				_submittedDate = value;
			}
		}
		
		[DataMember]
		public string SubmittedById {
			get {
				return _submittedById;
			}
			set {
				_submittedById = value;
			}
		}
		
		[DataMember]
		public string SubmittedByName {
			get {
				return _submittedByName;
			}
			set {
				_submittedByName = value;
			}
		}
		
		[DataMember]
		public string CreatedMachineId {
			get {
				return _createdMachineId;
			}
			set {
				_createdMachineId = value;
			}
		}
		
		[DataMember]
		public string MachineId {
			get {
				return _machineId;
			}
			set {
				_machineId = value;
			}
		}
		
		/// <summary>
		/// Like dybid below, this property keeps its lower-case name. DataMember uses that name for
		/// the element, so renaming either changes the serialized format.
		/// </summary>
		[DataMember]
		public DateTime last_modified {
			get {
				return _last_modified;
			}
			set {
				_last_modified = value;
			}
		}
		
		[DataMember]
		public bool IsSynced {
			get {
				return _isSynced;
			}
			set {
				_isSynced = value;
			}
		}
		
		[DataMember]
		public string SubmissionItem {
			get {
				return _submissionItem;
			}
			set {
				_submissionItem = value;
			}
		}
		
		[DataMember]
		public string ReportType {
			get {
				return _reportType;
			}
			set {
				_reportType = value;
			}
		}
		
		[DataMember]
		public string ReportNo {
			get {
				return _reportNo;
			}
			set {
				_reportNo = value;
			}
		}
		
		[DataMember]
		public string Diagnosis {
			get {
				return _diagnosis;
			}
			set {
				_diagnosis = value;
			}
		}
		
		[DataMember]
		public string Description {
			get {
				return _description;
			}
			set {
				_description = value;
			}
		}
		
		[DataMember]
		public string PrintTemplate {
			get {
				return _printTemplate;
			}
			set {
				_printTemplate = value;
			}
		}
		
		[DataMember]
		public string dybid {
			get {
				return _dybid;
			}
			set {
				_dybid = value;
			}
		}
		
		[DataMember]
		public string InspectionNo {
			get {
				return _inspectionNo;
			}
			set {
				_inspectionNo = value;
			}
		}
		
		[DataMember]
		public string TemplateCode {
			get {
				return _templateCode;
			}
			set {
				_templateCode = value;
			}
		}
		
		[DataMember]
		public string PrintBusinessName {
			get {
				return _printBusinessName;
			}
			set {
				_printBusinessName = value;
			}
		}
		
		[DataMember]
		public bool IsLisSubmitted {
			get {
				return _isLisSubmitted;
			}
			set {
				_isLisSubmitted = value;
			}
		}
		
		[DataMember]
		public string LisSubmissionId {
			get {
				return _lisSubmissionId;
			}
			set {
				_lisSubmissionId = value;
			}
		}
		
		[DataMember]
		public bool IsPrinted {
			get {
				return _isPrinted;
			}
			set {
				_isPrinted = value;
			}
		}
		
		[DataMember]
		public int Copies {
			get {
				return _copies;
			}
			set {
				_copies = value;
			}
		}
		
		/// <summary>
		/// TypeCode, TemplateCode, ReportType and PrintTemplate are separate strings, with no check
		/// that they agree with one another.
		/// </summary>
		[DataMember]
		public string TypeCode {
			get {
				return _typeCode;
			}
			set {
				_typeCode = value;
			}
		}
	}
}
