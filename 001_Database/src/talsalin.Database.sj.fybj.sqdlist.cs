/*
 * Holds one sj_fybj_sqdlist record as a serializable data object. Each private field backs a
 * public read-write [DataMember] property with a plain get and set. Strings start empty, and
 * Status and last_modified start at DefaultValue constants. FormNumber and FormCode have the same
 * names and types as in ApplicationForm, and OrderId is the only property not found there.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database {
	[DataContract]
	public class sj_fybj_sqdlist {
		private string _yhid = string.Empty;
		private string _sqdh = string.Empty;
		private string _yzid = string.Empty;
		private string _sqddm = string.Empty;
		private string _bz = string.Empty;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		public sj_fybj_sqdlist() {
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
		public string OrderId {
			get { return _yzid; }
			set { _yzid = value; }
		}

		[DataMember]
		public string FormCode {
			get { return _sqddm; }
			set { _sqddm = value; }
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
