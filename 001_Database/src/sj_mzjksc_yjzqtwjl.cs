/*
 * Holds one record of three string keys, a string rq, three flags, a text field tw, a status byte
 * and a modification date. Each value is exposed as a DataMember pass-through property.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContractAttribute]
	public class sj_mzjksc_yjzqtwjl
	{
		private	string _yhid = string.Empty;
		private	string _sjid = string.Empty;
		private	string _daid = string.Empty;
		/// <summary>
		/// rq is a string here, not a DateTime, so any text is accepted and this class does no
		/// parsing or date validation. It starts as an empty string, not the null-date placeholder.
		/// </summary>
		private	string _rq = string.Empty;
		private	bool _yjdyt = false;
		private	bool _yjjs = false;
		private	bool _tf = false;
		private	string _tw = string.Empty;
		private	byte _zt = DefaultValue.DefaultValueForByte;
		private	DateTime _last_modified = DefaultValue.DefaultValueForNullDate;




		public sj_mzjksc_yjzqtwjl()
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
		public string rq
		{
			get { return _rq; }
			set { _rq = value;}
		}
		[DataMemberAttribute]
		public bool yjdyt
		{
			get { return _yjdyt; }
			set { _yjdyt = value;}
		}
		[DataMemberAttribute]
		public bool yjjs
		{
			get { return _yjjs; }
			set { _yjjs = value;}
		}
		[DataMemberAttribute]
		public bool tf
		{
			get { return _tf; }
			set { _tf = value;}
		}
		/// <summary>
		/// tw is also held as text, with no format check and no conversion to a number.
		/// </summary>
		[DataMemberAttribute]
		public string tw
		{
			get { return _tw; }
			set { _tw = value;}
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
