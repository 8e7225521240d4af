/*
 * Holds one notice record as a serializable data object. Each private field backs a public
 * read-write [DataMember] property with a plain get and set. Strings start empty, and SentDate,
 * ValidUntil, Status and last_modified start at DefaultValue constants. NoticeId has the same name
 * and type as NoticeReadReceipt.NoticeId. Apart from UserId, Status and last_modified, it is the
 * only property the two types share, so receipts can be matched to a notice by equal NoticeId
 * values.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database {
	[DataContract]
	public class NoticeInfo {
		private string _yhid = string.Empty;
		private string _tzid = string.Empty;
		private string _xxlx = string.Empty;
		private string _dyb = string.Empty;
		private string _dybid = string.Empty;
		private string _xxtitle = string.Empty;
		private string _xxlr = string.Empty;
		private DateTime _fsrq = DefaultValue.DefaultValueForNullDate;
		private string _fsdwid = string.Empty;
		private string _fsdwmc = string.Empty;
		private string _fsryid = string.Empty;
		private string _fsryxm = string.Empty;
		private string _jsdwid = string.Empty;
		private string _jsdwmc = string.Empty;
		private DateTime _yxq = DefaultValue.DefaultValueForNullDate;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// All defaults come from the field initializers, which DataContractSerializer skips during
		/// deserialization, so missing members arrive as null or DateTime.MinValue.
		/// </summary>
		public NoticeInfo() {
		}

		[DataMember]
		public string UserId {
			get { return _yhid; }
			set { _yhid = value; }
		}

		[DataMember]
		public string NoticeId {
			get { return _tzid; }
			set { _tzid = value; }
		}

		[DataMember]
		public string MessageType {
			get { return _xxlx; }
			set { _xxlx = value; }
		}

		[DataMember]
		public string RelatedTable {
			get { return _dyb; }
			set { _dyb = value; }
		}

		[DataMember]
		public string dybid {
			get { return _dybid; }
			set { _dybid = value; }
		}

		[DataMember]
		public string xxtitle {
			get { return _xxtitle; }
			set { _xxtitle = value; }
		}

		[DataMember]
		public string MessageContent {
			get { return _xxlr; }
			set { _xxlr = value; }
		}

		/// <summary>
		/// SentDate and ValidUntil are stored as given. Nothing here checks that ValidUntil is
		/// later than SentDate or compares either one with the current time.
		/// </summary>
		[DataMember]
		public DateTime SentDate {
			get { return _fsrq; }
			set { _fsrq = value; }
		}

		/// <summary>
		/// The sender unit, sender and receiver unit each carry an id and a name as separate
		/// strings, so one can change without the other.
		/// </summary>
		[DataMember]
		public string SenderUnitId {
			get { return _fsdwid; }
			set { _fsdwid = value; }
		}

		[DataMember]
		public string SenderUnitName {
			get { return _fsdwmc; }
			set { _fsdwmc = value; }
		}

		[DataMember]
		public string SenderId {
			get { return _fsryid; }
			set { _fsryid = value; }
		}

		[DataMember]
		public string SenderName {
			get { return _fsryxm; }
			set { _fsryxm = value; }
		}

		[DataMember]
		public string ReceiverUnitId {
			get { return _jsdwid; }
			set { _jsdwid = value; }
		}

		[DataMember]
		public string ReceiverUnitName {
			get { return _jsdwmc; }
			set { _jsdwmc = value; }
		}

		[DataMember]
		public DateTime ValidUntil {
			get { return _yxq; }
			set { _yxq = value; }
		}

		[DataMember]
		public string UnitId {
			get { return _dwid; }
			set { _dwid = value; }
		}

		[DataMember]
		public byte Status {
			get { return _zt; }
			set { _zt = value; }
		}

		[DataMember]
		public DateTime last_modified {
			get { return _last_modified; }
			set { _last_modified = value; }
		}
	}
}
