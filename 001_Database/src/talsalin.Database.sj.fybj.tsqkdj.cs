/*
 * Holds one exception-registration record as a serializable data object. Each private field backs
 * a public read-write [DataMember] property whose getter and setter only pass the field through.
 * Strings start empty, while RegistrationDate, Status and last_modified start at DefaultValue
 * constants. Unlike ApplicationForm and SatisfactionSurvey, it has no UnitId property and carries
 * RegistrationUnitId and RegistrationUnitName instead.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database {
	[DataContract]
	public class ExceptionRegistration {
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _dyb = string.Empty;
		private string _daid = string.Empty;
		private DateTime _djrq = DefaultValue.DefaultValueForNullDate;
		private string _djr = string.Empty;
		private string _djrid = string.Empty;
		private string _djjgid = string.Empty;
		private string _djjgmc = string.Empty;
		private string _qkjj = string.Empty;
		private string _qksm = string.Empty;
		private string _bz = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The constructor is empty, and the defaults live in the field initializers. A
		/// DataContractSerializer does not run those initializers when it deserializes, so omitted
		/// members come back null, 0 or DateTime.MinValue.
		/// </summary>
		public ExceptionRegistration() {
		}

		[DataMember]
		public string UserId {
			get { return _yhid; }
			set { _yhid = value; }
		}

		[DataMember]
		public string EventId {
			get { return _sjid; }
			set { _sjid = value; }
		}

		[DataMember]
		public string RelatedTable {
			get { return _dyb; }
			set { _dyb = value; }
		}

		[DataMember]
		public string RecordId {
			get { return _daid; }
			set { _daid = value; }
		}

		[DataMember]
		public DateTime RegistrationDate {
			get { return _djrq; }
			set { _djrq = value; }
		}

		[DataMember]
		public string RegistrarName {
			get { return _djr; }
			set { _djr = value; }
		}

		[DataMember]
		public string djrid {
			get { return _djrid; }
			set { _djrid = value; }
		}

		/// <summary>
		/// The registration unit's id and name are independent strings, and changing one does not
		/// update the other.
		/// </summary>
		[DataMember]
		public string RegistrationUnitId {
			get { return _djjgid; }
			set { _djjgid = value; }
		}

		[DataMember]
		public string RegistrationUnitName {
			get { return _djjgmc; }
			set { _djjgmc = value; }
		}

		/// <summary>
		/// ExceptionSummary and ExceptionDescription accept any length, and null too, because the
		/// setters store the value unchanged.
		/// </summary>
		[DataMember]
		public string ExceptionSummary {
			get { return _qkjj; }
			set { _qkjj = value; }
		}

		[DataMember]
		public string ExceptionDescription {
			get { return _qksm; }
			set { _qksm = value; }
		}

		[DataMember]
		public string Remarks {
			get { return _bz; }
			set { _bz = value; }
		}

		/// <summary>
		/// Status is a byte, so values from 0 to 255 pass without a check.
		/// </summary>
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
