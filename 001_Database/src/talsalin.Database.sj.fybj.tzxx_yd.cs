/*
 * Holds one read-receipt record for a notice as a serializable data object. Each private field
 * backs a public read-write [DataMember] property with no logic in it. Read, ReadDate and
 * ReadRemarks are independent, so setting Read to true leaves ReadDate at its DefaultValue start
 * until it is assigned.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database {
	[DataContract]
	public class NoticeReadReceipt {
		private string _yhid = string.Empty;
		private string _tzid = string.Empty;
		private string _ryid = string.Empty;
		private bool _yd = false;
		private DateTime _yd_rq = DefaultValue.DefaultValueForNullDate;
		private string _yd_bz = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		public NoticeReadReceipt() {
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
		public string RecipientId {
			get { return _ryid; }
			set { _ryid = value; }
		}

		/// <summary>
		/// A bool has no third state, so an unread receipt and one deserialized without a Read
		/// member both report false.
		/// </summary>
		[DataMember]
		public bool Read {
			get { return _yd; }
			set { _yd = value; }
		}

		[DataMember]
		public DateTime ReadDate {
			get { return _yd_rq; }
			set { _yd_rq = value; }
		}

		[DataMember]
		public string ReadRemarks {
			get { return _yd_bz; }
			set { _yd_bz = value; }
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
