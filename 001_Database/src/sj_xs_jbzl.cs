/*
 * Carries one large record of sixty-eight values, strings, flags, integers, decimals, a Byte and
 * eight dates, as a serializable data contract. Each private field has a default and is reached
 * only through a public property marked as a data member; no setter checks its value or touches
 * any other field, so flags and the members grouped after them are kept consistent only by the
 * callers. QainClone copies the object with MemberwiseClone; since every field is a string,
 * Boolean, Int32, decimal, Byte or DateTime, the copy shares nothing that can be changed in place,
 * so editing it leaves the source untouched. A field of a mutable reference type would be shared
 * by both copies.
 */
using System;
using eroStandComm;

namespace Database
{
	using System.Runtime.Serialization;
	
	[DataContractAttribute]
	public class sj_xs_jbzl
	{
        /// <summary>
        /// Field initializers run on this path only; DataContractSerializer creates the object
        /// without any constructor, so a deserialized record missing a member holds null, 0, false
        /// or default(DateTime) for it.
        /// </summary>
        public sj_xs_jbzl()
        {
        }
		
		#region 字段列表
		/// <summary>
		/// String members start as string.Empty, so a freshly built object can be concatenated or
		/// compared without null checks; that no longer holds once a caller assigns null or the
		/// object comes from a payload lacking the member.
		/// </summary>
		private string _xseid =string.Empty;
		private string _sjly =string.Empty;
		private string _etid =string.Empty;
		/// <summary>
		/// zqty and the zqty_ members after it are independent fields; setting zqty to false does
		/// not clear zqty_qzrq, zqty_qzr or the rest, so stale values survive unless the caller
		/// resets them.
		/// </summary>
		private Boolean _zqty =false;
		private Boolean _zqty_g6pd =false;
		/// <summary>
		/// zqty_qzrq, like the other dates, starts at the shared null-date constant; compare with
		/// DefaultValue.DefaultValueForNullDate, not a literal, to test whether it was set.
		/// </summary>
		private DateTime _zqty_qzrq  =DefaultValue.DefaultValueForNullDate;
		private string _zqty_qzr =string.Empty;
		private string _zqty_qzrgx =string.Empty;
		private string _zqty_qrr =string.Empty;
		private Boolean _zqty_jq =false;
		private string _zqty_jqyy =string.Empty;
		private string _scbh =string.Empty;
		private string _mqxm =string.Empty;
		private string _mqsfzh =string.Empty;
		private string _zych =string.Empty;
		private string _hklx =string.Empty;
		private string _jtzz_dqid =string.Empty;
		private string _jtzz_dqfhmc =string.Empty;
		private string _jtzzz_mx =string.Empty;
		private string _cxfl =string.Empty;
		private string _mqywjk =string.Empty;
		private string _etxm =string.Empty;
		/// <summary>
		/// cssj_s and cssj_f are separate Int32 fields next to the DateTime cssj; nothing derives
		/// them from cssj or limits their range, so any Int32 value is accepted and cssj does not
		/// change when they do.
		/// </summary>
		private DateTime _cssj  =DefaultValue.DefaultValueForNullDate;
		private Int32 _cssj_s  =DefaultValue.DefaultValueForInt;
		private Int32 _cssj_f  =DefaultValue.DefaultValueForInt;
		private string _xb =string.Empty;
		private string _fmfs =string.Empty;
		/// <summary>
		/// yz is a plain Int32 with no range check in its setter; negative values are stored as
		/// given.
		/// </summary>
		private Int32 _yz  =DefaultValue.DefaultValueForInt;
		/// <summary>
		/// cstz, cssc and xtz are decimal, so base-ten values are held exactly, and the setters
		/// keep whatever number of decimal places is assigned.
		/// </summary>
		private decimal _cstz  =DefaultValue.DefaultValueForDecimal;
		private decimal _cssc  =DefaultValue.DefaultValueForDecimal;
		private decimal _xtz  =DefaultValue.DefaultValueForDecimal;
		private string _sfczn =string.Empty;
		private string _lxr =string.Empty;
		private string _lxdh =string.Empty;
		private string _lxdh_by =string.Empty;
		private string _lxrdz_dqid =string.Empty;
		private string _lxrdz_dqfhmc =string.Empty;
		private string _lxrdz_mx =string.Empty;
		/// <summary>
		/// Each of jjcx, yccx, kyyxe, yxeqz and ja is a Boolean followed by string or date members
		/// of the same prefix; the code does not link them, so a false flag can still carry text or
		/// a date in its companions.
		/// </summary>
		private Boolean _sfsf =false;
		private Boolean _jjcx =false;
		private string _jjcx_yy =string.Empty;
		private Boolean _yccx =false;
		private string _yccx_yy =string.Empty;
		private Boolean _kyyxe =false;
		private string _kyyxe_lx =string.Empty;
		private Boolean _yxeqz =false;
		private DateTime _yxeqz_sj  =DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Serialized member names come from the property names, so renaming yxeqd_dwmc or any
		/// other property changes the name that a serialized payload uses for it.
		/// </summary>
		private string _yxeqd_dwmc =string.Empty;
		private string _yxeqz_ys =string.Empty;
		private string _yxeqz_lx =string.Empty;
		private Boolean _ja =false;
		private string _jasm =string.Empty;
		private string _bz =string.Empty;
		/// <summary>
		/// zt is a Byte, so only 0 to 255 fit; converting from a wider integer wraps silently in an
		/// unchecked context, for example 256 becomes 0, and throws OverflowException in a checked
		/// one.
		/// </summary>
		private Byte _zt  =DefaultValue.DefaultValueForByte;
		private string _dwid =string.Empty;
		private string _cjdwmc =string.Empty;
		/// <summary>
		/// bbh, cjrq, gxrq, scrq and last_modified all start at the same null-date constant, so a
		/// new object cannot show which of them were actually assigned.
		/// </summary>
		private DateTime _bbh  =DefaultValue.DefaultValueForNullDate;
		private DateTime _cjrq  =DefaultValue.DefaultValueForNullDate;
		private string _cjczyid =string.Empty;
		private string _cjczyxm =string.Empty;
		private DateTime _gxrq  =DefaultValue.DefaultValueForNullDate;
		private string _gxczyxm =string.Empty;
		private DateTime _scrq  =DefaultValue.DefaultValueForNullDate;
		private string _scczyid =string.Empty;
		private string _scczyxm =string.Empty;
		/// <summary>
		/// cjjqid and jqid are separate strings; setting one leaves the other as it was.
		/// </summary>
		private string _cjjqid =string.Empty;
		private string _jqid =string.Empty;
		private DateTime _last_modified  =DefaultValue.DefaultValueForNullDate;
		#endregion
		
