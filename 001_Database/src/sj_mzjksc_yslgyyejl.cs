/*
 * Represents one record with three string keys, seven flags, one byte value, a text field, a
 * status byte and a modification date. Each is a DataMember property over a private field. No
 * logic links any two of them, so the flags can be set in any combination.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContractAttribute]
	public class sj_mzjksc_yslgyyejl
	{
		private	string _yhid = string.Empty;
		private	string _sjid = string.Empty;
		private	string _daid = string.Empty;
		private	bool _zjnsxcf = false;
		private	bool _zjnzbzhs = false;
		private	bool _jcybbwyx = false;
		/// <summary>
		/// bbndlxzdsj is the only byte among the flags. It holds 0 to 255, and a larger int must be
		/// cast, which wraps, so (byte)260 gives 4.
		/// </summary>
		private	byte _bbndlxzdsj = DefaultValue.DefaultValueForByte;
		private	bool _hyysdjbbhmm = false;
		private	bool _hayqzrhw = false;
		private	bool _yrymgjl = false;
		private	bool _hdlz = false;
		private	string _jlgx = string.Empty;
		private	byte _zt = DefaultValue.DefaultValueForByte;
		private	DateTime _last_modified = DefaultValue.DefaultValueForNullDate;




		/// <summary>
		/// DataContractSerializer bypasses this constructor and the field initializers. Flags and
		/// strings missing from incoming data end up false and null, not false and empty.
		/// </summary>
		public sj_mzjksc_yslgyyejl()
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
		public bool zjnsxcf
		{
			get { return _zjnsxcf; }
			set { _zjnsxcf = value;}
		}
		[DataMemberAttribute]
		public bool zjnzbzhs
		{
			get { return _zjnzbzhs; }
			set { _zjnzbzhs = value;}
		}
		[DataMemberAttribute]
		public bool jcybbwyx
		{
			get { return _jcybbwyx; }
			set { _jcybbwyx = value;}
		}
		[DataMemberAttribute]
		public byte bbndlxzdsj
		{
			get { return _bbndlxzdsj; }
			set { _bbndlxzdsj = value;}
		}
		[DataMemberAttribute]
		public bool hyysdjbbhmm
		{
			get { return _hyysdjbbhmm; }
			set { _hyysdjbbhmm = value;}
		}
		[DataMemberAttribute]
		public bool hayqzrhw
		{
			get { return _hayqzrhw; }
			set { _hayqzrhw = value;}
		}
		[DataMemberAttribute]
		public bool yrymgjl
		{
			get { return _yrymgjl; }
			set { _yrymgjl = value;}
		}
		[DataMemberAttribute]
		public bool hdlz
		{
			get { return _hdlz; }
			set { _hdlz = value;}
		}
		[DataMemberAttribute]
		public string jlgx
		{
			get { return _jlgx; }
			set { _jlgx = value;}
		}
		[DataMemberAttribute]
		public byte zt
		{
			get { return _zt; }
			set { _zt = value;}
		}
		/// <summary>
		/// last_modified starts at the null-date placeholder, and no setter in this class refreshes
		/// it.
		/// </summary>
		[DataMemberAttribute]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value;}
		}
	}
}
