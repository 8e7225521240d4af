/*
 * Holds one gjxb record as a property bag for data contract serialization. Each private field
 * backs one public property. Every data member's wire name equals its field's name without the
 * underscore, so serialized data shows yhid, djid, qcfs and so on rather than the C# property
 * names. No setter validates or converts its value, and null is stored as given. A new object
 * starts with empty strings, and its dates and status byte take values from DefaultValue.
 */
using System;
using System.Runtime;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
	[DataContract]
	public class sj_lasc_gja_gjxb{

		/// <summary>
		/// These initializers only run when code calls the constructor. A data contract serializer
		/// skips both the constructor and the initializers when it reads an object, so a member
		/// missing from the input stays null, or default for DateTime and byte, rather than
		/// String.Empty.
		/// </summary>
		private string _yhid = System.String.Empty;
		private string _djid = System.String.Empty;
		private string _qcfs = System.String.Empty;
		private string _bsfj = System.String.Empty;
		private string _tbs = System.String.Empty;
		private string _bz = System.String.Empty;
		private string _ydj = System.String.Empty;
		private string _jcdh = System.String.Empty;
		/// <summary>
		/// DateTime cannot hold null, so this date starts at the shared DefaultValue date instead;
		/// the same applies to last_modified.
		/// </summary>
		private DateTime _bgrq = DefaultValue.DefaultValueForNullDate;
		private string _bgr = System.String.Empty;
		private string _bgrid = System.String.Empty;
		private string _jcdwid = System.String.Empty;
		private string _jcdwmc = System.String.Empty;
		private string _dwid = System.String.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public sj_lasc_gja_gjxb(){ }

		[DataMember(Name = "yhid")]
		public string UserId {
			get { return _yhid; }
			set { _yhid = value; }
		}
		[DataMember(Name = "djid")]
		public string RecordId {
			get { return _djid; }
			set { _djid = value; }
		}
		[DataMember(Name = "qcfs")]
		public string CollectionMethod {
			get { return _qcfs; }
			set { _qcfs = value; }
		}
		[DataMember(Name = "bsfj")]
		public string Classification {
			get { return _bsfj; }
			set { _bsfj = value; }
		}
		[DataMember(Name = "tbs")]
		public string ResultCode {
			get { return _tbs; }
			set { _tbs = value; }
		}
		[DataMember(Name = "bz")]
		public string Remarks {
			get { return _bz; }
			set { _bz = value; }
		}
		[DataMember(Name = "ydj")]
		public string Grade {
			get { return _ydj; }
			set { _ydj = value; }
		}
		[DataMember(Name = "jcdh")]
		public string InspectionNo {
			get { return _jcdh; }
			set { _jcdh = value; }
		}
		[DataMember(Name = "bgrq")]
		public DateTime ReportDate {
			get { return _bgrq; }
			set { _bgrq = value; }
		}
		[DataMember(Name = "bgr")]
		public string Reporter {
			get { return _bgr; }
			set { _bgr = value; }
		}
		/// <summary>
		/// This property has no Name, so its property name is its wire name. Renaming it changes
		/// the serialized form, while renaming a property that does set Name leaves the form
		/// unchanged.
		/// </summary>
		[DataMember]
		public string bgrid {
			get { return _bgrid; }
			set { _bgrid = value; }
		}
		[DataMember(Name = "jcdwid")]
		public string InspectionUnitId {
			get { return _jcdwid; }
			set { _jcdwid = value; }
		}
		[DataMember(Name = "jcdwmc")]
		public string InspectionUnitName {
			get { return _jcdwmc; }
			set { _jcdwmc = value; }
		}
		[DataMember(Name = "dwid")]
		public string UnitId {
			get { return _dwid; }
			set { _dwid = value; }
		}
		/// <summary>
		/// The field is a byte, so only 0 to 255 fit. Nothing here gives any particular value a
		/// meaning.
		/// </summary>
		[DataMember(Name = "zt")]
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