		#region 属性列表
 	/// <summary>
 	/// With no Order on any DataMemberAttribute, DataContractSerializer writes these members
 	/// alphabetically, so adding a property moves it into that sequence, not to the end.
 	/// </summary>
 	[DataMemberAttribute]
		public string xseid
		{
			set{ _xseid = value;}
			get{ return _xseid;}
		}
		
 	[DataMemberAttribute]
		public string sjly
		{
			set{ _sjly = value;}
			get{ return _sjly;}
		}
		
 	[DataMemberAttribute]
		public string etid
		{
			set{ _etid = value;}
			get{ return _etid;}
		}
		
 	[DataMemberAttribute]
		public Boolean zqty
		{
			set{ _zqty = value;}
			get{ return _zqty;}
		}
		
 	[DataMemberAttribute]
		public Boolean zqty_g6pd
		{
			set{ _zqty_g6pd = value;}
			get{ return _zqty_g6pd;}
		}
		
 	[DataMemberAttribute]
		public DateTime zqty_qzrq
		{
			set{ _zqty_qzrq = value;}
			get{ return _zqty_qzrq;}
		}
		
 	[DataMemberAttribute]
		public string zqty_qzr
		{
			set{ _zqty_qzr = value;}
			get{ return _zqty_qzr;}
		}
		
 	[DataMemberAttribute]
		public string zqty_qzrgx
		{
			set{ _zqty_qzrgx = value;}
			get{ return _zqty_qzrgx;}
		}
		
 	[DataMemberAttribute]
		public string zqty_qrr
		{
			set{ _zqty_qrr = value;}
			get{ return _zqty_qrr;}
		}
		
 	[DataMemberAttribute]
		public Boolean zqty_jq
		{
			set{ _zqty_jq = value;}
			get{ return _zqty_jq;}
		}
		
 	[DataMemberAttribute]
		public string zqty_jqyy
		{
			set{ _zqty_jqyy = value;}
			get{ return _zqty_jqyy;}
		}
		
 	[DataMemberAttribute]
		public string scbh
		{
			set{ _scbh = value;}
			get{ return _scbh;}
		}
		
 	[DataMemberAttribute]
		public string mqxm
		{
			set{ _mqxm = value;}
			get{ return _mqxm;}
		}
		
