/*
 * Holds one exception-processing row as a plain serializable set of values. Each private field
 * backs one public property whose getter and setter pass the value through unchanged, with no
 * validation, no rule linking fields and no required call order. Because the class is marked
 * [DataContract], only the [DataMember] properties cross a DataContractSerializer boundary, each
 * under its own property name.
 */
namespace Database {
	using System;
	using System.Runtime.Serialization;
	[DataContract()]
	public class ExceptionProcessRecord {
		/// <summary>
		/// The empty constructor keeps a public parameterless constructor available, and the field
		/// initializers below run on every `new`. DataContractSerializer skips both when it
		/// deserializes, so a member missing from the payload arrives as null, DateTime.MinValue or
		/// 0 rather than these defaults.
		/// </summary>
		public ExceptionProcessRecord() {
		}
		string _userId = string.Empty;
		string _processId = string.Empty;
		string _exceptionId = string.Empty;
		string _datatype = string.Empty;
		/// <summary>
		/// Date, decimal and byte fields start from the shared brinoDorComm.DefaultValue constants,
		/// so a "not set" test has to compare against those same constants.
		/// </summary>
		DateTime _processDate = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		decimal _specialCode = brinoDorComm.DefaultValue.DefaultValueForDecimal;
		string _scope = string.Empty;
		string _category = string.Empty;
		string _content = string.Empty;
		string _detail = string.Empty;
		string _condition = string.Empty;
		string _recordSource = string.Empty;
		string _jlysid = string.Empty;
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
		public string ProcessId {
			get {
				return _processId;
			}
			set {
				_processId = value;
			}
		}
		[DataMember()]
		public string ExceptionId {
			get {
				return _exceptionId;
			}
			set {
				_exceptionId = value;
			}
		}
		/// <summary>
		/// A [DataMember] without a Name uses the property name, so datatype and jlysid go on the
		/// wire exactly as spelled, and renaming them changes the contract.
		/// </summary>
		[DataMember()]
		public string datatype {
			get {
				return _datatype;
			}
			set {
				_datatype = value;
			}
		}
		[DataMember()]
		public DateTime ProcessDate {
			get {
				return _processDate;
			}
			set {
				_processDate = value;
			}
		}
		[DataMember()]
		public decimal SpecialCode {
			get {
				return _specialCode;
			}
			set {
				_specialCode = value;
			}
		}
		[DataMember()]
		public string Scope {
			get {
				return _scope;
			}
			set {
				_scope = value;
			}
		}
		[DataMember()]
		public string Category {
			get {
				return _category;
			}
			set {
				_category = value;
			}
		}
		[DataMember()]
		public string Content {
			get {
				return _content;
			}
			set {
				_content = value;
			}
		}
		[DataMember()]
		public string Detail {
			get {
				return _detail;
			}
			set {
				_detail = value;
			}
		}
		[DataMember()]
		public string Condition {
			get {
				return _condition;
			}
			set {
				_condition = value;
			}
		}
		[DataMember()]
		public string RecordSource {
			get {
				return _recordSource;
			}
			set {
				_recordSource = value;
			}
		}
		[DataMember()]
		public string jlysid {
			get {
				return _jlysid;
			}
			set {
				_jlysid = value;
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
