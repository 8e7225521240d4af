/*
 * Stores one record as DataContract properties that only read and write private fields. It has
 * three string keys, one date, three text fields, a status byte and a modification date.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContractAttribute]
	public class sj_mzjksc_yfxxtkjl
	{
		private	string _yhid = string.Empty;
		private	string _sjid = string.Empty;
		private	string _daid = string.Empty;
		/// <summary>
		/// tkrq starts at the DefaultValue null-date placeholder and the text fields start empty. A
		/// freshly constructed instance therefore has no null members.
		/// </summary>
		private	DateTime _tkrq = DefaultValue.DefaultValueForNullDate;
		private	string _km = string.Empty;
		private	string _zynr = string.Empty;
		private	string _bz = string.Empty;
		private	byte _zt = DefaultValue.DefaultValueForByte;
		private	DateTime _last_modified = DefaultValue.DefaultValueForNullDate;




		public sj_mzjksc_yfxxtkjl()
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
		public DateTime tkrq
		{
			get { return _tkrq; }
			set { _tkrq = value;}
		}
		[DataMemberAttribute]
		public string km
		{
			get { return _km; }
			set { _km = value;}
		}
		[DataMemberAttribute]
		public string zynr
		{
			get { return _zynr; }
			set { _zynr = value;}
		}
		[DataMemberAttribute]
		public string bz
		{
			get { return _bz; }
			set { _bz = value;}
		}
		/// <summary>
		/// zt starts at DefaultValue.DefaultValueForByte and is passed through unchanged. This
		/// class does not restrict which byte values are accepted.
		/// </summary>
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
