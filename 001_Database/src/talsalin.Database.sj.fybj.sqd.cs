/*
 * Holds one application-form record as a serializable data object. Each private field backs one
 * public read-write [DataMember] property whose accessors only pass the field through. Strings
 * default to empty, finish to false, and the dates and Status to DefaultValue constants.
 * ApplicationItem has FormNumber, barcode, otherkeys, finish and finish_time with the same names
 * and types, and sj_fybj_sqdlist has FormNumber and FormCode, so values can be matched or copied
 * across these types by member.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database {
	[DataContract]
	public class ApplicationForm {
		private string _yhid = string.Empty;
		private string _sqdh = string.Empty;
		private string _grid = string.Empty;
		private string _dyb = string.Empty;
		private string _dybid = string.Empty;
		private string _daid = string.Empty;
		private string _mkid = string.Empty;
		private string _ksid = string.Empty;
		private string _ksmc = string.Empty;
		private DateTime _sqrq = DefaultValue.DefaultValueForNullDate;
		private string _sqdlx = string.Empty;
		private string _sqdmc = string.Empty;
		private string _sqddm = string.Empty;
		private string _sqr = string.Empty;
		private string _sqrid = string.Empty;
		private string _sqyy = string.Empty;
		private string _sqyyid = string.Empty;
		private string _barcode = string.Empty;
		private string _otherkeys = string.Empty;
		private bool _finish = false;
		private DateTime _finish_time = DefaultValue.DefaultValueForNullDate;
		private string _bz = string.Empty;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Nothing runs here, so the field initializers supply every default.
		/// DataContractSerializer bypasses both the constructor and the initializers when
		/// deserializing. A member missing from the payload therefore arrives as null, false, 0 or
		/// DateTime.MinValue instead of these values.
		/// </summary>
		public ApplicationForm() {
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
		public string RegistrationId {
			get { return _grid; }
			set { _grid = value; }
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
		public string RecordId {
			get { return _daid; }
			set { _daid = value; }
		}

		[DataMember]
		public string ModuleId {
			get { return _mkid; }
			set { _mkid = value; }
		}

		[DataMember]
		public string DepartmentId {
			get { return _ksid; }
			set { _ksid = value; }
		}
        
		/// <summary>
		/// DepartmentName is stored apart from DepartmentId, and setting one leaves the other
		/// unchanged, so nothing here keeps the pair consistent.
		/// </summary>
		[DataMember]
		public string DepartmentName
		{
            get { return _ksmc; }
            set { _ksmc = value; }
        }

		[DataMember]
		public DateTime ApplicationDate {
			get { return _sqrq; }
			set { _sqrq = value; }
		}

		[DataMember]
		public string FormType {
			get { return _sqdlx; }
			set { _sqdlx = value; }
		}

		[DataMember]
		public string FormName {
			get { return _sqdmc; }
			set { _sqdmc = value; }
		}

		[DataMember]
		public string FormCode {
			get { return _sqddm; }
			set { _sqddm = value; }
		}

		[DataMember]
		public string ApplicantName {
			get { return _sqr; }
			set { _sqr = value; }
		}

		[DataMember]
		public string sqrid {
			get { return _sqrid; }
			set { _sqrid = value; }
		}

		[DataMember]
		public string Reason {
			get { return _sqyy; }
			set { _sqyy = value; }
		}
		/// <summary>
		/// ReasonId and Reason are likewise independent fields, so a reason id and its text can
		/// disagree unless both are written together.
		/// </summary>
		[DataMember]
		public string ReasonId
		{
			get { return _sqyyid; }
			set { _sqyyid = value; }
		}
		[DataMember]
		public string barcode {
			get { return _barcode; }
			set { _barcode = value; }
		}

		/// <summary>
		/// barcode and otherkeys are free strings, and the setters store whatever they receive,
		/// including null, without checking format.
		/// </summary>
		[DataMember]
		public string otherkeys {
			get { return _otherkeys; }
			set { _otherkeys = value; }
		}

		/// <summary>
		/// Setting finish to true does not stamp finish_time. That field keeps its initial
		/// DefaultValue date until it is assigned explicitly.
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

		/// <summary>
		/// Status is a byte, so any value from 0 to 255 is stored without a check.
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
