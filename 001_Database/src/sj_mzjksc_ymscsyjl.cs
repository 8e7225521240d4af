/*
 * Keeps one record of three string keys, two dates, two flags, a text field, a status byte and a
 * modification date. Each is a DataContract property that reads and writes a private field without
 * checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContractAttribute]
	public class sj_mzjksc_ymscsyjl
	{
		private	string _yhid = string.Empty;
		private	string _sjid = string.Empty;
		private	string _daid = string.Empty;
		/// <summary>
		/// Both dates start at the null-date placeholder from DefaultValue. Nothing here orders
		/// them, so kjmjzsj may be earlier than dyzygymjzsj or left unset while the other is
		/// filled.
		/// </summary>
		private	DateTime _dyzygymjzsj = DefaultValue.DefaultValueForNullDate;
		private	DateTime _kjmjzsj = DefaultValue.DefaultValueForNullDate;
		private	bool _xsejbsc = false;
		private	bool _xsetlsc = false;
		private	string _syjl = string.Empty;
		private	byte _zt = DefaultValue.DefaultValueForByte;
		private	DateTime _last_modified = DefaultValue.DefaultValueForNullDate;




		/// <summary>
		/// The constructor body is empty, so a new instance starts with the field initializer
		/// values above.
		/// </summary>
		public sj_mzjksc_ymscsyjl()
		{
		    
		}

		[DataMemberAttribute]
		public string yhid
		{
			get { return _yhid; }
			set { _yhid = value;}
		}
		[DataMemberAttribute]
		public string sjid
		{
			get { return _sjid; }
			set { _sjid = value;}
		}
		[DataMemberAttribute]
		public string daid
		{
			get { return _daid; }
			set { _daid = value;}
		}
		[DataMemberAttribute]
		public DateTime dyzygymjzsj
		{
			get { return _dyzygymjzsj; }
			set { _dyzygymjzsj = value;}
		}
		[DataMemberAttribute]
		public DateTime kjmjzsj
		{
			get { return _kjmjzsj; }
			set { _kjmjzsj = value;}
		}
		[DataMemberAttribute]
		public bool xsejbsc
		{
			get { return _xsejbsc; }
			set { _xsejbsc = value;}
		}
		[DataMemberAttribute]
		public bool xsetlsc
		{
			get { return _xsetlsc; }
			set { _xsetlsc = value;}
		}
		[DataMemberAttribute]
		public string syjl
		{
			get { return _syjl; }
			set { _syjl = value;}
		}
		[DataMemberAttribute]
		public byte zt
		{
			get { return _zt; }
			set { _zt = value;}
		}
		[DataMemberAttribute]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value;}
		}
	}
}
