/*
 * Holds one hpv record as a data contract property bag that pairs each wire name with a readable
 * C# property. Its content is three HPV text fields, a follow-up field, remarks, and the date,
 * unit and inspector that produced the record. Every member is a plain get/set over its own field,
 * with no checks and no dependence between members. Text starts as String.Empty, and the date and
 * status start from DefaultValue.
 */
using System;
using System.Runtime;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
	[DataContract]
	public class sj_lasc_gja_hpv{

		private string _yhid = System.String.Empty;
		private string _djid = System.String.Empty;
		private string _jcdh = System.String.Empty;
		/// <summary>
		/// HpvResult, HpvType and HpvSubtype are stored independently, and nothing here keeps the
		/// type or subtype consistent with the result.
		/// </summary>
		private string _hpv_jg = System.String.Empty;
		private string _hpv_lx = System.String.Empty;
		private string _hpv_fx = System.String.Empty;
		private string _jc_next = System.String.Empty;
		private string _bz = System.String.Empty;
		/// <summary>
		/// The DefaultValue date stands in for an absent date because DateTime is a value type.
		/// After deserialization with the member missing, it is DateTime's own default instead.
		/// </summary>
		private DateTime _jcrq = DefaultValue.DefaultValueForNullDate;
		private string _jcdwid = System.String.Empty;
		private string _jcdwmc = System.String.Empty;
		private string _jcr = System.String.Empty;
		private string _jcrid = System.String.Empty;
		private string _dwid = System.String.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public sj_lasc_gja_hpv(){ }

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
		[DataMember(Name = "jcdh")]
		public string InspectionNo {
			get { return _jcdh; }
			set { _jcdh = value; }
		}
		[DataMember(Name = "hpv_jg")]
		public string HpvResult {
			get { return _hpv_jg; }
			set { _hpv_jg = value; }
		}
		[DataMember(Name = "hpv_lx")]
		public string HpvType {
			get { return _hpv_lx; }
			set { _hpv_lx = value; }
		}
		[DataMember(Name = "hpv_fx")]
		public string HpvSubtype {
			get { return _hpv_fx; }
			set { _hpv_fx = value; }
		}
		/// <summary>
		/// jc_next, jcrid and last_modified set no Name, so their wire names are the property
		/// names. Renaming these properties would break existing serialized data.
		/// </summary>
		[DataMember]
		public string jc_next {
			get { return _jc_next; }
			set { _jc_next = value; }
		}
		[DataMember(Name = "bz")]
		public string Remarks {
			get { return _bz; }
			set { _bz = value; }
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
		/// The byte allows 0 to 255, and any of those values is accepted.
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
