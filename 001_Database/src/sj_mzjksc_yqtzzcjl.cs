/*
 * Stores one record of three string keys, a byte yz, a date, two text fields, a status byte and a
 * modification date as pass-through DataMember properties.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContractAttribute]
	public class sj_mzjksc_yqtzzcjl
	{
		private	string _yhid = string.Empty;
		private	string _sjid = string.Empty;
		private	string _daid = string.Empty;
		/// <summary>
		/// yz is a byte, so it is limited to 0 to 255, and it starts at
		/// DefaultValue.DefaultValueForByte, the same starting value as zt.
		/// </summary>
		private	byte _yz = DefaultValue.DefaultValueForByte;
		private	DateTime _rq = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// tz and tzzz are stored as strings, so any numeric content in them is neither parsed nor
		/// checked in this class.
		/// </summary>
		private	string _tz = string.Empty;
		private	string _tzzz = string.Empty;
		private	byte _zt = DefaultValue.DefaultValueForByte;
		private	DateTime _last_modified = DefaultValue.DefaultValueForNullDate;




		public sj_mzjksc_yqtzzcjl()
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
		public byte yz
		{
			get { return _yz; }
			set { _yz = value;}
		}
		[DataMemberAttribute]
		public DateTime rq
		{
			get { return _rq; }
			set { _rq = value;}
		}
		[DataMemberAttribute]
		public string tz
		{
			get { return _tz; }
			set { _tz = value;}
		}
		[DataMemberAttribute]
		public string tzzz
		{
			get { return _tzzz; }
			set { _tzzz = value;}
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
