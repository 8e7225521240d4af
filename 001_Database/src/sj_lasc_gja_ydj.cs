/*
 * Holds one ydj record as a data contract property bag. It covers a measurement, a referral reason
 * with its note, an inspection result, a conclusion with its note, a diagnosis and remarks, plus
 * the date, hospital and inspector. Each C# property maps to a short wire name equal to its field
 * name without the underscore. No property validates, trims or relates its value to any other.
 */
using System;
using System.Runtime;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
	[DataContract]
	public class sj_lasc_gja_ydj{

		private string _yhid = System.String.Empty;
		private string _djid = System.String.Empty;
		private string _jsjc = System.String.Empty;
		/// <summary>
		/// The reason and its explanatory note are separate strings, and the same holds for zdjg
		/// and zdjg_sm. Either field can be filled without the other.
		/// </summary>
		private string _jjjc_yy = System.String.Empty;
		private string _jjjc_yy_sm = System.String.Empty;
		private string _jcjg = System.String.Empty;
		private string _zdjg = System.String.Empty;
		private string _zdjg_sm = System.String.Empty;
		private string _zzbl = System.String.Empty;
		private string _bz = System.String.Empty;
		/// <summary>
		/// Starts at the DefaultValue date, because DateTime cannot be null.
		/// </summary>
		private DateTime _jcrq = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The hospital id and hospital name are stored separately, and nothing keeps the name in
		/// step with the id.
		/// </summary>
		private string _jcyyid = System.String.Empty;
		private string _jcyymc = System.String.Empty;
		private string _jcr = System.String.Empty;
		private string _jcrid = System.String.Empty;
		private string _dwid = System.String.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public sj_lasc_gja_ydj(){ }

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
		[DataMember(Name = "jsjc")]
		public string Measurement {
			get { return _jsjc; }
			set { _jsjc = value; }
		}
		[DataMember(Name = "jjjc_yy")]
		public string ReferralReason {
			get { return _jjjc_yy; }
			set { _jjjc_yy = value; }
		}
		[DataMember(Name = "jjjc_yy_sm")]
		public string ReferralReasonNote {
			get { return _jjjc_yy_sm; }
			set { _jjjc_yy_sm = value; }
		}
		[DataMember(Name = "jcjg")]
		public string InspectionResult {
			get { return _jcjg; }
			set { _jcjg = value; }
		}
		[DataMember(Name = "zdjg")]
		public string Conclusion {
			get { return _zdjg; }
			set { _zdjg = value; }
		}
		[DataMember(Name = "zdjg_sm")]
		public string ConclusionNote {
			get { return _zdjg_sm; }
			set { _zdjg_sm = value; }
		}
		[DataMember(Name = "zzbl")]
		public string Diagnosis {
			get { return _zzbl; }
			set { _zzbl = value; }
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
		[DataMember(Name = "jcyyid")]
		public string InspectionHospitalId {
			get { return _jcyyid; }
			set { _jcyyid = value; }
		}
		[DataMember(Name = "jcyymc")]
		public string InspectionHospitalName {
			get { return _jcyymc; }
			set { _jcyymc = value; }
		}
		[DataMember(Name = "jcr")]
		public string Inspector {
			get { return _jcr; }
			set { _jcr = value; }
		}
		/// <summary>
		/// With no Name set, the wire name is the property name jcrid. Renaming this property
		/// changes the serialized output.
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
		/// The status byte accepts 0 to 255 unchecked.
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
