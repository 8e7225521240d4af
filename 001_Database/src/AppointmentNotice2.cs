/*
 * Holds one appointment notice record as a flat set of settable properties, each backed by a
 * private field, with no methods, validation or links between them. Every property is a data
 * member of a data contract, so DataContractSerializer reads and writes the whole record by
 * property name. Strings start as string.Empty and flags as false, while the dates and the status
 * byte start from constants in DefaultValue from eroStandComm. Those start values hold only for
 * objects made with new: deserialization bypasses field initializers and the constructor, so a
 * member missing from the payload comes back as its type's default, such as a null string.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

 namespace Database { 
/// <summary>
/// No DataMember here sets Order, so DataContractSerializer writes members in alphabetical order of
/// their names, not in the order declared. Moving a property therefore leaves the output unchanged,
/// but renaming one changes both its element name and its position.
/// </summary>
[DataContract] 
public class AppointmentNotice2
 { 
 
		#region 属性定义
		/// <summary>
		/// Runs no code of its own; the field initializers below set the start values when the
		/// object is created with new, whereas DataContractSerializer builds instances without
		/// calling this constructor.
		/// </summary>
		public AppointmentNotice2()
		{}
				
		/// <summary>
		/// Each string setter stores whatever it is given, null included, so a null assignment
		/// replaces the string.Empty start value and readers cannot count on a non-null string.
		/// </summary>
		private string _userId = string.Empty;
	[DataMember]
	public string UserId
	{
		get { return _userId;}
		set{ _userId=value;}
	}
		
		private string _eventId = string.Empty;
	[DataMember]
	public string EventId
	{
		get { return _eventId;}
		set{ _eventId=value;}
	}
		
		private string _entityId = string.Empty;
	[DataMember]
	public string EntityId
	{
		get { return _entityId;}
		set{ _entityId=value;}
	}
		
		private string _category = string.Empty;
	[DataMember]
	public string Category
	{
		get { return _category;}
		set{ _category=value;}
	}
		
		private string _categoryName = string.Empty;
	[DataMember]
	public string CategoryName
	{
		get { return _categoryName;}
		set{ _categoryName=value;}
	}
		
		private string _target = string.Empty;
	[DataMember]
	public string Target
	{
		get { return _target;}
		set{ _target=value;}
	}
		
		/// <summary>
		/// The serialized element name is the property name exactly as written, so renaming dybid,
		/// or yd_dwid, yd_dybid and last_modified further down, changes the name on the wire, and
		/// data written under the old name would no longer bind to the property.
		/// </summary>
		private string _dybid = string.Empty;
	[DataMember]
	public string dybid
	{
		get { return _dybid;}
		set{ _dybid=value;}
	}
		
		/// <summary>
		/// Dates start at DefaultValue.DefaultValueForNullDate rather than default(DateTime); a
		/// test for an unset date should compare with that constant, but a deserialized record that
		/// lacks the member holds default(DateTime) instead.
		/// </summary>
		private DateTime _inspectionDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime InspectionDate
	{
		get { return _inspectionDate;}
		set{ _inspectionDate=value;}
	}
		
		private string _inspectionUnitId = string.Empty;
	[DataMember]
	public string InspectionUnitId
	{
		get { return _inspectionUnitId;}
		set{ _inspectionUnitId=value;}
	}
		
		private string _inspectionUnitName = string.Empty;
	[DataMember]
	public string InspectionUnitName
	{
		get { return _inspectionUnitName;}
		set{ _inspectionUnitName=value;}
	}
		
		private string _inspectionOfficer = string.Empty;
	[DataMember]
	public string InspectionOfficer
	{
		get { return _inspectionOfficer;}
		set{ _inspectionOfficer=value;}
	}
		
		private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime AppointmentDate
	{
		get { return _appointmentDate;}
		set{ _appointmentDate=value;}
	}
		
		/// <summary>
		/// AppointmentWeekday is a separate string and is not worked out from AppointmentDate, so
		/// changing the date leaves the weekday text as it was and callers must set both.
		/// </summary>
		private string _appointmentWeekday = string.Empty;
	[DataMember]
	public string AppointmentWeekday
	{
		get { return _appointmentWeekday;}
		set{ _appointmentWeekday=value;}
	}
		
		private string _appointmentResponsible = string.Empty;
	[DataMember]
	public string AppointmentResponsible
	{
		get { return _appointmentResponsible;}
		set{ _appointmentResponsible=value;}
	}
		
		private string _appointedUnitId = string.Empty;
	[DataMember]
	public string AppointedUnitId
	{
		get { return _appointedUnitId;}
		set{ _appointedUnitId=value;}
	}
		
		private string _appointedUnitName = string.Empty;
	[DataMember]
	public string AppointedUnitName
	{
		get { return _appointedUnitName;}
		set{ _appointedUnitName=value;}
	}
		
		private string _appointedOfficer = string.Empty;
	[DataMember]
	public string AppointedOfficer
	{
		get { return _appointedOfficer;}
		set{ _appointedOfficer=value;}
	}
		
		/// <summary>
		/// IsRescheduled and the reschedule fields that follow are independent: setting the flag
		/// neither fills nor clears RescheduleArrivalTime, RescheduleUnitName or RescheduleTarget,
		/// which keep their start values until set.
		/// </summary>
		private bool _isRescheduled = false;
	[DataMember]
	public bool IsRescheduled
	{
		get { return _isRescheduled;}
		set{ _isRescheduled=value;}
	}
		
		private bool _rescheduleWithinYear = false;
	[DataMember]
	public bool RescheduleWithinYear
	{
		get { return _rescheduleWithinYear;}
		set{ _rescheduleWithinYear=value;}
	}
		
		private DateTime _rescheduleArrivalTime = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime RescheduleArrivalTime
	{
		get { return _rescheduleArrivalTime;}
		set{ _rescheduleArrivalTime=value;}
	}
		
		private string _yd_dwid = string.Empty;
	[DataMember]
	public string yd_dwid
	{
		get { return _yd_dwid;}
		set{ _yd_dwid=value;}
	}
		
		private string _rescheduleUnitName = string.Empty;
	[DataMember]
	public string RescheduleUnitName
	{
		get { return _rescheduleUnitName;}
		set{ _rescheduleUnitName=value;}
	}
		
		private bool _rescheduleIsAppointedUnit = false;
	[DataMember]
	public bool RescheduleIsAppointedUnit
	{
		get { return _rescheduleIsAppointedUnit;}
		set{ _rescheduleIsAppointedUnit=value;}
	}
		
		private string _rescheduleTarget = string.Empty;
	[DataMember]
	public string RescheduleTarget
	{
		get { return _rescheduleTarget;}
		set{ _rescheduleTarget=value;}
	}
		
		private string _yd_dybid = string.Empty;
	[DataMember]
	public string yd_dybid
	{
		get { return _yd_dybid;}
		set{ _yd_dybid=value;}
	}
		
		/// <summary>
		/// IsClosed is stored apart from ClosedDate, ClosedReason and ClosedBy; turning the flag on
		/// or off leaves those three unchanged.
		/// </summary>
		private bool _isClosed = false;
	[DataMember]
	public bool IsClosed
	{
		get { return _isClosed;}
		set{ _isClosed=value;}
	}
		
		private DateTime _closedDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime ClosedDate
	{
		get { return _closedDate;}
		set{ _closedDate=value;}
	}
		
		private string _closedReason = string.Empty;
	[DataMember]
	public string ClosedReason
	{
		get { return _closedReason;}
		set{ _closedReason=value;}
	}
		
		private string _closedBy = string.Empty;
	[DataMember]
	public string ClosedBy
	{
		get { return _closedBy;}
		set{ _closedBy=value;}
	}
		
		private string _personName = string.Empty;
	[DataMember]
	public string PersonName
	{
		get { return _personName;}
		set{ _personName=value;}
	}
		
		private string _contactPhone = string.Empty;
	[DataMember]
	public string ContactPhone
	{
		get { return _contactPhone;}
		set{ _contactPhone=value;}
	}
		
		private string _notificationEntry = string.Empty;
	[DataMember]
	public string NotificationEntry
	{
		get { return _notificationEntry;}
		set{ _notificationEntry=value;}
	}
		
		/// <summary>
		/// Status is a byte, so it holds 0 to 255; assigning an int needs an explicit cast, and in
		/// an unchecked context (byte)300 stores 44.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
	[DataMember]
	public byte Status
	{
		get { return _status;}
		set{ _status=value;}
	}
		
		private string _unitId = string.Empty;
	[DataMember]
	public string UnitId
	{
		get { return _unitId;}
		set{ _unitId=value;}
	}
		
		/// <summary>
		/// Revision and the created, updated and last_modified dates are plain stored values; no
		/// setter here stamps the current time, so they change only when something assigns them.
		/// </summary>
		private DateTime _revision = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime Revision
	{
		get { return _revision;}
		set{ _revision=value;}
	}
		
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime CreatedDate
	{
		get { return _createdDate;}
		set{ _createdDate=value;}
	}
		
		private string _createdByUserId = string.Empty;
	[DataMember]
	public string CreatedByUserId
	{
		get { return _createdByUserId;}
		set{ _createdByUserId=value;}
	}
		
		private string _createdByName = string.Empty;
	[DataMember]
	public string CreatedByName
	{
		get { return _createdByName;}
		set{ _createdByName=value;}
	}
		
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime UpdatedDate
	{
		get { return _updatedDate;}
		set{ _updatedDate=value;}
	}
		
		private string _updatedByName = string.Empty;
	[DataMember]
	public string UpdatedByName
	{
		get { return _updatedByName;}
		set{ _updatedByName=value;}
	}
		
		/// <summary>
		/// The deletion fields are only data: filling them does not remove, hide or reject the
		/// instance, and no flag here is derived from them.
		/// </summary>
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime DeletedDate
	{
		get { return _deletedDate;}
		set{ _deletedDate=value;}
	}
		
		private string _deletedByUserId = string.Empty;
	[DataMember]
	public string DeletedByUserId
	{
		get { return _deletedByUserId;}
		set{ _deletedByUserId=value;}
	}
		
		private string _deletedByName = string.Empty;
	[DataMember]
	public string DeletedByName
	{
		get { return _deletedByName;}
		set{ _deletedByName=value;}
	}
		
		private string _deletionReason = string.Empty;
	[DataMember]
	public string DeletionReason
	{
		get { return _deletionReason;}
		set{ _deletionReason=value;}
	}
		
		private bool _isInUse = false;
	[DataMember]
	public bool IsInUse
	{
		get { return _isInUse;}
		set{ _isInUse=value;}
	}
		
		/// <summary>
		/// Both SMS flags start false and are independent of ContactPhone, so a flag can be true
		/// while ContactPhone is still empty.
		/// </summary>
		private bool _smsNotifyAppointment = false;
	[DataMember]
	public bool SmsNotifyAppointment
	{
		get { return _smsNotifyAppointment;}
		set{ _smsNotifyAppointment=value;}
	}
		
		private bool _smsNotifyReport = false;
	[DataMember]
	public bool SmsNotifyReport
	{
		get { return _smsNotifyReport;}
		set{ _smsNotifyReport=value;}
	}
		
		private string _createdMachineId = string.Empty;
	[DataMember]
	public string CreatedMachineId
	{
		get { return _createdMachineId;}
		set{ _createdMachineId=value;}
	}
		
		/// <summary>
		/// CreatedMachineId and MachineId are separate strings; nothing copies one into the other,
		/// so they can hold different values.
		/// </summary>
		private string _machineId = string.Empty;
	[DataMember]
	public string MachineId
	{
		get { return _machineId;}
		set{ _machineId=value;}
	}
		
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime last_modified
	{
		get { return _last_modified;}
		set{ _last_modified=value;}
	}
		
		/// <summary>
		/// IsUploaded starts false for each new instance and, like every member here, is written
		/// even when it holds its default, since no DataMember sets EmitDefaultValue to false.
		/// </summary>
		private bool _isUploaded = false;
	[DataMember]
	public bool IsUploaded
	{
		get { return _isUploaded;}
		set{ _isUploaded=value;}
	}
		
		#endregion
}
}
