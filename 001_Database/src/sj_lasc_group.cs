/*
 * Holds one group as a data contract property bag with an id, name, type, year, unit and status.
 * Properties pass values straight through to their fields.
 */
using System;
using System.Runtime;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
	[DataContract]
	public class sj_lasc_group{

		private string _yhid = System.String.Empty;
		private string _groupid = System.String.Empty;
		private string _groupname = System.String.Empty;
		private string _groupType = System.String.Empty;
		/// <summary>
		/// The year is an Int32 with no range check, and it starts from
		/// DefaultValue.DefaultValueForInt.
		/// </summary>
		private Int32 _nf = DefaultValue.DefaultValueForInt;
		private string _dwid = System.String.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public sj_lasc_group(){ }

		[DataMember(Name = "yhid")]
		public string UserId {
			get { return _yhid; }
			set { _yhid = value; }
		}
		/// <summary>
		/// groupid, groupname and groupType set no Name, so their property names are the wire
		/// names. Data member names are case-sensitive, so groupType must keep its capital T to
		/// match existing data.
		/// </summary>
		[DataMember]
		public string groupid {
			get { return _groupid; }
			set { _groupid = value; }
		}
		[DataMember]
		public string groupname {
			get { return _groupname; }
			set { _groupname = value; }
		}
		[DataMember]
		public string groupType {
			get { return _groupType; }
			set { _groupType = value; }
		}
		[DataMember(Name = "nf")]
		public Int32 Year {
			get { return _nf; }
			set { _nf = value; }
		}
		[DataMember(Name = "dwid")]
		public string UnitId {
			get { return _dwid; }
			set { _dwid = value; }
		}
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
