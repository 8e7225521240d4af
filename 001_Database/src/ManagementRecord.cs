/*
 * Represents one management entry as a [DataContract] transfer object. Every member is a field
 * with a pass-through property: no value is derived, validated or synchronised with another, so
 * callers can assign properties in any order. Strings start empty, IsManaged starts false, and
 * dates and status start from brinoDorComm.DefaultValue constants.
 */
namespace Database {
	using System;
	using System.Runtime.Serialization;
	[DataContract()]
	public class ManagementRecord {
		public ManagementRecord() {
		}
		string _userId = string.Empty;
		string _manageId = string.Empty;
		string _managedItemId = string.Empty;
		string _manageType = string.Empty;
		/// <summary>
		/// _isManaged starts false, so a new record reads as not managed until a caller sets it. A
		/// deserialized payload without this member also yields false, since that is bool's own
		/// default.
		/// </summary>
		bool _isManaged = false;
		DateTime _manageDate = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		string _glzt_dwid = string.Empty;
		string _manageUnitName = string.Empty;
		string _manager = string.Empty;
		string _glzt_glrid = string.Empty;
		string _manageRemark = string.Empty;
		string _unitId = string.Empty;
		byte _status = brinoDorComm.DefaultValue.DefaultValueForByte;
		DateTime _last_modified = brinoDorComm.DefaultValue.DefaultValueForNullDate;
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
		public string ManageId {
			get {
				return _manageId;
			}
			set {
				_manageId = value;
			}
		}
		[DataMember()]
		public string ManagedItemId {
			get {
				return _managedItemId;
			}
			set {
				_managedItemId = value;
			}
		}
		[DataMember()]
		public string ManageType {
			get {
				return _manageType;
			}
			set {
				_manageType = value;
			}
		}
		[DataMember()]
		public bool IsManaged {
			get {
				return _isManaged;
			}
			set {
				_isManaged = value;
			}
		}
		[DataMember()]
		public DateTime ManageDate {
			get {
				return _manageDate;
			}
			set {
				_manageDate = value;
			}
		}
		/// <summary>
		/// glzt_dwid and glzt_glrid keep these names on the wire; ManageUnitName and Manager beside
		/// them are separate strings that are not filled from these ids.
		/// </summary>
		[DataMember()]
		public string glzt_dwid {
			get {
				return _glzt_dwid;
			}
			set {
				_glzt_dwid = value;
			}
		}
		[DataMember()]
		public string ManageUnitName {
			get {
				return _manageUnitName;
			}
			set {
				_manageUnitName = value;
			}
		}
		[DataMember()]
		public string Manager {
			get {
				return _manager;
			}
			set {
				_manager = value;
			}
		}
		[DataMember()]
		public string glzt_glrid {
			get {
				return _glzt_glrid;
			}
			set {
				_glzt_glrid = value;
			}
		}
		[DataMember()]
		public string ManageRemark {
			get {
				return _manageRemark;
			}
			set {
				_manageRemark = value;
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
		/// <summary>
		/// Status is a byte, so it holds only 0 to 255.
		/// </summary>
		[DataMember()]
		public byte Status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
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
