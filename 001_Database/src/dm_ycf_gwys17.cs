/*
 * Holds one record of strings, two bytes and several flags as a serializable data contract, each
 * property a plain pass-through to its field. Unlike most of these types, it has no last_modified
 * or bbh member, so no timestamp travels with it.
 */
using eroStandComm;
using System.Runtime.Serialization;
namespace Database
{
	[DataContract]
	public class dm_ycf_gwys17
	{
		private string _gsysid = string.Empty;
		private string _lb1 = string.Empty;
		private string _lb2 = string.Empty;
		private string _jb = string.Empty;
		private bool _xj = false;
		private string _mc = string.Empty;
		/// <summary>
		/// pf and zt are bytes, so values outside 0 to 255 cannot be stored and an int source needs
		/// an explicit cast.
		/// </summary>
		private byte _pf = DefaultValue.DefaultValueForByte;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private bool _ty = false;
		private string _bz = string.Empty;
		/// <summary>
		/// yshc and yshc_dm are separate members. Setting yshc to true neither fills nor requires
		/// yshc_dm, so any rule linking them lives outside this class.
		/// </summary>
		private bool _yshc = false;
		private string _yshc_dm = string.Empty;
		private bool _zdpd = false;
		private bool _yslx = false;
		[DataMember]
		public string gsysid
		{
			get { return _gsysid;}
			set { _gsysid = value;}
		}
		[DataMember]
		public string lb1
		{
			get { return _lb1;}
			set { _lb1 = value;}
		}
		[DataMember]
		public string lb2
		{
			get { return _lb2;}
			set { _lb2 = value;}
		}
		[DataMember]
		public string jb
		{
			get { return _jb;}
			set { _jb = value;}
		}
		[DataMember]
		public bool xj
		{
			get { return _xj;}
			set { _xj = value;}
		}
		[DataMember]
		public string mc
		{
			get { return _mc;}
			set { _mc = value;}
		}
		[DataMember]
		public byte pf
		{
			get { return _pf;}
			set { _pf = value;}
		}
		[DataMember]
		public byte zt
		{
			get { return _zt;}
			set { _zt = value;}
		}
		[DataMember]
		public bool ty
		{
			get { return _ty;}
			set { _ty = value;}
		}
		[DataMember]
		public string bz
		{
			get { return _bz;}
			set { _bz = value;}
		}
		[DataMember]
		public bool yshc
		{
			get { return _yshc;}
			set { _yshc = value;}
		}
		[DataMember]
		public string yshc_dm
		{
			get { return _yshc_dm;}
			set { _yshc_dm = value;}
		}
		[DataMember]
		public bool zdpd
		{
			get { return _zdpd;}
			set { _zdpd = value;}
		}
		[DataMember]
		public bool yslx
		{
			get { return _yslx;}
			set { _yslx = value;}
		}
	}
}
