/*
 * Holds one zdjl record, a conclusion with its category and level plus the diagnosis date, unit
 * and person, as a data contract property bag. Every property is a direct get/set over its field.
 * Wire names are the field names without the underscore.
 */
using System;
using System.Runtime;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
	[DataContract]
	public class sj_lasc_gja_zdjl{

		private string _yhid = System.String.Empty;
		private string _djid = System.String.Empty;
		private string _zdjl = System.String.Empty;
		private string _zdjl_zl = System.String.Empty;
		private string _zdjl_jb = System.String.Empty;
		private DateTime _zdrq = DefaultValue.DefaultValueForNullDate;
		private string _zdjgid = System.String.Empty;
		private string _zdjgmc = System.String.Empty;
		private string _zdr = System.String.Empty;
		private string _zdrid = System.String.Empty;
		/// <summary>
		/// zt is declared before dwid here, unlike in the other record classes. Because no Order is
		/// set, serialized order follows wire names rather than declaration order, so this
		/// placement has no effect on output.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _dwid = System.String.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public sj_lasc_gja_zdjl(){ }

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
		[DataMember(Name = "zdjl")]
		public string ConclusionText {
			get { return _zdjl; }
			set { _zdjl = value; }
		}
		[DataMember(Name = "zdjl_zl")]
		public string ConclusionCategory {
			get { return _zdjl_zl; }
			set { _zdjl_zl = value; }
		}
		[DataMember(Name = "zdjl_jb")]
		public string ConclusionLevel {
			get { return _zdjl_jb; }
			set { _zdjl_jb = value; }
		}
		[DataMember(Name = "zdrq")]
		public DateTime DiagnosisDate {
			get { return _zdrq; }
			set { _zdrq = value; }
		}
		[DataMember(Name = "zdjgid")]
		public string DiagnosingUnitId {
			get { return _zdjgid; }
			set { _zdjgid = value; }
		}
		[DataMember(Name = "zdjgmc")]
		public string DiagnosingUnitName {
			get { return _zdjgmc; }
			set { _zdjgmc = value; }
		}
		[DataMember(Name = "zdr")]
		public string Diagnostician {
			get { return _zdr; }
			set { _zdr = value; }
		}
		/// <summary>
		/// zdrid has no Name, so its wire name is the property name. Diagnostician, by contrast, is
		/// serialized as zdr.
		/// </summary>
		[DataMember]
		public string zdrid {
			get { return _zdrid; }
			set { _zdrid = value; }
		}
		[DataMember(Name = "zt")]
		public byte Status {
			get { return _zt; }
			set { _zt = value; }
		}
		[DataMember(Name = "dwid")]
		public string UnitId {
			get { return _dwid; }
			set { _dwid = value; }
		}
		[DataMember]
		public DateTime last_modified {
			get { return _last_modified; }
			set { _last_modified = value; }
		}
	}
}
