/*
 * Carries one review or judgement entry as a [DataContract] object. Its fields are exposed through
 * direct get/set properties with no validation or derived values. It refers to other records only
 * through string ids such as ManagementId and JudgeId, which nothing here resolves.
 */
namespace Database {
	using System;
	using System.Runtime.Serialization;
	[DataContract()]
	public class ReviewRecord {
		public ReviewRecord() {
		}
		string _userId = string.Empty;
		string _reviewId = string.Empty;
		/// <summary>
		/// ManagementId accepts any string; no lookup or existence check happens when it is set.
		/// </summary>
		string _managementId = string.Empty;
		string _judgeId = string.Empty;
		string _judgeName = string.Empty;
		string _judgement = string.Empty;
		string _reviewNote = string.Empty;
		string _recorder = string.Empty;
		string _recorderId = string.Empty;
		/// <summary>
		/// RecordDate starts at the shared null-date constant and is not stamped automatically when
		/// Recorder or RecorderId is assigned.
		/// </summary>
		DateTime _recordDate = brinoDorComm.DefaultValue.DefaultValueForNullDate;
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
		public string ReviewId {
			get {
				return _reviewId;
			}
			set {
				_reviewId = value;
			}
		}
		[DataMember()]
		public string ManagementId {
			get {
				return _managementId;
			}
			set {
				_managementId = value;
			}
		}
		[DataMember()]
		public string JudgeId {
			get {
				return _judgeId;
			}
			set {
				_judgeId = value;
			}
		}
		[DataMember()]
		public string JudgeName {
			get {
				return _judgeName;
			}
			set {
				_judgeName = value;
			}
		}
		[DataMember()]
		public string Judgement {
			get {
				return _judgement;
			}
			set {
				_judgement = value;
			}
		}
		[DataMember()]
		public string ReviewNote {
			get {
				return _reviewNote;
			}
			set {
				_reviewNote = value;
			}
		}
		[DataMember()]
		public string Recorder {
			get {
				return _recorder;
			}
			set {
				_recorder = value;
			}
		}
		[DataMember()]
		public string RecorderId {
			get {
				return _recorderId;
			}
			set {
				_recorderId = value;
			}
		}
		[DataMember()]
		public DateTime RecordDate {
			get {
				return _recordDate;
			}
			set {
				_recordDate = value;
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
		/// last_modified is written only by its setter; nothing in the class updates it when other
		/// properties change.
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
