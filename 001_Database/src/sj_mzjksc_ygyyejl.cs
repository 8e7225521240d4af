/*
 * Represents one record with three string keys, a date, five byte values, a text field, four
 * flags, a second text field, a status byte and a modification date. Each is a DataMember property
 * wrapping a private field, so DataContractSerializer moves the whole record. No property computes
 * anything from another.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContractAttribute]
	public class sj_mzjksc_ygyyejl
	{
		private	string _yhid = string.Empty;
		private	string _sjid = string.Empty;
		private	string _daid = string.Empty;
		private	DateTime _mysj = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Each of the five byte fields caps its value at 255. Storing a larger number needs an
		/// explicit cast, which in unchecked code wraps, so (byte)300 becomes 44. Values must be
		/// range-checked before they are assigned.
		/// </summary>
		private	byte _qdtlsj = DefaultValue.DefaultValueForByte;
		private	byte _pfhrxtsj = DefaultValue.DefaultValueForByte;
		private	byte _mtcncs = DefaultValue.DefaultValueForByte;
		private	byte _xbcs = DefaultValue.DefaultValueForByte;
		private	byte _dbcs = DefaultValue.DefaultValueForByte;
		private	string _wyfs = string.Empty;
		/// <summary>
		/// cnqk through bwsss are plain flags that start false. False is also what a flag missing
		/// from the incoming data holds after DataContractSerializer deserialization, because the
		/// field initializers are skipped.
		/// </summary>
		private	bool _cnqk = false;
		private	bool _ywsdsjhkskq = false;
		private	bool _jcknbyaw = false;
		private	bool _bwsss = false;
		private	string _jlgx = string.Empty;
		private	byte _zt = DefaultValue.DefaultValueForByte;
		private	DateTime _last_modified = DefaultValue.DefaultValueForNullDate;




		/// <summary>
		/// The empty constructor is all that new runs, so the defaults above come only from the
		/// field initializers.
		/// </summary>
		public sj_mzjksc_ygyyejl()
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
		public DateTime mysj
		{
			get { return _mysj; }
			set { _mysj = value;}
		}
		[DataMemberAttribute]
		public byte qdtlsj
		{
			get { return _qdtlsj; }
			set { _qdtlsj = value;}
		}
		[DataMemberAttribute]
		public byte pfhrxtsj
		{
			get { return _pfhrxtsj; }
			set { _pfhrxtsj = value;}
		}
		[DataMemberAttribute]
		public byte mtcncs
		{
			get { return _mtcncs; }
			set { _mtcncs = value;}
		}
		[DataMemberAttribute]
		public byte xbcs
		{
			get { return _xbcs; }
			set { _xbcs = value;}
		}
		[DataMemberAttribute]
		public byte dbcs
		{
			get { return _dbcs; }
			set { _dbcs = value;}
		}
		[DataMemberAttribute]
		public string wyfs
		{
			get { return _wyfs; }
			set { _wyfs = value;}
		}
		[DataMemberAttribute]
		public bool cnqk
		{
			get { return _cnqk; }
			set { _cnqk = value;}
		}
		[DataMemberAttribute]
		public bool ywsdsjhkskq
		{
			get { return _ywsdsjhkskq; }
			set { _ywsdsjhkskq = value;}
		}
		[DataMemberAttribute]
		public bool jcknbyaw
		{
			get { return _jcknbyaw; }
			set { _jcknbyaw = value;}
		}
		[DataMemberAttribute]
		public bool bwsss
		{
			get { return _bwsss; }
			set { _bwsss = value;}
		}
		[DataMemberAttribute]
		public string jlgx
		{
			get { return _jlgx; }
			set { _jlgx = value;}
		}
		/// <summary>
		/// zt shares the byte type and 0 to 255 range of the five values above but is stored
		/// separately from them.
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