 	[DataMemberAttribute]
		public string mqsfzh
		{
			set{ _mqsfzh = value;}
			get{ return _mqsfzh;}
		}
		
 	[DataMemberAttribute]
		public string zych
		{
			set{ _zych = value;}
			get{ return _zych;}
		}
		
 	[DataMemberAttribute]
		public string hklx
		{
			set{ _hklx = value;}
			get{ return _hklx;}
		}
		
 	[DataMemberAttribute]
		public string jtzz_dqid
		{
			set{ _jtzz_dqid = value;}
			get{ return _jtzz_dqid;}
		}
		
 	[DataMemberAttribute]
		public string jtzz_dqfhmc
		{
			set{ _jtzz_dqfhmc = value;}
			get{ return _jtzz_dqfhmc;}
		}
		
 	[DataMemberAttribute]
		public string jtzzz_mx
		{
			set{ _jtzzz_mx = value;}
			get{ return _jtzzz_mx;}
		}
		
 	[DataMemberAttribute]
		public string cxfl
		{
			set{ _cxfl = value;}
			get{ return _cxfl;}
		}
		
 	[DataMemberAttribute]
		public string mqywjk
		{
			set{ _mqywjk = value;}
			get{ return _mqywjk;}
		}
		
 	[DataMemberAttribute]
		public string etxm
		{
			set{ _etxm = value;}
			get{ return _etxm;}
		}
		
 	[DataMemberAttribute]
		public DateTime cssj
		{
			set{ _cssj = value;}
			get{ return _cssj;}
		}
		
 	[DataMemberAttribute]
		public Int32 cssj_s
		{
			set{ _cssj_s = value;}
			get{ return _cssj_s;}
		}
		
 	[DataMemberAttribute]
		public Int32 cssj_f
		{
			set{ _cssj_f = value;}
			get{ return _cssj_f;}
		}
		
 	[DataMemberAttribute]
		public string xb
		{
			set{ _xb = value;}
			get{ return _xb;}
		}
		
 	[DataMemberAttribute]
		public string fmfs
		{
			set{ _fmfs = value;}
			get{ return _fmfs;}
		}
		
 	[DataMemberAttribute]
		public Int32 yz
		{
			set{ _yz = value;}
			get{ return _yz;}
		}
		
 	[DataMemberAttribute]
		public decimal cstz
		{
			set{ _cstz = value;}
			get{ return _cstz;}
		}
		
 	[DataMemberAttribute]
		public decimal cssc
		{
			set{ _cssc = value;}
			get{ return _cssc;}
		}
		
 	[DataMemberAttribute]
		public decimal xtz
		{
			set{ _xtz = value;}
			get{ return _xtz;}
		}
		
 	[DataMemberAttribute]
		public string sfczn
		{
			set{ _sfczn = value;}
			get{ return _sfczn;}
		}
		
 	[DataMemberAttribute]
		public string lxr
		{
			set{ _lxr = value;}
			get{ return _lxr;}
		}
		
 	[DataMemberAttribute]
		public string lxdh
		{
			set{ _lxdh = value;}
			get{ return _lxdh;}
		}
		
 	[DataMemberAttribute]
		public string lxdh_by
		{
			set{ _lxdh_by = value;}
			get{ return _lxdh_by;}
		}
		
 	[DataMemberAttribute]
		public string lxrdz_dqid
		{
			set{ _lxrdz_dqid = value;}
			get{ return _lxrdz_dqid;}
		}
		
 	[DataMemberAttribute]
		public string lxrdz_dqfhmc
		{
			set{ _lxrdz_dqfhmc = value;}
			get{ return _lxrdz_dqfhmc;}
		}
		
 	[DataMemberAttribute]
		public string lxrdz_mx
		{
			set{ _lxrdz_mx = value;}
			get{ return _lxrdz_mx;}
		}
		
 	[DataMemberAttribute]
		public Boolean sfsf
		{
			set{ _sfsf = value;}
			get{ return _sfsf;}
		}
		
 	[DataMemberAttribute]
		public Boolean jjcx
		{
			set{ _jjcx = value;}
			get{ return _jjcx;}
		}
		
 	[DataMemberAttribute]
		public string jjcx_yy
		{
			set{ _jjcx_yy = value;}
			get{ return _jjcx_yy;}
		}
		
 	[DataMemberAttribute]
		public Boolean yccx
		{
			set{ _yccx = value;}
			get{ return _yccx;}
		}
		
