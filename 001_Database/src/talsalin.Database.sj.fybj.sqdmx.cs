/*
 * Holds one application-item record as a serializable data object. Each private field backs a
 * public read-write [DataMember] property, with no logic in the accessors. Every property here
 * also appears on ApplicationForm with the same name and type, so values can be copied member by
 * member between the two.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database {
	[DataContract]
	public class ApplicationItem {
		private string _yhid = string.Empty;
		private string _sqdh = string.Empty;
		private string _barcode = string.Empty;
		private string _otherkeys = string.Empty;
		private bool _finish = false;
		private DateTime _finish_time = DefaultValue.DefaultValueForNullDate;
		private string _bz = string.Empty;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Defaults come only from the field initializers. DataContractSerializer skips them on
		/// deserialization, leaving absent members at null, false, 0 or DateTime.MinValue.
		/// </summary>
		public ApplicationItem() {
		}

		[DataMember]
		public string UserId {
			get { return _yhid; }
			set { _yhid = value; }
		}

		[DataMember]
		public string FormNumber {
			get { return _sqdh; }
			set { _sqdh = value; }
		}

		[DataMember]
		public string barcode {
			get { return _barcode; }
			set { _barcode = value; }
		}

		[DataMember]
		public string otherkeys {
			get { return _otherkeys; }
			set { _otherkeys = value; }
		}

		/// <summary>
		/// finish and finish_time are stored separately, so setting finish does not change
		/// finish_time; both must be written to stay consistent.
		/// </summary>
		[DataMember]
		public bool finish {
			get { return _finish; }
			set { _finish = value; }
		}

		[DataMember]
		public DateTime finish_time {
			get { return _finish_time; }
			set { _finish_time = value; }
		}

		[DataMember]
		public string Remarks {
			get { return _bz; }
			set { _bz = value; }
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
