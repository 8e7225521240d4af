/*
 * Defines twelve mutable data-contract classes that carry row-shaped values across a serialization
 * boundary, each built only from private fields behind public get/set properties marked
 * [DataMember]. Every class carries yhid, zt and last_modified, and most also carry dwid; none
 * holds logic, validation or a reference to another, so any relation between them lives in calling
 * code. Field initializers set strings to string.Empty and numbers and dates from DefaultValue,
 * but those values apply only to objects made with new. DataContractSerializer builds objects
 * without running constructors or initializers, so members missing from a payload come back as
 * null, zero, false or DateTime.MinValue instead.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Only the properties marked [DataMember] are serialized; the private fields carry no
	/// attribute and never appear on the wire. With no Name or Order given, each element takes the
	/// property's exact name and elements are written in ordinal alphabetical order, so renaming a
	/// property, even changing its case, changes the contract that peers read and write.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_ycf_gwys_autojudge
	{
		#region member variable
		/// <summary>
		/// Each string field starts as string.Empty, so an object made with new can be concatenated
		/// or measured without a null check; the setters store whatever they receive, null
		/// included, so that guarantee ends at the first assignment.
		/// </summary>
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _mkid = string.Empty;
		private string _mkmc = string.Empty;
		private string _category = string.Empty;
		private string _name = string.Empty;
		private string _keyword = string.Empty;
		private string _code = string.Empty;
		/// <summary>
		/// numtrigger is a plain bool defaulting to false; nothing here ties it to triggerval or to
		/// the two decimal bounds, so the code that reads them decides which of those members
		/// applies.
		/// </summary>
		private bool _numtrigger = false;
		private string _triggerval = string.Empty;
		/// <summary>
		/// triggerval_beg and triggerval_end each pair with a string, logic_beg and logic_end, and
		/// no setter checks that beg is below end or that the logic strings are non-empty; a
		/// payload with beg 10 and end 5 deserializes as given. Both bounds start at
		/// DefaultValue.DefaultValueForDecimal, so a test for an unset bound should compare against
		/// that constant rather than assume 0m.
		/// </summary>
		private decimal _triggerval_beg = DefaultValue.DefaultValueForDecimal;
		private string _logic_beg = string.Empty;
		private decimal _triggerval_end = DefaultValue.DefaultValueForDecimal;
		private string _logic_end = string.Empty;
		private string _ysid = string.Empty;
		/// <summary>
		/// zt is a byte in every class here, so it holds only 0 through 255; assigning a wider
		/// integer needs an explicit cast, and an unchecked cast of 256 stores 0.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// DateTime is a value type and cannot be null, so an unset last_modified is recognized
		/// only by comparing it with DefaultValue.DefaultValueForNullDate on a new object, or with
		/// DateTime.MinValue on one filled by DataContractSerializer from a payload lacking this
		/// element.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		/// <summary>
		/// The constructor is empty because all starting values come from the field initializers,
		/// which run before its body on new; setup added here would still not reach deserialized
		/// objects, since DataContractSerializer skips constructors.
		/// </summary>
		public dm_xtgl_ycf_gwys_autojudge()
		{
			
		}
		#endregion

		#region properties
		/// <summary>
		/// A [DataMember] property needs both accessors for DataContractSerializer to read it back;
		/// removing a setter makes the type fail when the serializer builds its contract.
		/// </summary>
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string sjid
		{
			 get { return _sjid; }
			 set { _sjid = value;}
		}
		[DataMember()]
		public string mkid
		{
			 get { return _mkid; }
			 set { _mkid = value;}
		}
		[DataMember()]
		public string mkmc
		{
			 get { return _mkmc; }
			 set { _mkmc = value;}
		}
		[DataMember()]
		public string category
		{
			 get { return _category; }
			 set { _category = value;}
		}
		[DataMember()]
		public string name
		{
			 get { return _name; }
			 set { _name = value;}
		}
		[DataMember()]
		public string keyword
		{
			 get { return _keyword; }
			 set { _keyword = value;}
		}
		[DataMember()]
		public string code
		{
			 get { return _code; }
			 set { _code = value;}
		}
		[DataMember()]
		public bool numtrigger
		{
			 get { return _numtrigger; }
			 set { _numtrigger = value;}
		}
		[DataMember()]
		public string triggerval
		{
			 get { return _triggerval; }
			 set { _triggerval = value;}
		}
		[DataMember()]
		public decimal triggerval_beg
		{
			 get { return _triggerval_beg; }
			 set { _triggerval_beg = value;}
		}
		[DataMember()]
		public string logic_beg
		{
			 get { return _logic_beg; }
			 set { _logic_beg = value;}
		}
		[DataMember()]
		public decimal triggerval_end
		{
			 get { return _triggerval_end; }
			 set { _triggerval_end = value;}
		}
		[DataMember()]
		public string logic_end
		{
			 get { return _logic_end; }
			 set { _logic_end = value;}
		}
		[DataMember()]
		public string ysid
		{
			 get { return _ysid; }
			 set { _ysid = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// Repeats the yhid, sjid and ysid members of dm_xtgl_ycf_gwys_autojudge with the same names
	/// and string type, though neither class refers to the other and nothing here keeps them in
	/// step.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_ycf_gwys_zdlr
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _ysid = string.Empty;
		/// <summary>
		/// xh starts from DefaultValue.DefaultValueForInt rather than the CLR's 0, so a new
		/// instance and a deserialized one missing xh may carry different values unless that
		/// constant is 0; compare against the constant when checking whether xh was set.
		/// </summary>
		private int _xh = DefaultValue.DefaultValueForInt;
		private string _zdlr = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_ycf_gwys_zdlr()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string sjid
		{
			 get { return _sjid; }
			 set { _sjid = value;}
		}
		[DataMember()]
		public string ysid
		{
			 get { return _ysid; }
			 set { _ysid = value;}
		}
		[DataMember()]
		public int xh
		{
			 get { return _xh; }
			 set { _xh = value;}
		}
		[DataMember()]
		public string zdlr
		{
			 get { return _zdlr; }
			 set { _zdlr = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// minvalue, avtvalue and maxvalue are stored independently; no member computes one from the
	/// others or keeps minvalue no greater than maxvalue, so values of 5, 3 and 1 pass through
	/// unchanged.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_ycf_yqbzz
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _lb = string.Empty;
		private string _fl = string.Empty;
		/// <summary>
		/// yz is an int here but a bool in dm_xtgl_yfyl, dm_xtgl_ylfwxm and dm_xtgl_ypdm, so the
		/// same element name carries different content across these contracts, and copying between
		/// them needs an explicit conversion.
		/// </summary>
		private int _yz = DefaultValue.DefaultValueForInt;
		private decimal _minvalue = DefaultValue.DefaultValueForDecimal;
		private decimal _avtvalue = DefaultValue.DefaultValueForDecimal;
		private decimal _maxvalue = DefaultValue.DefaultValueForDecimal;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_ycf_yqbzz()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string lb
		{
			 get { return _lb; }
			 set { _lb = value;}
		}
		[DataMember()]
		public string fl
		{
			 get { return _fl; }
			 set { _fl = value;}
		}
		[DataMember()]
		public int yz
		{
			 get { return _yz; }
			 set { _yz = value;}
		}
		[DataMember()]
		public decimal minvalue
		{
			 get { return _minvalue; }
			 set { _minvalue = value;}
		}
		[DataMember()]
		public decimal avtvalue
		{
			 get { return _avtvalue; }
			 set { _avtvalue = value;}
		}
		[DataMember()]
		public decimal maxvalue
		{
			 get { return _maxvalue; }
			 set { _maxvalue = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// Carries three strings, xxjj, jsjj and jxjj, beside dwid; the same dwid member appears in
	/// dm_xtgl_yfxx_group and dm_xtgl_yfxx_mx, but any link between these objects is made outside
	/// this code.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_yfxx
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _dwid = string.Empty;
		private string _xxjj = string.Empty;
		private string _jsjj = string.Empty;
		private string _jxjj = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_yfxx()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string dwid
		{
			 get { return _dwid; }
			 set { _dwid = value;}
		}
		[DataMember()]
		public string xxjj
		{
			 get { return _xxjj; }
			 set { _xxjj = value;}
		}
		[DataMember()]
		public string jsjj
		{
			 get { return _jsjj; }
			 set { _jsjj = value;}
		}
		[DataMember()]
		public string jxjj
		{
			 get { return _jxjj; }
			 set { _jxjj = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// As with every class here, two instances holding the same values are not Equal, because
	/// Equals and GetHashCode are inherited from object and compare references, so duplicates in a
	/// set or as dictionary keys are not collapsed.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_yfxx_group
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _dwid = string.Empty;
		private string _ryid = string.Empty;
		private int _xh = DefaultValue.DefaultValueForInt;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_yfxx_group()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string dwid
		{
			 get { return _dwid; }
			 set { _dwid = value;}
		}
		[DataMember()]
		public string ryid
		{
			 get { return _ryid; }
			 set { _ryid = value;}
		}
		[DataMember()]
		public int xh
		{
			 get { return _xh; }
			 set { _xh = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// imgType is the only camel-case member in the file, and its element name keeps that exact
	/// casing; a peer sending imgtype or ImgType will not match, leaving the property null on the
	/// deserialized object.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_yfxx_mx
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _uid = string.Empty;
		private string _imgType = string.Empty;
		private string _url = string.Empty;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_yfxx_mx()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string uid
		{
			 get { return _uid; }
			 set { _uid = value;}
		}
		[DataMember()]
		public string imgType
		{
			 get { return _imgType; }
			 set { _imgType = value;}
		}
		[DataMember()]
		public string url
		{
			 get { return _url; }
			 set { _url = value;}
		}
		[DataMember()]
		public string dwid
		{
			 get { return _dwid; }
			 set { _dwid = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// Shares dm, dm_f, yz, mc, bzsm, ty and dwid with dm_xtgl_ylfwxm and dm_xtgl_ypdm, and pysx
	/// with dm_xtgl_ypdm, all with matching types, so mapping code can copy these members directly
	/// between the three shapes.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_yfyl
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _dm = string.Empty;
		private string _dm_f = string.Empty;
		private bool _yz = false;
		private string _mc = string.Empty;
		private string _pysx = string.Empty;
		private string _sylx = string.Empty;
		private string _cfxz = string.Empty;
		private string _syyz = string.Empty;
		private string _bzsm = string.Empty;
		private bool _ty = false;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_yfyl()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string dm
		{
			 get { return _dm; }
			 set { _dm = value;}
		}
		[DataMember()]
		public string dm_f
		{
			 get { return _dm_f; }
			 set { _dm_f = value;}
		}
		[DataMember()]
		public bool yz
		{
			 get { return _yz; }
			 set { _yz = value;}
		}
		[DataMember()]
		public string mc
		{
			 get { return _mc; }
			 set { _mc = value;}
		}
		[DataMember()]
		public string pysx
		{
			 get { return _pysx; }
			 set { _pysx = value;}
		}
		[DataMember()]
		public string sylx
		{
			 get { return _sylx; }
			 set { _sylx = value;}
		}
		[DataMember()]
		public string cfxz
		{
			 get { return _cfxz; }
			 set { _cfxz = value;}
		}
		[DataMember()]
		public string syyz
		{
			 get { return _syyz; }
			 set { _syyz = value;}
		}
		[DataMember()]
		public string bzsm
		{
			 get { return _bzsm; }
			 set { _bzsm = value;}
		}
		[DataMember()]
		public bool ty
		{
			 get { return _ty; }
			 set { _ty = value;}
		}
		[DataMember()]
		public string dwid
		{
			 get { return _dwid; }
			 set { _dwid = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// dyb, dybid and img are all plain strings, so whatever form the image value takes is decided
	/// by the code that fills it; nothing here limits its length or content.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_yhimg
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _dyb = string.Empty;
		private string _dybid = string.Empty;
		private string _img = string.Empty;
		private string _bz = string.Empty;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_yhimg()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string sjid
		{
			 get { return _sjid; }
			 set { _sjid = value;}
		}
		[DataMember()]
		public string dyb
		{
			 get { return _dyb; }
			 set { _dyb = value;}
		}
		[DataMember()]
		public string dybid
		{
			 get { return _dybid; }
			 set { _dybid = value;}
		}
		[DataMember()]
		public string img
		{
			 get { return _img; }
			 set { _img = value;}
		}
		[DataMember()]
		public string bz
		{
			 get { return _bz; }
			 set { _bz = value;}
		}
		[DataMember()]
		public string dwid
		{
			 get { return _dwid; }
			 set { _dwid = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// All eleven members, stoken among them, carry [DataMember], so any value placed in a property
	/// of this type is written into every payload the object goes into; only data kept outside
	/// these properties stays off the wire.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_yh_login
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _dwid = string.Empty;
		private string _dm = string.Empty;
		private string _czyid = string.Empty;
		private string _qqly = string.Empty;
		private string _stoken = string.Empty;
		private string _model = string.Empty;
		private string _uuid = string.Empty;
		private string _cid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_yh_login()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string dwid
		{
			 get { return _dwid; }
			 set { _dwid = value;}
		}
		[DataMember()]
		public string dm
		{
			 get { return _dm; }
			 set { _dm = value;}
		}
		[DataMember()]
		public string czyid
		{
			 get { return _czyid; }
			 set { _czyid = value;}
		}
		[DataMember()]
		public string qqly
		{
			 get { return _qqly; }
			 set { _qqly = value;}
		}
		[DataMember()]
		public string stoken
		{
			 get { return _stoken; }
			 set { _stoken = value;}
		}
		[DataMember()]
		public string model
		{
			 get { return _model; }
			 set { _model = value;}
		}
		[DataMember()]
		public string uuid
		{
			 get { return _uuid; }
			 set { _uuid = value;}
		}
		[DataMember()]
		public string cid
		{
			 get { return _cid; }
			 set { _cid = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// bbh is a DateTime, not a string, so it starts at DefaultValue.DefaultValueForNullDate like
	/// last_modified, and a payload that lacks it deserializes to DateTime.MinValue.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_yh_xlh
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _xlhid = string.Empty;
		private string _dwid = string.Empty;
		private string _yhlx = string.Empty;
		private string _xlh = string.Empty;
		private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_yh_xlh()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string xlhid
		{
			 get { return _xlhid; }
			 set { _xlhid = value;}
		}
		[DataMember()]
		public string dwid
		{
			 get { return _dwid; }
			 set { _dwid = value;}
		}
		[DataMember()]
		public string yhlx
		{
			 get { return _yhlx; }
			 set { _yhlx = value;}
		}
		[DataMember()]
		public string xlh
		{
			 get { return _xlh; }
			 set { _xlh = value;}
		}
		[DataMember()]
		public DateTime bbh
		{
			 get { return _bbh; }
			 set { _bbh = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// Declares dwid after zt, unlike its neighbours, but declaration order has no effect on the
	/// wire: the serializer sorts the eighteen members ordinally, giving bhlr, bzsm, cwlr, dm,
	/// dm_f, dw, dwid, ej, ey, last_modified, mc, ty, xh, yhid, yj, yy, yz, zt.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_ylfwxm
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _dm = string.Empty;
		private string _dm_f = string.Empty;
		private bool _yz = false;
		private string _mc = string.Empty;
		private int _xh = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// dw and dwid are separate members whose names differ only by a suffix; each is serialized
		/// under its own element name, so mapping code must copy them to the matching targets.
		/// </summary>
		private string _dw = string.Empty;
		/// <summary>
		/// ej, ey, yj and yy are four independent decimals starting from
		/// DefaultValue.DefaultValueForDecimal; no total or relation between them is computed here.
		/// </summary>
		private decimal _ej = DefaultValue.DefaultValueForDecimal;
		private decimal _ey = DefaultValue.DefaultValueForDecimal;
		private decimal _yj = DefaultValue.DefaultValueForDecimal;
		private decimal _yy = DefaultValue.DefaultValueForDecimal;
		private string _bhlr = string.Empty;
		private string _cwlr = string.Empty;
		private string _bzsm = string.Empty;
		private bool _ty = false;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _dwid = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_ylfwxm()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string dm
		{
			 get { return _dm; }
			 set { _dm = value;}
		}
		[DataMember()]
		public string dm_f
		{
			 get { return _dm_f; }
			 set { _dm_f = value;}
		}
		[DataMember()]
		public bool yz
		{
			 get { return _yz; }
			 set { _yz = value;}
		}
		[DataMember()]
		public string mc
		{
			 get { return _mc; }
			 set { _mc = value;}
		}
		[DataMember()]
		public int xh
		{
			 get { return _xh; }
			 set { _xh = value;}
		}
		[DataMember()]
		public string dw
		{
			 get { return _dw; }
			 set { _dw = value;}
		}
		[DataMember()]
		public decimal ej
		{
			 get { return _ej; }
			 set { _ej = value;}
		}
		[DataMember()]
		public decimal ey
		{
			 get { return _ey; }
			 set { _ey = value;}
		}
		[DataMember()]
		public decimal yj
		{
			 get { return _yj; }
			 set { _yj = value;}
		}
		[DataMember()]
		public decimal yy
		{
			 get { return _yy; }
			 set { _yy = value;}
		}
		[DataMember()]
		public string bhlr
		{
			 get { return _bhlr; }
			 set { _bhlr = value;}
		}
		[DataMember()]
		public string cwlr
		{
			 get { return _cwlr; }
			 set { _cwlr = value;}
		}
		[DataMember()]
		public string bzsm
		{
			 get { return _bzsm; }
			 set { _bzsm = value;}
		}
		[DataMember()]
		public bool ty
		{
			 get { return _ty; }
			 set { _ty = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public string dwid
		{
			 get { return _dwid; }
			 set { _dwid = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}

	/// <summary>
	/// Fourteen of its eighteen members are strings, all starting as string.Empty; because the
	/// serializer skips initializers, a payload that omits any of them leaves that property null,
	/// so every string here can be null on a received object.
	/// </summary>
	[DataContract()]
	public class dm_xtgl_ypdm
	{
		#region member variable
		private string _yhid = string.Empty;
		private string _dm = string.Empty;
		private string _dm_f = string.Empty;
		private bool _yz = false;
		private string _mc = string.Empty;
		private string _pysx = string.Empty;
		private string _gg = string.Empty;
		private string _jx = string.Empty;
		private string _scc = string.Empty;
		private string _ph = string.Empty;
		private string _fylb = string.Empty;
		private string _jffs = string.Empty;
		private string _byfs = string.Empty;
		private string _bzsm = string.Empty;
		/// <summary>
		/// ty and yz start false, which is also the bool value the serializer leaves for a missing
		/// element, so new and received objects agree on these two members.
		/// </summary>
		private bool _ty = false;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// No member sets IsRequired, so a payload missing any element, last_modified included, is
		/// accepted without error and the member keeps its unassigned value.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region constructor function
		public dm_xtgl_ypdm()
		{
			
		}
		#endregion

		#region properties
		[DataMember()]
		public string yhid
		{
			 get { return _yhid; }
			 set { _yhid = value;}
		}
		[DataMember()]
		public string dm
		{
			 get { return _dm; }
			 set { _dm = value;}
		}
		[DataMember()]
		public string dm_f
		{
			 get { return _dm_f; }
			 set { _dm_f = value;}
		}
		[DataMember()]
		public bool yz
		{
			 get { return _yz; }
			 set { _yz = value;}
		}
		[DataMember()]
		public string mc
		{
			 get { return _mc; }
			 set { _mc = value;}
		}
		[DataMember()]
		public string pysx
		{
			 get { return _pysx; }
			 set { _pysx = value;}
		}
		[DataMember()]
		public string gg
		{
			 get { return _gg; }
			 set { _gg = value;}
		}
		[DataMember()]
		public string jx
		{
			 get { return _jx; }
			 set { _jx = value;}
		}
		[DataMember()]
		public string scc
		{
			 get { return _scc; }
			 set { _scc = value;}
		}
		[DataMember()]
		public string ph
		{
			 get { return _ph; }
			 set { _ph = value;}
		}
		[DataMember()]
		public string fylb
		{
			 get { return _fylb; }
			 set { _fylb = value;}
		}
		[DataMember()]
		public string jffs
		{
			 get { return _jffs; }
			 set { _jffs = value;}
		}
		[DataMember()]
		public string byfs
		{
			 get { return _byfs; }
			 set { _byfs = value;}
		}
		[DataMember()]
		public string bzsm
		{
			 get { return _bzsm; }
			 set { _bzsm = value;}
		}
		[DataMember()]
		public bool ty
		{
			 get { return _ty; }
			 set { _ty = value;}
		}
		[DataMember()]
		public string dwid
		{
			 get { return _dwid; }
			 set { _dwid = value;}
		}
		[DataMember()]
		public byte zt
		{
			 get { return _zt; }
			 set { _zt = value;}
		}
		[DataMember()]
		public DateTime last_modified
		{
			 get { return _last_modified; }
			 set { _last_modified = value;}
		}
		#endregion
	}
}
