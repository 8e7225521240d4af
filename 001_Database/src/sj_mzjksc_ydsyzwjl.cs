/*
 * Holds one record with these parts: three string keys, two leading dates, several text fields, a
 * flag with a text field beside it, and four flag/date pairs. The four pairs are ydlx, ft, fr and
 * jlot, each followed by its ...cxsj date. A status byte and a modification date close the record.
 * Every property is a direct getter and setter over its field and is marked DataMember.
 * DataContractSerializer writes members that have no explicit Order in alphabetical order, not in
 * the order they are declared here.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContractAttribute]
	public class sj_mzjksc_ydsyzwjl
	{
		private	string _yhid = string.Empty;
		private	string _sjid = string.Empty;
		private	string _daid = string.Empty;
		private	DateTime _mcyj = DefaultValue.DefaultValueForNullDate;
		private	DateTime _ycq = DefaultValue.DefaultValueForNullDate;
		private	string _tzzzfw = string.Empty;
		private	string _zyfxxtk = string.Empty;
		/// <summary>
		/// Nothing here keeps gwyq and gwyqjtqk consistent with each other. The text can be filled
		/// while the flag is false, and the reverse.
		/// </summary>
		private	bool _gwyq = false;
		private	string _gwyqjtqk = string.Empty;
		/// <summary>
		/// Each of the four bool/DateTime pairs from here on is independent. Setting a flag does
		/// not set its date. A pair left untouched reads false together with the null-date default.
		/// </summary>
		private	bool _ydlx = false;
		private	DateTime _ydlxcxsj = DefaultValue.DefaultValueForNullDate;
		private	bool _ft = false;
		private	DateTime _ftcxsj = DefaultValue.DefaultValueForNullDate;
		private	bool _fr = false;
		private	DateTime _frcxsj = DefaultValue.DefaultValueForNullDate;
		private	bool _jlot = false;
		private	DateTime _jlotcxsj = DefaultValue.DefaultValueForNullDate;
		private	string _qjyswt = string.Empty;
		private	string _ysjy = string.Empty;
		private	string _zmmsb = string.Empty;
		private	byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// zt is a byte, so it holds 0 to 255. An int cast to byte wraps, for example (byte)256
		/// gives 0.
		/// </summary>
		private	DateTime _last_modified = DefaultValue.DefaultValueForNullDate;




		public sj_mzjksc_ydsyzwjl()
		{
		    
		}

		/// <summary>
		/// No Name is given on the DataMember attribute, so each property's name is also its
		/// serialized name. Renaming a property changes that name, and data written under the old
		/// name no longer maps to it.
		/// </summary>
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
		public DateTime mcyj
		{
			get { return _mcyj; }
			set { _mcyj = value;}
		}
		[DataMemberAttribute]
		public DateTime ycq
		{
			get { return _ycq; }
			set { _ycq = value;}
		}
		[DataMemberAttribute]
		public string tzzzfw
		{
			get { return _tzzzfw; }
			set { _tzzzfw = value;}
		}
		[DataMemberAttribute]
		public string zyfxxtk
		{
			get { return _zyfxxtk; }
			set { _zyfxxtk = value;}
		}
		[DataMemberAttribute]
		public bool gwyq
		{
			get { return _gwyq; }
			set { _gwyq = value;}
		}
		[DataMemberAttribute]
		public string gwyqjtqk
		{
			get { return _gwyqjtqk; }
			set { _gwyqjtqk = value;}
		}
		[DataMemberAttribute]
		public bool ydlx
		{
			get { return _ydlx; }
			set { _ydlx = value;}
		}
		[DataMemberAttribute]
		public DateTime ydlxcxsj
		{
			get { return _ydlxcxsj; }
			set { _ydlxcxsj = value;}
		}
		[DataMemberAttribute]
		public bool ft
		{
			get { return _ft; }
			set { _ft = value;}
		}
		[DataMemberAttribute]
		public DateTime ftcxsj
		{
			get { return _ftcxsj; }
			set { _ftcxsj = value;}
		}
		[DataMemberAttribute]
		public bool fr
		{
			get { return _fr; }
			set { _fr = value;}
		}
		[DataMemberAttribute]
		public DateTime frcxsj
		{
			get { return _frcxsj; }
			set { _frcxsj = value;}
		}
		[DataMemberAttribute]
		public bool jlot
		{
			get { return _jlot; }
			set { _jlot = value;}
		}
		[DataMemberAttribute]
		public DateTime jlotcxsj
		{
			get { return _jlotcxsj; }
			set { _jlotcxsj = value;}
		}
		[DataMemberAttribute]
		public string qjyswt
		{
			get { return _qjyswt; }
			set { _qjyswt = value;}
		}
		[DataMemberAttribute]
		public string ysjy
		{
			get { return _ysjy; }
			set { _ysjy = value;}
		}
		[DataMemberAttribute]
		public string zmmsb
		{
			get { return _zmmsb; }
			set { _zmmsb = value;}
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