 	[DataMemberAttribute]
		public string yccx_yy
		{
			set{ _yccx_yy = value;}
			get{ return _yccx_yy;}
		}
		
 	[DataMemberAttribute]
		public Boolean kyyxe
		{
			set{ _kyyxe = value;}
			get{ return _kyyxe;}
		}
		
 	[DataMemberAttribute]
		public string kyyxe_lx
		{
			set{ _kyyxe_lx = value;}
			get{ return _kyyxe_lx;}
		}
		
 	[DataMemberAttribute]
		public Boolean yxeqz
		{
			set{ _yxeqz = value;}
			get{ return _yxeqz;}
		}
		
 	[DataMemberAttribute]
		public DateTime yxeqz_sj
		{
			set{ _yxeqz_sj = value;}
			get{ return _yxeqz_sj;}
		}
		
 	[DataMemberAttribute]
		public string yxeqd_dwmc
		{
			set{ _yxeqd_dwmc = value;}
			get{ return _yxeqd_dwmc;}
		}
		
 	[DataMemberAttribute]
		public string yxeqz_ys
		{
			set{ _yxeqz_ys = value;}
			get{ return _yxeqz_ys;}
		}
		
 	[DataMemberAttribute]
		public string yxeqz_lx
		{
			set{ _yxeqz_lx = value;}
			get{ return _yxeqz_lx;}
		}
		
 	[DataMemberAttribute]
		public Boolean ja
		{
			set{ _ja = value;}
			get{ return _ja;}
		}
		
 	[DataMemberAttribute]
		public string jasm
		{
			set{ _jasm = value;}
			get{ return _jasm;}
		}
		
 	[DataMemberAttribute]
		public string bz
		{
			set{ _bz = value;}
			get{ return _bz;}
		}
		
 	[DataMemberAttribute]
		public Byte zt
		{
			set{ _zt = value;}
			get{ return _zt;}
		}
		
 	[DataMemberAttribute]
		public string dwid
		{
			set{ _dwid = value;}
			get{ return _dwid;}
		}
		
 	[DataMemberAttribute]
		public string cjdwmc
		{
			set{ _cjdwmc = value;}
			get{ return _cjdwmc;}
		}
		
 	[DataMemberAttribute]
		public DateTime bbh
		{
			set{ _bbh = value;}
			get{ return _bbh;}
		}
		
 	[DataMemberAttribute]
		public DateTime cjrq
		{
			set{ _cjrq = value;}
			get{ return _cjrq;}
		}
		
 	[DataMemberAttribute]
		public string cjczyid
		{
			set{ _cjczyid = value;}
			get{ return _cjczyid;}
		}
		
 	[DataMemberAttribute]
		public string cjczyxm
		{
			set{ _cjczyxm = value;}
			get{ return _cjczyxm;}
		}
		
 	[DataMemberAttribute]
		public DateTime gxrq
		{
			set{ _gxrq = value;}
			get{ return _gxrq;}
		}
		
 	[DataMemberAttribute]
		public string gxczyxm
		{
			set{ _gxczyxm = value;}
			get{ return _gxczyxm;}
		}
		
 	[DataMemberAttribute]
		public DateTime scrq
		{
			set{ _scrq = value;}
			get{ return _scrq;}
		}
		
 	[DataMemberAttribute]
		public string scczyid
		{
			set{ _scczyid = value;}
			get{ return _scczyid;}
		}
		
 	[DataMemberAttribute]
		public string scczyxm
		{
			set{ _scczyxm = value;}
			get{ return _scczyxm;}
		}
		
 	[DataMemberAttribute]
		public string cjjqid
		{
			set{ _cjjqid = value;}
			get{ return _cjjqid;}
		}
		
 	[DataMemberAttribute]
		public string jqid
		{
			set{ _jqid = value;}
			get{ return _jqid;}
		}
		
 	/// <summary>
 	/// last_modified is an ordinary settable member; nothing in the class updates it when another
 	/// property changes, so the caller has to set it.
 	/// </summary>
 	[DataMemberAttribute]
		public DateTime last_modified
		{
			set{ _last_modified = value;}
			get{ return _last_modified;}
		}
		
		
		#endregion

        #region Clone
        /// <summary>
        /// 克隆函数，利用C#方法实现克隆
        /// </summary>
        /// <returns>返回克隆对象</returns>
        public sj_xs_jbzl QainClone()
        {
            // 调用自带方法实现克隆
            return this.MemberwiseClone() as sj_xs_jbzl;
        }
        #endregion
	}
}
