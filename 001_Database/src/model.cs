/*
 * Declares three serializable record types whose property names differ from the names they carry
 * on the wire. Each property is a plain get/set over a private backing field, with no validation,
 * computation or shared state. Each class fixes its contract name and namespace, and each property
 * is bound to a data member name, so a caller that exchanges these objects through a data-contract
 * serializer sees only the short names and never the class or property names. All three contracts
 * end with the same eight columns: yhid, dwid, bbh, zt, cjrq, cjczyid, cjczyxm and gxrq.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	#region Data Contracts

	/// <summary>
	/// The wire identity is the contract Name and Namespace given here, not the class name, so the
	/// class can be renamed freely. Changing either string breaks exchange with any peer that still
	/// uses the old contract. No member sets Order, so DataContractSerializer writes elements in
	/// ordinal alphabetical order of their data member names, not in declaration order. For example
	/// "ajs_bb" comes before "bbh", which comes before "bh".
	/// </summary>
	[DataContract(Name = "dm_yyfx_swbm", Namespace = "http://schemas.datacontract.org/2004/07/db")]
	public class TaxCodeRecord
	{
		/// <summary>
		/// These initializers run only when the object is built with new. DataContractSerializer
		/// and DataContractJsonSerializer create instances without running the constructor or any
		/// field initializer. A record deserialized from input that lacks a member therefore holds
		/// the CLR default (null string, 0, false, DateTime.MinValue), not string.Empty or the
		/// DefaultValue constant.
		/// </summary>
		private string _yhid = string.Empty;
		private string _swid = string.Empty;
		private string _bh = string.Empty;
		private string _mc = string.Empty;
		private string _pysx = string.Empty;
		private string _cd = string.Empty;
		private string _dl = string.Empty;
		private string _xl = string.Empty;
		/// <summary>
		/// The starting value comes from the DefaultValue class in eroStandComm, whose constant is
		/// not defined here. As a short, the value must fall between -32768 and 32767.
		/// </summary>
		private short _sb = DefaultValue.DefaultValueForInt16;
		private double _nl = DefaultValue.DefaultValueForDouble;
		private double _sf = DefaultValue.DefaultValueForDouble;
		private double _dbz = DefaultValue.DefaultValueForDouble;
		private double _zf = DefaultValue.DefaultValueForDouble;
		private double _ssxw = DefaultValue.DefaultValueForDouble;
		private double _tshhw = DefaultValue.DefaultValueForDouble;
		private double _hf = DefaultValue.DefaultValueForDouble;
		private double _hlbs = DefaultValue.DefaultValueForDouble;
		private double _va = DefaultValue.DefaultValueForDouble;
		private double _vb1 = DefaultValue.DefaultValueForDouble;
		private double _vb2 = DefaultValue.DefaultValueForDouble;
		private double _nks = DefaultValue.DefaultValueForDouble;
		private double _vb6 = DefaultValue.DefaultValueForDouble;
		private double _vb12 = DefaultValue.DefaultValueForDouble;
		private double _ys = DefaultValue.DefaultValueForDouble;
		private double _vc = DefaultValue.DefaultValueForDouble;
		private double _vd = DefaultValue.DefaultValueForDouble;
		private double _ve = DefaultValue.DefaultValueForDouble;
		private double _jia = DefaultValue.DefaultValueForDouble;
		private double _na = DefaultValue.DefaultValueForDouble;
		private double _gai = DefaultValue.DefaultValueForDouble;
		private double _mei = DefaultValue.DefaultValueForDouble;
		private double _tie = DefaultValue.DefaultValueForDouble;
		private double _meng = DefaultValue.DefaultValueForDouble;
		private double _xin = DefaultValue.DefaultValueForDouble;
		private double _tong = DefaultValue.DefaultValueForDouble;
		private double _lin = DefaultValue.DefaultValueForDouble;
		private double _xi = DefaultValue.DefaultValueForDouble;
		/// <summary>
		/// Explicit false is the same as the CLR default, so these four flags read the same whether
		/// the record was constructed or deserialized.
		/// </summary>
		private bool _dw = false;
		private bool _zw = false;
		private bool _sc = false;
		private bool _yssc = false;
		private double _zfs = DefaultValue.DefaultValueForDouble;
		private double _dgc = DefaultValue.DefaultValueForDouble;
		/// <summary>
		/// The ajs_ fields are twenty doubles that are stored and exposed one to one, with no
		/// relation between them enforced in this class.
		/// </summary>
		private double _ajs_zl = DefaultValue.DefaultValueForDouble;
		private double _ajs_yl = DefaultValue.DefaultValueForDouble;
		private double _ajs_liang = DefaultValue.DefaultValueForDouble;
		private double _ajs_lai = DefaultValue.DefaultValueForDouble;
		private double _ajs_dan = DefaultValue.DefaultValueForDouble;
		private double _ajs_guang = DefaultValue.DefaultValueForDouble;
		private double _ajs_bb = DefaultValue.DefaultValueForDouble;
		private double _ajs_luo = DefaultValue.DefaultValueForDouble;
		private double _ajs_su = DefaultValue.DefaultValueForDouble;
		private double _ajs_se = DefaultValue.DefaultValueForDouble;
		private double _ajs_jie = DefaultValue.DefaultValueForDouble;
		private double _ajs_jing = DefaultValue.DefaultValueForDouble;
		private double _ajs_zu = DefaultValue.DefaultValueForDouble;
		private double _ajs_bin = DefaultValue.DefaultValueForDouble;
		private double _ajs_td = DefaultValue.DefaultValueForDouble;
		private double _ajs_gu = DefaultValue.DefaultValueForDouble;
		private double _ajs_gan = DefaultValue.DefaultValueForDouble;
		private double _ajs_pu = DefaultValue.DefaultValueForDouble;
		private double _ajs_si = DefaultValue.DefaultValueForDouble;
		private string _dwid = string.Empty;
		/// <summary>
		/// Like every DateTime field in these classes, this one starts at the DefaultValue
		/// null-date constant rather than at a value the caller supplies.
		/// </summary>
		private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private string _cjczyid = string.Empty;
		private string _cjczyxm = string.Empty;
		private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// This constructor has an empty body, so the field initializers above are the only setup.
		/// Code that builds a record with new gets those defaults.
		/// </summary>
		public TaxCodeRecord()
		{
		}

		/// <summary>
		/// Because Name pins the wire name, renaming the C# property is safe for serialization.
		/// Changing the Name string is a contract change.
		/// </summary>
		[DataMember(Name = "yhid")]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		/// <summary>
		/// The setter stores whatever it is given, including null. A null string is written as a
		/// nil element, because EmitDefaultValue is left at true.
		/// </summary>
		[DataMember(Name = "swid")]
		public string TaxId
		{
			get { return _swid; }
			set { _swid = value; }
		}
		[DataMember(Name = "bh")]
		public string CodeNumber
		{
			get { return _bh; }
			set { _bh = value; }
		}
		[DataMember(Name = "mc")]
		public string Name
		{
			get { return _mc; }
			set { _mc = value; }
		}
		[DataMember(Name = "pysx")]
		public string PinyinAbbreviation
		{
			get { return _pysx; }
			set { _pysx = value; }
		}
		[DataMember(Name = "cd")]
		public string Category
		{
			get { return _cd; }
			set { _cd = value; }
		}
		[DataMember(Name = "dl")]
		public string MajorClass
		{
			get { return _dl; }
			set { _dl = value; }
		}
		[DataMember(Name = "xl")]
		public string MinorClass
		{
			get { return _xl; }
			set { _xl = value; }
		}
		/// <summary>
		/// Sequence is a short, so any value assigned from a wider integer must be cast by the
		/// caller. The cast wraps or throws according to the caller's checked context.
		/// </summary>
		[DataMember(Name = "sb")]
		public short Sequence
		{
			get { return _sb; }
			set { _sb = value; }
		}
		[DataMember(Name = "nl")]
		public double Quantity
		{
			get { return _nl; }
			set { _nl = value; }
		}
		[DataMember(Name = "sf")]
		public double ServiceFee
		{
			get { return _sf; }
			set { _sf = value; }
		}
		[DataMember(Name = "dbz")]
		public double PackageValue
		{
			get { return _dbz; }
			set { _dbz = value; }
		}
		[DataMember(Name = "zf")]
		public double Levy
		{
			get { return _zf; }
			set { _zf = value; }
		}
		[DataMember(Name = "ssxw")]
		public double ScopeWeight
		{
			get { return _ssxw; }
			set { _ssxw = value; }
		}
		[DataMember(Name = "tshhw")]
		public double SpecialItemWeight
		{
			get { return _tshhw; }
			set { _tshhw = value; }
		}
		[DataMember(Name = "hf")]
		public double ReturnFactor
		{
			get { return _hf; }
			set { _hf = value; }
		}
		[DataMember(Name = "hlbs")]
		public double ConversionCount
		{
			get { return _hlbs; }
			set { _hlbs = value; }
		}
		[DataMember(Name = "va")]
		public double ValueA
		{
			get { return _va; }
			set { _va = value; }
		}
		[DataMember(Name = "vb1")]
		public double ValueB1
		{
			get { return _vb1; }
			set { _vb1 = value; }
		}
		[DataMember(Name = "vb2")]
		public double ValueB2
		{
			get { return _vb2; }
			set { _vb2 = value; }
		}
		[DataMember(Name = "nks")]
		public double Deductible
		{
			get { return _nks; }
			set { _nks = value; }
		}
		[DataMember(Name = "vb6")]
		public double ValueB6
		{
			get { return _vb6; }
			set { _vb6 = value; }
		}
		[DataMember(Name = "vb12")]
		public double ValueB12
		{
			get { return _vb12; }
			set { _vb12 = value; }
		}
		[DataMember(Name = "ys")]
		public double Discount
		{
			get { return _ys; }
			set { _ys = value; }
		}
		[DataMember(Name = "vc")]
		public double ValueC
		{
			get { return _vc; }
			set { _vc = value; }
		}
		[DataMember(Name = "vd")]
		public double ValueD
		{
			get { return _vd; }
			set { _vd = value; }
		}
		[DataMember(Name = "ve")]
		public double ValueE
		{
			get { return _ve; }
			set { _ve = value; }
		}
		[DataMember(Name = "jia")]
		public double Price
		{
			get { return _jia; }
			set { _jia = value; }
		}
		[DataMember(Name = "na")]
		public double Portion
		{
			get { return _na; }
			set { _na = value; }
		}
		[DataMember(Name = "gai")]
		public double Rate
		{
			get { return _gai; }
			set { _gai = value; }
		}
		[DataMember(Name = "mei")]
		public double UnitAmount
		{
			get { return _mei; }
			set { _mei = value; }
		}
		[DataMember(Name = "tie")]
		public double Adhesion
		{
			get { return _tie; }
			set { _tie = value; }
		}
		[DataMember(Name = "meng")]
		public double Budget
		{
			get { return _meng; }
			set { _meng = value; }
		}
		[DataMember(Name = "xin")]
		public double NewAmount
		{
			get { return _xin; }
			set { _xin = value; }
		}
		[DataMember(Name = "tong")]
		public double GeneralAmount
		{
			get { return _tong; }
			set { _tong = value; }
		}
		[DataMember(Name = "lin")]
		public double Allowance
		{
			get { return _lin; }
			set { _lin = value; }
		}
		[DataMember(Name = "xi")]
		public double LesserAmount
		{
			get { return _xi; }
			set { _xi = value; }
		}
		/// <summary>
		/// The four boolean members are independent. No combination is rejected, so a record may
		/// carry IsProduced false with IsFinalProduced true.
		/// </summary>
		[DataMember(Name = "dw")]
		public bool IsUnitBased
		{
			get { return _dw; }
			set { _dw = value; }
		}
		[DataMember(Name = "zw")]
		public bool IsPositionBased
		{
			get { return _zw; }
			set { _zw = value; }
		}
		[DataMember(Name = "sc")]
		public bool IsProduced
		{
			get { return _sc; }
			set { _sc = value; }
		}
		[DataMember(Name = "yssc")]
		public bool IsFinalProduced
		{
			get { return _yssc; }
			set { _yssc = value; }
		}
		[DataMember(Name = "zfs")]
		public double Payments
		{
			get { return _zfs; }
			set { _zfs = value; }
		}
		[DataMember(Name = "dgc")]
		public double UnitPriceTotal
		{
			get { return _dgc; }
			set { _dgc = value; }
		}
		[DataMember(Name = "ajs_zl")]
		public double AjsZl
		{
			get { return _ajs_zl; }
			set { _ajs_zl = value; }
		}
		[DataMember(Name = "ajs_yl")]
		public double AjsYl
		{
			get { return _ajs_yl; }
			set { _ajs_yl = value; }
		}
		/// <summary>
		/// This DataMember has no Name, so the serializer uses the property name itself,
		/// "ajs_liang", as the wire name. Renaming this property changes the contract, unlike its
		/// neighbours.
		/// </summary>
		[DataMember]
		public double ajs_liang
		{
			get { return _ajs_liang; }
			set { _ajs_liang = value; }
		}
		[DataMember(Name = "ajs_lai")]
		public double AjsLai
		{
			get { return _ajs_lai; }
			set { _ajs_lai = value; }
		}
		[DataMember(Name = "ajs_dan")]
		public double AjsDan
		{
			get { return _ajs_dan; }
			set { _ajs_dan = value; }
		}
		/// <summary>
		/// Also unnamed, so the property name "ajs_guang" is the wire name and must stay as it is.
		/// </summary>
		[DataMember]
		public double ajs_guang
		{
			get { return _ajs_guang; }
			set { _ajs_guang = value; }
		}
		[DataMember(Name = "ajs_bb")]
		public double AjsBb
		{
			get { return _ajs_bb; }
			set { _ajs_bb = value; }
		}
		[DataMember(Name = "ajs_luo")]
		public double AjsLuo
		{
			get { return _ajs_luo; }
			set { _ajs_luo = value; }
		}
		[DataMember(Name = "ajs_su")]
		public double AjsSu
		{
			get { return _ajs_su; }
			set { _ajs_su = value; }
		}
		[DataMember(Name = "ajs_se")]
		public double AjsSe
		{
			get { return _ajs_se; }
			set { _ajs_se = value; }
		}
		[DataMember(Name = "ajs_jie")]
		public double AjsJie
		{
			get { return _ajs_jie; }
			set { _ajs_jie = value; }
		}
		/// <summary>
		/// Same as ajs_liang: the wire name is taken from the property name "ajs_jing".
		/// </summary>
		[DataMember]
		public double ajs_jing
		{
			get { return _ajs_jing; }
			set { _ajs_jing = value; }
		}
		[DataMember(Name = "ajs_zu")]
		public double AjsZu
		{
			get { return _ajs_zu; }
			set { _ajs_zu = value; }
		}
		[DataMember(Name = "ajs_bin")]
		public double AjsBin
		{
			get { return _ajs_bin; }
			set { _ajs_bin = value; }
		}
		[DataMember(Name = "ajs_td")]
		public double AjsTd
		{
			get { return _ajs_td; }
			set { _ajs_td = value; }
		}
		[DataMember(Name = "ajs_gu")]
		public double AjsGu
		{
			get { return _ajs_gu; }
			set { _ajs_gu = value; }
		}
		[DataMember(Name = "ajs_gan")]
		public double AjsGan
		{
			get { return _ajs_gan; }
			set { _ajs_gan = value; }
		}
		[DataMember(Name = "ajs_pu")]
		public double AjsPu
		{
			get { return _ajs_pu; }
			set { _ajs_pu = value; }
		}
		[DataMember(Name = "ajs_si")]
		public double AjsSi
		{
			get { return _ajs_si; }
			set { _ajs_si = value; }
		}
		/// <summary>
		/// From here on come the eight members that all three contracts share, with identical wire
		/// names and types.
		/// </summary>
		[DataMember(Name = "dwid")]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}
		/// <summary>
		/// The value is serialized as a full DateTime. Whatever Kind the assigned value carries
		/// affects how the serializer writes it.
		/// </summary>
		[DataMember(Name = "bbh")]
		public DateTime VersionDate
		{
			get { return _bbh; }
			set { _bbh = value; }
		}
		/// <summary>
		/// Status is a byte, so it holds 0 to 255. Larger codes cannot be stored without changing
		/// the type, and changing the type changes the contract.
		/// </summary>
		[DataMember(Name = "zt")]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}
		[DataMember(Name = "cjrq")]
		public DateTime CreatedDate
		{
			get { return _cjrq; }
			set { _cjrq = value; }
		}
		[DataMember(Name = "cjczyid")]
		public string CreatorId
		{
			get { return _cjczyid; }
			set { _cjczyid = value; }
		}
		[DataMember(Name = "cjczyxm")]
		public string CreatorName
		{
			get { return _cjczyxm; }
			set { _cjczyxm = value; }
		}
		[DataMember(Name = "gxrq")]
		public DateTime UpdatedDate
		{
			get { return _gxrq; }
			set { _gxrq = value; }
		}
	}
	
	/// <summary>
	/// This contract shares the namespace of TaxCodeRecord but has a different contract name, so
	/// the two types do not collide. Reusing the member name "nl" here is harmless, because member
	/// names are scoped to their own contract.
	/// </summary>
	[DataContract(Name = "dm_yyfx_tjsw", Namespace = "http://schemas.datacontract.org/2004/07/db")]
	public class StatMatterRecord
	{
		private string _yhid = string.Empty;
		private string _tjswid = string.Empty;
		private string _ry = string.Empty;
		/// <summary>
		/// Typed as double, so a fractional value is kept as sent. Code that needs a whole number
		/// must round it itself.
		/// </summary>
		private double _nl = DefaultValue.DefaultValueForDouble;
		private string _bm = string.Empty;
		private string _yys = string.Empty;
		private string _tjsw = string.Empty;
		private string _sm = string.Empty;
		private string _bz = string.Empty;
		private string _dwid = string.Empty;
		private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private string _cjczyid = string.Empty;
		private string _cjczyxm = string.Empty;
		private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// This constructor has an empty body. Field initializers give string.Empty and
		/// DefaultValue constants only for objects built with new, not for deserialized ones.
		/// </summary>
		public StatMatterRecord()
		{
		}

		[DataMember(Name = "yhid")]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		[DataMember(Name = "tjswid")]
		public string StatMatterId
		{
			get { return _tjswid; }
			set { _tjswid = value; }
		}
		[DataMember(Name = "ry")]
		public string Staff
		{
			get { return _ry; }
			set { _ry = value; }
		}
		/// <summary>
		/// Stores the wire member "nl". The property has no range check, so negative or fractional
		/// values pass through unchanged.
		/// </summary>
		[DataMember(Name = "nl")]
		public double Age
		{
			get { return _nl; }
			set { _nl = value; }
		}
		[DataMember(Name = "bm")]
		public string DeptCode
		{
			get { return _bm; }
			set { _bm = value; }
		}
		[DataMember(Name = "yys")]
		public string Provider
		{
			get { return _yys; }
			set { _yys = value; }
		}
		/// <summary>
		/// StatMatter and StatMatterId are stored separately. Nothing here keeps the two consistent
		/// with each other.
		/// </summary>
		[DataMember(Name = "tjsw")]
		public string StatMatter
		{
			get { return _tjsw; }
			set { _tjsw = value; }
		}
		[DataMember(Name = "sm")]
		public string Description
		{
			get { return _sm; }
			set { _sm = value; }
		}
		[DataMember(Name = "bz")]
		public string Remark
		{
			get { return _bz; }
			set { _bz = value; }
		}
		[DataMember(Name = "dwid")]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}
		/// <summary>
		/// This member and the seven after it repeat the shared column set. Keep their wire names
		/// and types aligned with the other two contracts when editing them.
		/// </summary>
		[DataMember(Name = "bbh")]
		public DateTime VersionDate
		{
			get { return _bbh; }
			set { _bbh = value; }
		}
		[DataMember(Name = "zt")]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}
		[DataMember(Name = "cjrq")]
		public DateTime CreatedDate
		{
			get { return _cjrq; }
			set { _cjrq = value; }
		}
		[DataMember(Name = "cjczyid")]
		public string CreatorId
		{
			get { return _cjczyid; }
			set { _cjczyid = value; }
		}
		[DataMember(Name = "cjczyxm")]
		public string CreatorName
		{
			get { return _cjczyxm; }
			set { _cjczyxm = value; }
		}
		[DataMember(Name = "gxrq")]
		public DateTime UpdatedDate
		{
			get { return _gxrq; }
			set { _gxrq = value; }
		}
	}
	
	/// <summary>
	/// This is the largest of the three contracts by string count. It adds update, source and
	/// removal members after the shared columns, and several short-typed pairs that this class
	/// treats as unrelated values.
	/// </summary>
	[DataContract(Name = "dm_yyfx_yhdy", Namespace = "http://schemas.datacontract.org/2004/07/db")]
	public class UserMappingRecord
	{
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		/// <summary>
		/// The integer fields here are shorts, limited to -32768 through 32767. They start at the
		/// DefaultValue Int16 constant whenever the object is constructed.
		/// </summary>
		private short _xh = DefaultValue.DefaultValueForInt16;
		private short _qsnl = DefaultValue.DefaultValueForInt16;
		private short _qsyl = DefaultValue.DefaultValueForInt16;
		private short _zznl = DefaultValue.DefaultValueForInt16;
		private short _zzyl = DefaultValue.DefaultValueForInt16;
		private string _xb = string.Empty;
		private string _ry = string.Empty;
		private string _cxmc = string.Empty;
		private string _sp = string.Empty;
		private bool _dy = false;
		private string _dwid = string.Empty;
		private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private string _cjczyid = string.Empty;
		private string _cjczyxm = string.Empty;
		private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
		private string _gxz = string.Empty;
		private string _gxdwmc = string.Empty;
		private string _ly = string.Empty;
		/// <summary>
		/// This date starts at the null-date constant like the shared dates. Code that treats it as
		/// unset should compare against DefaultValue.DefaultValueForNullDate, or against
		/// DateTime.MinValue for a deserialized object where the member was absent.
		/// </summary>
		private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
		private string _scczyxm = string.Empty;
		private string _jj = string.Empty;
		private string _yf = string.Empty;
		private string _dq = string.Empty;
		private string _sheng = string.Empty;
		private bool _gx = false;
		private string _sm = string.Empty;
		/// <summary>
		/// UsageCount is the only int in the three classes. Its initial value comes from
		/// DefaultValue.DefaultValueForInt.
		/// </summary>
		private int _xycs = DefaultValue.DefaultValueForInt;

		/// <summary>
		/// This constructor has an empty body. The defaults come only from the field initializers.
		/// </summary>
		public UserMappingRecord()
		{
		}

		[DataMember(Name = "yhid")]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		[DataMember(Name = "sjid")]
		public string ParentId
		{
			get { return _sjid; }
			set { _sjid = value; }
		}
		[DataMember(Name = "xh")]
		public short SeqNo
		{
			get { return _xh; }
			set { _xh = value; }
		}
		/// <summary>
		/// StartAge, StartLevel, EndAge and EndLevel are stored independently. Nothing checks that
		/// a start is at most its end, so a record with StartAge 60 and EndAge 18 is accepted as
		/// is.
		/// </summary>
		[DataMember(Name = "qsnl")]
		public short StartAge
		{
			get { return _qsnl; }
			set { _qsnl = value; }
		}
		[DataMember(Name = "qsyl")]
		public short StartLevel
		{
			get { return _qsyl; }
			set { _qsyl = value; }
		}
		[DataMember(Name = "zznl")]
		public short EndAge
		{
			get { return _zznl; }
			set { _zznl = value; }
		}
		[DataMember(Name = "zzyl")]
		public short EndLevel
		{
			get { return _zzyl; }
			set { _zzyl = value; }
		}
		[DataMember(Name = "xb")]
		public string Gender
		{
			get { return _xb; }
			set { _xb = value; }
		}
		[DataMember(Name = "ry")]
		public string Staff
		{
			get { return _ry; }
			set { _ry = value; }
		}
		[DataMember(Name = "cxmc")]
		public string Designation
		{
			get { return _cxmc; }
			set { _cxmc = value; }
		}
		[DataMember(Name = "sp")]
		public string Approval
		{
			get { return _sp; }
			set { _sp = value; }
		}
		/// <summary>
		/// Both boolean members start false and accept any value. No other member changes when they
		/// are set.
		/// </summary>
		[DataMember(Name = "dy")]
		public bool IsPrinted
		{
			get { return _dy; }
			set { _dy = value; }
		}
		[DataMember(Name = "dwid")]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}
		[DataMember(Name = "bbh")]
		public DateTime VersionDate
		{
			get { return _bbh; }
			set { _bbh = value; }
		}
		[DataMember(Name = "zt")]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}
		[DataMember(Name = "cjrq")]
		public DateTime CreatedDate
		{
			get { return _cjrq; }
			set { _cjrq = value; }
		}
		[DataMember(Name = "cjczyid")]
		public string CreatorId
		{
			get { return _cjczyid; }
			set { _cjczyid = value; }
		}
		[DataMember(Name = "cjczyxm")]
		public string CreatorName
		{
			get { return _cjczyxm; }
			set { _cjczyxm = value; }
		}
		[DataMember(Name = "gxrq")]
		public DateTime UpdatedDate
		{
			get { return _gxrq; }
			set { _gxrq = value; }
		}
		/// <summary>
		/// The update members after UpdatedDate exist only in this contract. Adding them to the
		/// other two would change those contracts.
		/// </summary>
		[DataMember(Name = "gxz")]
		public string UpdaterCode
		{
			get { return _gxz; }
			set { _gxz = value; }
		}
		[DataMember(Name = "gxdwmc")]
		public string UpdaterUnitName
		{
			get { return _gxdwmc; }
			set { _gxdwmc = value; }
		}
		[DataMember(Name = "ly")]
		public string Source
		{
			get { return _ly; }
			set { _ly = value; }
		}
		/// <summary>
		/// Setting RemovedDate does not touch Status or any other member. Callers must keep related
		/// fields consistent themselves.
		/// </summary>
		[DataMember(Name = "scrq")]
		public DateTime RemovedDate
		{
			get { return _scrq; }
			set { _scrq = value; }
		}
		[DataMember(Name = "scczyxm")]
		public string RemovedByName
		{
			get { return _scczyxm; }
			set { _scczyxm = value; }
		}
		[DataMember(Name = "jj")]
		public string Brief
		{
			get { return _jj; }
			set { _jj = value; }
		}
		[DataMember(Name = "yf")]
		public string Usage
		{
			get { return _yf; }
			set { _yf = value; }
		}
		[DataMember(Name = "dq")]
		public string Region
		{
			get { return _dq; }
			set { _dq = value; }
		}
		/// <summary>
		/// This DataMember has no Name, so the wire name is the property name "sheng" exactly.
		/// Renaming the property to PascalCase would silently change the contract.
		/// </summary>
		[DataMember]
		public string sheng
		{
			get { return _sheng; }
			set { _sheng = value; }
		}
		[DataMember(Name = "gx")]
		public bool IsShared
		{
			get { return _gx; }
			set { _gx = value; }
		}
		[DataMember(Name = "sm")]
		public string Description
		{
			get { return _sm; }
			set { _sm = value; }
		}
		/// <summary>
		/// UsageCount is a plain int with no increment helper. A caller that adds to it is
		/// responsible for overflow past int.MaxValue, which wraps unless the code runs in a
		/// checked context.
		/// </summary>
		[DataMember(Name = "xycs")]
		public int UsageCount
		{
			get { return _xycs; }
			set { _xycs = value; }
		}
	}
	#endregion
}
