/*
 * Holds one rsgc record as a data contract property bag. The record has two groups of five
 * strings, via through via_4 and vili through vili_4, plus a grade, the inspection date, the unit
 * and the inspector. Each property stores and returns its field unchanged, so callers must apply
 * any meaning or format themselves. Wire names are the field names without the underscore, exposed
 * in C# as Acuity, Correction and similar names. Defaults come from String.Empty and DefaultValue.
 */
using System;
using System.Runtime;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
	[DataContract]
	public class sj_lasc_gja_rsgc{

		private string _yhid = System.String.Empty;
		private string _djid = System.String.Empty;
		/// <summary>
		/// The five via strings are kept apart, and no code relates via to via_1 through via_4. The
		/// vili group below works the same way.
		/// </summary>
		private string _via = System.String.Empty;
		private string _via_1 = System.String.Empty;
		private string _via_2 = System.String.Empty;
		private string _via_3 = System.String.Empty;
		private string _via_4 = System.String.Empty;
		private string _vili = System.String.Empty;
		private string _vili_1 = System.String.Empty;
		private string _vili_2 = System.String.Empty;
		private string _vili_3 = System.String.Empty;
		private string _vili_4 = System.String.Empty;
		private string _ydj = System.String.Empty;
		private DateTime _jcrq = DefaultValue.DefaultValueForNullDate;
		private string _jcdwid = System.String.Empty;
		private string _jcdwmc = System.String.Empty;
		private string _jcr = System.String.Empty;
		private string _jcrid = System.String.Empty;
		private string _dwid = System.String.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// No DataMember sets Order, so a data contract serializer writes these members sorted by
		/// wire name rather than in this declaration order. Adding a member can therefore change
		/// where others appear.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public sj_lasc_gja_rsgc(){ }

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
		[DataMember(Name = "via")]
		public string Acuity {
			get { return _via; }
			set { _via = value; }
		}
		[DataMember(Name = "via_1")]
		public string Acuity1 {
			get { return _via_1; }
			set { _via_1 = value; }
		}
		[DataMember(Name = "via_2")]
		public string Acuity2 {
			get { return _via_2; }
			set { _via_2 = value; }
		}
		[DataMember(Name = "via_3")]
		public string Acuity3 {
			get { return _via_3; }
			set { _via_3 = value; }
		}
		[DataMember(Name = "via_4")]
		public string Acuity4 {
			get { return _via_4; }
			set { _via_4 = value; }
		}
		[DataMember(Name = "vili")]
		public string Correction {
			get { return _vili; }
			set { _vili = value; }
		}
		[DataMember(Name = "vili_1")]
		public string Correction1 {
			get { return _vili_1; }
			set { _vili_1 = value; }
		}
		[DataMember(Name = "vili_2")]
		public string Correction2 {
			get { return _vili_2; }
			set { _vili_2 = value; }
		}
		[DataMember(Name = "vili_3")]
		public string Correction3 {
			get { return _vili_3; }
			set { _vili_3 = value; }
		}
		[DataMember(Name = "vili_4")]
		public string Correction4 {
			get { return _vili_4; }
			set { _vili_4 = value; }
		}
		/// <summary>
		/// Grade uses the wire name ydj, the same key as the ydj record class, but nothing here
		/// links the two.
		/// </summary>
		[DataMember(Name = "ydj")]
		public string Grade {
			get { return _ydj; }
			set { _ydj = value; }
		}
		[DataMember(Name = "jcrq")]
		public DateTime InspectionDate {
			get { return _jcrq; }
			set { _jcrq = value; }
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
		[DataMember(Name = "jcr")]
		public string Inspector {
			get { return _jcr; }
			set { _jcr = value; }
		}
		/// <summary>
		/// jcrid has no Name and is serialized under its property name, unlike Inspector, which is
		/// serialized as jcr.
		/// </summary>
		[DataMember]
		public string jcrid {
			get { return _jcrid; }
			set { _jcrid = value; }
		}
		[DataMember(Name = "dwid")]
		public string UnitId {
			get { return _dwid; }
			set { _dwid = value; }
		}
		/// <summary>
		/// Status is a byte, holding 0 to 255, with no meaning enforced here.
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
