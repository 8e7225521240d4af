/*
 * Carries one follow-up visit record between layers as a [DataContract] object. Each public
 * property reads and writes its own private field directly, with nothing computed, checked or
 * shared between members and no order of assignment required. Strings start as empty text, while
 * the dates, the int code and the byte status start from brinoDorComm.DefaultValue constants. A
 * freshly constructed instance therefore has a non-null value in every member.
 */
namespace Database {
	using System;
	using System.Runtime.Serialization;
	[DataContract()]
	public class FollowUpRecord7 {
		public FollowUpRecord7() {
		}
		string _userId = string.Empty;
		string _eventId = string.Empty;
		string _managementRef = string.Empty;
		string _archiveTable = string.Empty;
		string _dybid = string.Empty;
		DateTime _visitDate = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		string _result = string.Empty;
		/// <summary>
		/// ResultCode is an int kept beside the free-text Result. The setters store whatever is
		/// passed, and nothing here ties the two together, so any agreement between them is left to
		/// the caller.
		/// </summary>
		int _resultCode = brinoDorComm.DefaultValue.DefaultValueForInt;
		string _visitMethod = string.Empty;
		string _visitRemark = string.Empty;
		string _visitReason = string.Empty;
		string _visitReasonId = string.Empty;
		string _visitor = string.Empty;
		string _sfysid = string.Empty;
		string _note = string.Empty;
		string _unitId = string.Empty;
		byte _status = brinoDorComm.DefaultValue.DefaultValueForByte;
		DateTime _last_modified = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Setters store the given reference as is, so assigning null replaces the empty-string
		/// default and later reads return null.
		/// </summary>
		[DataMember()]
		public string UserId {
			get {
				return _userId;
			}
			set {
				_userId = value;
			}
		}
		[DataMember()]
		public string EventId {
			get {
				return _eventId;
			}
			set {
				_eventId = value;
			}
		}
		[DataMember()]
		public string ManagementRef {
			get {
				return _managementRef;
			}
			set {
				_managementRef = value;
			}
		}
		[DataMember()]
		public string ArchiveTable {
			get {
				return _archiveTable;
			}
			set {
				_archiveTable = value;
			}
		}
		/// <summary>
		/// dybid and sfysid are serialized under those exact names, so renaming a property changes
		/// what other endpoints must send and expect.
		/// </summary>
		[DataMember()]
		public string dybid {
			get {
				return _dybid;
			}
			set {
				_dybid = value;
			}
		}
		[DataMember()]
		public DateTime VisitDate {
			get {
				return _visitDate;
			}
			set {
				_visitDate = value;
			}
		}
		[DataMember()]
		public string Result {
			get {
				return _result;
			}
			set {
				_result = value;
			}
		}
		[DataMember()]
		public int ResultCode {
			get {
				return _resultCode;
			}
			set {
				_resultCode = value;
			}
		}
		[DataMember()]
		public string VisitMethod {
			get {
				return _visitMethod;
			}
			set {
				_visitMethod = value;
			}
		}
		[DataMember()]
		public string VisitRemark {
			get {
				return _visitRemark;
			}
			set {
				_visitRemark = value;
			}
		}
		[DataMember()]
		public string VisitReason {
			get {
				return _visitReason;
			}
			set {
				_visitReason = value;
			}
		}
		[DataMember()]
		public string VisitReasonId {
			get {
				return _visitReasonId;
			}
			set {
				_visitReasonId = value;
			}
		}
		[DataMember()]
		public string Visitor {
			get {
				return _visitor;
			}
			set {
				_visitor = value;
			}
		}
		[DataMember()]
		public string sfysid {
			get {
				return _sfysid;
			}
			set {
				_sfysid = value;
			}
		}
		[DataMember()]
		public string Note {
			get {
				return _note;
			}
			set {
				_note = value;
			}
		}
		[DataMember()]
		public string UnitId {
			get {
				return _unitId;
			}
			set {
				_unitId = value;
			}
		}
		[DataMember()]
		public byte Status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
		/// <summary>
		/// If last_modified is absent from an incoming payload it comes back as DateTime.MinValue,
		/// because deserialization does not run the initializer that sets the shared default.
		/// </summary>
		[DataMember()]
		public DateTime last_modified {
			get {
				return _last_modified;
			}
			set {
				_last_modified = value;
			}
		}
	}
}
