/*
 * Carries one record as pass-through properties for DataContractSerializer. It has three string
 * keys, one date, eight flags, two free-text strings, a status byte and a modification date. No
 * property validates its value or depends on another, so any combination of the eight flags can be
 * stored.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContractAttribute]
	public class sj_mzjksc_wsyejl
	{
		private	string _yhid = string.Empty;
		private	string _sjid = string.Empty;
		private	string _daid = string.Empty;
		private	DateTime _mwssj = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// All eight bool fields start false, so a flag that was never set and one that was cleared
		/// on purpose look the same after serialization.
		/// </summary>
		private	bool _mtwbhh = false;
		private	bool _nbbhhllys = false;
		private	bool _yxgyeydjtsh = false;
		private	bool _nzjctyf = false;
		private	bool _njdxssqjg = false;
		private	bool _zdzjdxb = false;
		private	bool _hykzcf = false;
		private	bool _hdjt = false;
		/// <summary>
		/// jlgx and srjy start as empty strings, but their setters accept null. A reader cannot
		/// assume either is non-null once something has been assigned.
		/// </summary>
		private	string _jlgx = string.Empty;
		private	string _srjy = string.Empty;
		private	byte _zt = DefaultValue.DefaultValueForByte;
		private	DateTime _last_modified = DefaultValue.DefaultValueForNullDate;




		/// <summary>
		/// The constructor is empty, so a new instance holds only the field initializer values. A
		/// deserialized instance skips both this constructor and those initializers.
		/// </summary>
		public sj_mzjksc_wsyejl()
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
		public DateTime mwssj
		{
			get { return _mwssj; }
			set { _mwssj = value;}
		}
		[DataMemberAttribute]
		public bool mtwbhh
		{
			get { return _mtwbhh; }
			set { _mtwbhh = value;}
		}
		[DataMemberAttribute]
		public bool nbbhhllys
		{
			get { return _nbbhhllys; }
			set { _nbbhhllys = value;}
		}
		[DataMemberAttribute]
		public bool yxgyeydjtsh
		{
			get { return _yxgyeydjtsh; }
			set { _yxgyeydjtsh = value;}
		}
		[DataMemberAttribute]
		public bool nzjctyf
		{
			get { return _nzjctyf; }
			set { _nzjctyf = value;}
		}
		[DataMemberAttribute]
		public bool njdxssqjg
		{
			get { return _njdxssqjg; }
			set { _njdxssqjg = value;}
		}
		[DataMemberAttribute]
		public bool zdzjdxb
		{
			get { return _zdzjdxb; }
			set { _zdzjdxb = value;}
		}
		[DataMemberAttribute]
		public bool hykzcf
		{
			get { return _hykzcf; }
			set { _hykzcf = value;}
		}
		[DataMemberAttribute]
		public bool hdjt
		{
			get { return _hdjt; }
			set { _hdjt = value;}
		}
		[DataMemberAttribute]
		public string jlgx
		{
			get { return _jlgx; }
			set { _jlgx = value;}
		}
		[DataMemberAttribute]
		public string srjy
		{
			get { return _srjy; }
			set { _srjy = value;}
		}
		[DataMemberAttribute]
		public byte zt
		{
			get { return _zt; }
			set { _zt = value;}
		}
		/// <summary>
		/// Nothing in this class updates last_modified when other properties change. Whoever writes
		/// the record must set it explicitly.
		/// </summary>
		[DataMemberAttribute]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value;}
		}
	}
}
