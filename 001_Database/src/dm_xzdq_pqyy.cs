/*
 * Pairs the xzdqid, pqyylb and dwid strings with a last_modified date in one serializable record.
 * Its xzdqid and dwid are strings, like the members of the same names in dm_xzdq and
 * dm_xtsz_local, so values can be compared without conversion.
 */
using eroStandComm;
using System.Runtime.Serialization;
namespace Database
{
	[DataContract]
	public class dm_xzdq_pqyy
	{
		private string _xzdqid = string.Empty;
		private string _pqyylb = string.Empty;
		private string _dwid = string.Empty;
		private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string xzdqid
		{
			get { return _xzdqid;}
			set { _xzdqid = value;}
		}
		[DataMember]
		public string pqyylb
		{
			get { return _pqyylb;}
			set { _pqyylb = value;}
		}
		[DataMember]
		public string dwid
		{
			get { return _dwid;}
			set { _dwid = value;}
		}
		[DataMember]
		public System.DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
