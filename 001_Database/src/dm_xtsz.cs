/*
 * Stores one record of text values, flags and dates as a serializable type with no behaviour of
 * its own; each property simply reads or replaces its backing field. dm_xtsz_local repeats the
 * same property set with a few differences. It lacks the four sc-prefixed fields, sy_xz and dqid,
 * adds dwid, and declares mkid as a string instead of an int.
 */
using eroStandComm;
using System.Runtime.Serialization;
namespace Database
{
	[DataContract]
	public class dm_xtsz
	{
		private string _sjid = string.Empty;
		/// <summary>
		/// mkid is an int here but a string in dm_webservice and dm_xtsz_local, so mapping between
		/// them needs an explicit conversion. Here an unset value is the DefaultValue int constant
		/// rather than an empty string.
		/// </summary>
		private int _mkid = DefaultValue.DefaultValueForInt;
		private string _yycx = string.Empty;
		private string _dm = string.Empty;
		private string _mc = string.Empty;
		private bool _ty = false;
		private bool _xs = false;
		private bool _gd = false;
		private string _lx = string.Empty;
		/// <summary>
		/// dqz, mrz and qzfw are kept as raw strings that are never parsed or compared with each
		/// other here, so any typed reading of them happens in callers.
		/// </summary>
		private string _dqz = string.Empty;
		private string _mrz = string.Empty;
		private string _qzfw = string.Empty;
		private string _bz = string.Empty;
		private System.DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		private System.DateTime _scrq = DefaultValue.DefaultValueForNullDate;
		private string _scczyid = string.Empty;
		private string _scczyxm = string.Empty;
		private string _sctx = string.Empty;
		private bool _sy_xz = false;
		private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// dqid is declared last, but no DataMember sets Order, so the serializer still places it
		/// alphabetically. Its position in the class therefore does not change the serialized
		/// layout.
		/// </summary>
		private string _dqid = string.Empty;
		[DataMember]
		public string sjid
		{
			get { return _sjid;}
			set { _sjid = value;}
		}
		[DataMember]
		public int mkid
		{
			get { return _mkid;}
			set { _mkid = value;}
		}
		[DataMember]
		public string yycx
		{
			get { return _yycx;}
			set { _yycx = value;}
		}
		[DataMember]
		public string dm
		{
			get { return _dm;}
			set { _dm = value;}
		}
		[DataMember]
		public string mc
		{
			get { return _mc;}
			set { _mc = value;}
		}
		[DataMember]
		public bool ty
		{
			get { return _ty;}
			set { _ty = value;}
		}
		[DataMember]
		public bool xs
		{
			get { return _xs;}
			set { _xs = value;}
		}
		[DataMember]
		public bool gd
		{
			get { return _gd;}
			set { _gd = value;}
		}
		[DataMember]
		public string lx
		{
			get { return _lx;}
			set { _lx = value;}
		}
		[DataMember]
		public string dqz
		{
			get { return _dqz;}
			set { _dqz = value;}
		}
		[DataMember]
		public string mrz
		{
			get { return _mrz;}
			set { _mrz = value;}
		}
		[DataMember]
		public string qzfw
		{
			get { return _qzfw;}
			set { _qzfw = value;}
		}
		[DataMember]
		public string bz
		{
			get { return _bz;}
			set { _bz = value;}
		}
		[DataMember]
		public System.DateTime bbh
		{
			get { return _bbh;}
			set { _bbh = value;}
		}
		[DataMember]
		public System.DateTime scrq
		{
			get { return _scrq;}
			set { _scrq = value;}
		}
		[DataMember]
		public string scczyid
		{
			get { return _scczyid;}
			set { _scczyid = value;}
		}
		[DataMember]
		public string scczyxm
		{
			get { return _scczyxm;}
			set { _scczyxm = value;}
		}
		[DataMember]
		public string sctx
		{
			get { return _sctx;}
			set { _sctx = value;}
		}
		[DataMember]
		public bool sy_xz
		{
			get { return _sy_xz;}
			set { _sy_xz = value;}
		}
		[DataMember]
		public System.DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
		[DataMember]
		public string dqid
		{
			get { return _dqid;}
			set { _dqid = value;}
		}
	}
}
