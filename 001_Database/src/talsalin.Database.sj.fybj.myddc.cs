/*
 * Holds one satisfaction-survey record as a plain serializable data object. Each private field
 * backs one public read-write property marked [DataMember], and the getter and setter only read or
 * write that field. Strings start empty, Confirmed starts false, and the dates and byte ratings
 * start at the DefaultValue constants. Because of [DataContract], a DataContractSerializer writes
 * and reads only the marked properties, using each property name as the member name.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database {
	[DataContract]
	public class SatisfactionSurvey {
		private string _yhid = string.Empty;
		private string _pjid = string.Empty;
		private string _grid = string.Empty;
		private string _ywmk = string.Empty;
		private string _dyb = string.Empty;
		private string _dybid = string.Empty;
		private bool _qr = false;
		private DateTime _qr_rq = DefaultValue.DefaultValueForNullDate;
		private string _qrrxm = string.Empty;
		private string _qrrid = string.Empty;
		private byte _jyhjpj = DefaultValue.DefaultValueForByte;
		private byte _jzfwpj = DefaultValue.DefaultValueForByte;
		private byte _zyfwpj = DefaultValue.DefaultValueForByte;
		private string _qtjy = string.Empty;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The constructor does nothing, so every default comes from the field initializers above.
		/// DataContractSerializer runs neither the constructor nor the initializers when it
		/// deserializes. A member missing from incoming data therefore stays at its type default
		/// (null, false, 0 or DateTime.MinValue), not at the values set here.
		/// </summary>
		public SatisfactionSurvey() {
		}

		[DataMember]
		public string UserId {
			get { return _yhid; }
			set { _yhid = value; }
		}

		[DataMember]
		public string EvaluationId {
			get { return _pjid; }
			set { _pjid = value; }
		}

		[DataMember]
		public string RegistrationId {
			get { return _grid; }
			set { _grid = value; }
		}

		[DataMember]
		public string BusinessModule {
			get { return _ywmk; }
			set { _ywmk = value; }
		}

		[DataMember]
		public string RelatedTable {
			get { return _dyb; }
			set { _dyb = value; }
		}

		/// <summary>
		/// The serialized member name is the property name as written, so renaming dybid, or any
		/// other property, changes the contract that existing data and callers rely on.
		/// </summary>
		[DataMember]
		public string dybid {
			get { return _dybid; }
			set { _dybid = value; }
		}

		[DataMember]
		public bool Confirmed {
			get { return _qr; }
			set { _qr = value; }
		}

		[DataMember]
		public DateTime ConfirmedDate {
			get { return _qr_rq; }
			set { _qr_rq = value; }
		}

		[DataMember]
		public string ConfirmerName {
			get { return _qrrxm; }
			set { _qrrxm = value; }
		}

		[DataMember]
		public string qrrid {
			get { return _qrrid; }
			set { _qrrid = value; }
		}

		/// <summary>
		/// The three rating properties are bytes, so any value from 0 to 255 is accepted; no setter
		/// here checks a narrower range.
		/// </summary>
		[DataMember]
		public byte EnvironmentRating {
			get { return _jyhjpj; }
			set { _jyhjpj = value; }
		}

		[DataMember]
		public byte OutpatientServiceRating {
			get { return _jzfwpj; }
			set { _jzfwpj = value; }
		}

		[DataMember]
		public byte InpatientServiceRating {
			get { return _zyfwpj; }
			set { _zyfwpj = value; }
		}

		[DataMember]
		public string OtherComments {
			get { return _qtjy; }
			set { _qtjy = value; }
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
