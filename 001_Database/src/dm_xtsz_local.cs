/*
 * Holds one record of strings, flags and two dates as a serializable data contract. Each property
 * is a plain get/set over its own field, with no checks or rules across fields.
 */
using eroStandComm;
using System.Runtime.Serialization;
namespace Database
{
	[DataContract]
	public class dm_xtsz_local
	{
		private string _sjid = string.Empty;
		/// <summary>
		/// mkid is a string here, unlike the int mkid of dm_xtsz, so an empty string rather than a
		/// numeric default marks it as unset.
		/// </summary>
		private string _mkid = string.Empty;
		private string _yycx = string.Empty;
		/// <summary>
		/// dwid is the member this type has and dm_xtsz lacks. dm_xzdq_pqyy also declares dwid as a
		/// string, so comparing the two values needs no conversion.
		/// </summary>
		private string _dwid = string.Empty;
		private string _dm = string.Empty;
		private string _mc = string.Empty;
		private bool _ty = false;
		private bool _xs = false;
		private bool _gd = false;
		private string _lx = string.Empty;
		private string _dqz = string.Empty;
		private string _mrz = string.Empty;
		private string _qzfw = string.Empty;
		private string _bz = string.Empty;
		/// <summary>
		/// Both DateTime fields start from DefaultValueForNullDate, so bbh and last_modified report
		/// that constant until a caller sets them.
		/// </summary>
		private System.DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string sjid
		{
			get { return _sjid;}
			set { _sjid = value;}
		}
		[DataMember]
		public string mkid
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
		public string dwid
		{
			get { return _dwid;}
			set { _dwid = value;}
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
		public System.DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
