/*
 * Holds one examination record as a flat data-contract object: a long list of private fields, each
 * exposed through a public property whose setter stores the value unchanged and whose getter
 * returns it. There is no validation, conversion, cross-field logic or required call order; each
 * property touches only its own field, so related values (a flag and its detail text, a number and
 * its rating string) stay consistent only if callers keep them so. Fields start at string.Empty,
 * false, or the per-type defaults exposed by eroStandComm.DefaultValue. The DataContract and
 * DataMember attributes let DataContractSerializer move the data by property name, so property
 * names and types form the wire contract.
 */
using System;
namespace Database
{
	// 表说明：[sj_etbj_jkjc]
	[System.Runtime.Serialization.DataContractAttribute()]
	public class HealthExamRecord
	{
		/// <summary>
		/// The constructor does no work of its own; the starting values come from the field
		/// initializers below, which run on every new HealthExamRecord(). DataContractSerializer
		/// builds instances without calling a constructor or running field initializers, so after
		/// deserialization any member missing from the payload stays at its CLR default: null for
		/// strings, false for bools, zero for numbers and DateTime.MinValue for dates. It does not
		/// get string.Empty or a DefaultValue sentinel, and code that tests for those sentinels
		/// will treat such a record differently from a freshly constructed one.
		/// </summary>
		public HealthExamRecord()
		{}
		#region Model
		/// <summary>
		/// String fields start at string.Empty rather than null, so code reading a freshly
		/// constructed record can call Length, Trim or Equals on any of them without a null check.
		/// That holds only until a setter receives null, because every setter stores its argument
		/// as given. It also does not hold for deserialized instances that lacked the member.
		/// </summary>
		private string _yhid= string.Empty ;
		private string _tjid= string.Empty ;
		private string _etid= string.Empty ;
		private string _grid= string.Empty ;
		private string _mzh= string.Empty ;
		/// <summary>
		/// _rq is the first DateTime field, and like every later one it starts from
		/// eroStandComm.DefaultValue.DefaultValueForNullDate. To tell whether a date on a
		/// constructed record was ever set, compare it against that same DefaultValue member. A
		/// test against DateTime.MinValue detects the deserialized-but-missing case instead, and
		/// the two tests are not interchangeable unless those values coincide.
		/// </summary>
		private DateTime _rq= eroStandComm.DefaultValue.DefaultValueForNullDate ;
		/// <summary>
		/// _nl and _yl are bytes, so whatever they hold lies between 0 and 255. An int assigned
		/// through Age or AgeExtra needs an explicit cast. In an unchecked context (byte)300
		/// silently becomes 44 (300 - 256); in a checked context the same cast throws
		/// OverflowException.
		/// </summary>
		private byte _nl= eroStandComm.DefaultValue.DefaultValueForByte ;
		private byte _yl= eroStandComm.DefaultValue.DefaultValueForByte ;
		/// <summary>
		/// _sznl is an independent string kept beside the two byte fields. This class never derives
		/// it from _nl or _yl, and changing either byte leaves _sznl as it was.
		/// </summary>
		private string _sznl= string.Empty ;
		/// <summary>
		/// _tz is a decimal starting from DefaultValueForDecimal. The four strings declared after
		/// it sit beside it but are separate values: this class never recomputes them when _tz
		/// changes, so a new number can coexist with ratings written for an older one.
		/// </summary>
		private decimal _tz= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _tz_lcpj1= string.Empty ;
		private string _tz_lcpj2= string.Empty ;
		private string _tz_bfpj1= string.Empty ;
		private string _tz_bfpj2= string.Empty ;
		/// <summary>
		/// _sc follows the same layout as _tz: one decimal followed by four independent strings
		/// with the suffixes lcpj1, lcpj2, bfpj1 and bfpj2. None of the four is refreshed when _sc
		/// is set.
		/// </summary>
		private decimal _sc= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _sc_lcpj1= string.Empty ;
		private string _sc_lcpj2= string.Empty ;
		private string _sc_bfpj1= string.Empty ;
		private string _sc_bfpj2= string.Empty ;
		/// <summary>
		/// The _sgtz_ strings repeat the four-suffix pattern of the _tz_ and _sc_ groups but have
		/// no numeric field of their own in this class. Their content is never computed here from
		/// _tz or _sc.
		/// </summary>
		private string _sgtz_lcpj1= string.Empty ;
		private string _sgtz_lcpj2= string.Empty ;
		private string _sgtz_bfpj1= string.Empty ;
		private string _sgtz_bfpj2= string.Empty ;
		private string _lcfybz= string.Empty ;
		private string _bffybz= string.Empty ;
		/// <summary>
		/// _tw is a decimal with one string, _tw_pj, beside it; as with the groups above, setting
		/// _tw leaves _tw_pj untouched.
		/// </summary>
		private decimal _tw= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _tw_pj= string.Empty ;
		private string _tgfypj= string.Empty ;
		private string _ms= string.Empty ;
		private string _ms_qt= string.Empty ;
		private string _pf= string.Empty ;
		private string _qx= string.Empty ;
		private string _qx_dx= string.Empty ;
		private string _jbbk= string.Empty ;
		private string _ywg= string.Empty ;
		private string _ewg= string.Empty ;
		private string _sl= string.Empty ;
		private string _tl_z= string.Empty ;
		private string _tl_y= string.Empty ;
		private string _bi= string.Empty ;
		private string _yan_btt= string.Empty ;
		private string _kq= string.Empty ;
		/// <summary>
		/// _ys and _qc are bytes, exposed as SystolicBp and DiastolicBp. Any reading must fit 0 to
		/// 255 before it can be stored here. A caller converting from int chooses between a checked
		/// cast that throws and an unchecked one that wraps, where 260 becomes 4.
		/// </summary>
		private byte _ys= eroStandComm.DefaultValue.DefaultValueForByte ;
		private byte _qc= eroStandComm.DefaultValue.DefaultValueForByte ;
		private string _xf= string.Empty ;
		private string _xf_yc_mx= string.Empty ;
		private string _fb= string.Empty ;
		private string _jb= string.Empty ;
		private string _sz= string.Empty ;
		private string _bt= string.Empty ;
		private string _bt_ycqk= string.Empty ;
		private string _glb_zz= string.Empty ;
		private string _glb_tz= string.Empty ;
		private string _gmszq= string.Empty ;
		private string _xtxkgjsc= string.Empty ;
		/// <summary>
		/// _xss is a short, so BloodSugar holds whole numbers from -32768 to 32767 only. Converting
		/// a decimal such as 5.6m with (short) truncates toward zero and stores 5. Note that
		/// _hyjc_xss further down is a decimal and keeps fractions.
		/// </summary>
		private short _xss= eroStandComm.DefaultValue.DefaultValueForInt16 ;
		private string _xss_pj= string.Empty ;
		private string _fzjc_xcg_jg= string.Empty ;
		private string _fzjc_wlys_jg= string.Empty ;
		/// <summary>
		/// _gmd_jc is a bool stored next to the string _gmd. Neither setter touches the other
		/// field, so a record can carry text in _gmd while _gmd_jc is false, or the reverse.
		/// </summary>
		private bool _gmd_jc= false;
		private string _gmd= string.Empty ;
		private string _fzjc_ddst= string.Empty ;
		/// <summary>
		/// The _zkjc_ bools all start false. On a constructed record false therefore means either
		/// "set to false" or "never set"; nothing in the class distinguishes the two.
		/// </summary>
		private bool _zkjc_ybj= false;
		private bool _zkjc_tlbj= false;
		private bool _zkjc_kqbj= false;
		private bool _zkjc_zqjy= false;
		/// <summary>
		/// _hwhd is a decimal. Like the other decimals, it keeps the scale it was given, so 12.50m
		/// and 12.5m compare equal yet print differently through ToString.
		/// </summary>
		private decimal _hwhd= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _wyfs= string.Empty ;
		/// <summary>
		/// _cnl and _wssd are ints starting from DefaultValueForInt, giving them the full int
		/// range. No setter limits them, so negative values are stored as given.
		/// </summary>
		private int _cnl= eroStandComm.DefaultValue.DefaultValueForInt ;
		private string _fstjpz= string.Empty ;
		private int _wssd= eroStandComm.DefaultValue.DefaultValueForInt ;
		private string _fypg= string.Empty ;
		private string _hbqk= string.Empty ;
		private string _hbqk_mx= string.Empty ;
		private string _qt= string.Empty ;
		private string _jb_pd= string.Empty ;
		private string _jb_xz= string.Empty ;
		/// <summary>
		/// _jb_qt is a bool whose companion text is _jb_qt_mx; _qd_qt and _qd_qt_mx below repeat
		/// the same pairing. Clearing either flag does not clear its text, so stale detail survives
		/// unless a caller empties it.
		/// </summary>
		private bool _jb_qt= false;
		private string _jb_qt_mx= string.Empty ;
		private string _jbsj= string.Empty ;
		private string _qd_pd= string.Empty ;
		private string _qd_xz= string.Empty ;
		private bool _qd_qt= false;
		private string _qd_qt_mx= string.Empty ;
		private string _qdsj= string.Empty ;
		private string _jcjg= string.Empty ;
		private string _ysyj= string.Empty ;
		private string _zz= string.Empty ;
		private string _zz_yy= string.Empty ;
		private string _zz_jgks= string.Empty ;
		private string _zdlr= string.Empty ;
		private string _zyjkgl= string.Empty ;
		/// <summary>
		/// _yyrq is a DateTime, while _xinqi is a separate string. The string is never computed
		/// from the date, so after only one of them changes the two can disagree.
		/// </summary>
		private DateTime _yyrq= eroStandComm.DefaultValue.DefaultValueForNullDate ;
		private string _xinqi= string.Empty ;
		private string _yyfz= string.Empty ;
		private string _yyys= string.Empty ;
		private string _jcdwid= string.Empty ;
		private string _jcdwmc= string.Empty ;
		private string _jcysid= string.Empty ;
		private string _jcys= string.Empty ;
		private string _bjzt= string.Empty ;
		/// <summary>
		/// _tj_zg and _tj_xw are decimals starting from DefaultValueForDecimal. They are unrelated
		/// in storage to the string fields around them.
		/// </summary>
		private decimal _tj_zg= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private decimal _tj_xw= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _tj_sxblb_pj= string.Empty ;
		private string _ddst_pj= string.Empty ;
		/// <summary>
		/// _tj_xy1 and _tj_xy2 are decimals and exist alongside the byte fields _ys and _qc. A
		/// value copied from one pair to the other must be cast and must fit 0 to 255 when going
		/// into the bytes; nothing keeps the two pairs equal.
		/// </summary>
		private decimal _tj_xy1= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private decimal _tj_xy2= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _tj_pxzf= string.Empty ;
		private string _tj_lb= string.Empty ;
		private string _tj_xk= string.Empty ;
		private string _tj_xin= string.Empty ;
		private string _tj_fei= string.Empty ;
		private string _tj_gan= string.Empty ;
		private string _tj_pi= string.Empty ;
		private string _tj_jz= string.Empty ;
		private string _tj_wzsy= string.Empty ;
		private string _tj_szq= string.Empty ;
		private string _tj_gm= string.Empty ;
		private string _tj_qt= string.Empty ;
		private decimal _tj_sbw= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private decimal _tj_smsj= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _tj_yybl_pj= string.Empty ;
		private string _tj_jrsc= string.Empty ;
		private string _tj_bs= string.Empty ;
		private bool _zkjc_sjxt= false;
		private string _wg_kq_yc= string.Empty ;
		private string _wg_kq_kqjb= string.Empty ;
		/// <summary>
		/// _wg_kq_myyl is the only byte in the _wg_kq_ group; the others are strings. It therefore
		/// holds 0 to 255 and starts from DefaultValueForByte.
		/// </summary>
		private byte _wg_kq_myyl= eroStandComm.DefaultValue.DefaultValueForByte ;
		private string _wg_kq_cyyc= string.Empty ;
		private string _wg_ybj_slfy= string.Empty ;
		private string _wg_ybj_glyc= string.Empty ;
		private string _wg_ybj_slsc= string.Empty ;
		private string _wg_ybj_ykjb= string.Empty ;
		/// <summary>
		/// The _wg_slsc_ fields come in four pairs, each a _lb string followed by a _sz decimal,
		/// for the combinations sg_z, sg_y, ys_z and ys_y. Each pair is stored independently, so
		/// filling a string without its decimal leaves the decimal at its default.
		/// </summary>
		private string _wg_slsc_sg_z_lb= string.Empty ;
		private decimal _wg_slsc_sg_z_sz= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _wg_slsc_sg_y_lb= string.Empty ;
		private decimal _wg_slsc_sg_y_sz= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _wg_slsc_ys_z_lb= string.Empty ;
		private decimal _wg_slsc_ys_z_sz= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _wg_slsc_ys_y_lb= string.Empty ;
		private decimal _wg_slsc_ys_y_sz= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _wg_slsc_zdyj= string.Empty ;
		private string _wg_ebh_tlza= string.Empty ;
		private string _wg_ebh_jb= string.Empty ;
		/// <summary>
		/// _wg_sl_zuo and _wg_sl_you are decimals, while the neighbouring _wg_er_ and _wg_tl_
		/// fields with the same zuo/you suffixes are strings. A maintainer moving values between
		/// them has to convert types explicitly.
		/// </summary>
		private decimal _wg_sl_zuo= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private decimal _wg_sl_you= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _wg_er_zuo= string.Empty ;
		private string _wg_er_you= string.Empty ;
		private string _wg_er_zuo_ycqk= string.Empty ;
		private string _wg_er_you_ycqk= string.Empty ;
		private string _wg_tl_zuo= string.Empty ;
		private string _wg_tl_you= string.Empty ;
		private string _wg_blxg= string.Empty ;
		private string _wg_bi= string.Empty ;
		private string _wg_yan= string.Empty ;
		private string _wg_jzx= string.Empty ;
		private string _wg_btt= string.Empty ;
		private string _wg_qt= string.Empty ;
		private string _tsjc_xgwp= string.Empty ;
		private string _tsjc_xgxt= string.Empty ;
		private string _tsjc_xdt= string.Empty ;
		private string _tsjc_bc= string.Empty ;
		private string _tsjc_ct= string.Empty ;
		private string _tsjc_qtxg= string.Empty ;
		private string _tsjc_qtjc= string.Empty ;
		private string _tsjc_sjxt= string.Empty ;
		private string _tsjc_yy= string.Empty ;
		private string _tsjc_fy= string.Empty ;
		private string _tsjc_zlcs= string.Empty ;
		private string _sjxt_msfs= string.Empty ;
		private string _sjxt_ybfs= string.Empty ;
		private string _sjxt_xjfs_zc= string.Empty ;
		private string _sjxt_xjfs_yc= string.Empty ;
		private string _sjxt_bsz_zc= string.Empty ;
		private string _sjxt_bsz_yc= string.Empty ;
		private string _sjxt_jzl_zc_sz= string.Empty ;
		private string _sjxt_jzl_zc_xz= string.Empty ;
		private string _sjxt_jzl_yc_sz= string.Empty ;
		private string _sjxt_jzl_yc_xz= string.Empty ;
		/// <summary>
		/// _sjfy is a bool, and _sjfy_zk is the text stored beside it. Each is set on its own; the
		/// class does not require or clear one based on the other.
		/// </summary>
		private bool _sjfy= false;
		private string _sjfy_zk= string.Empty ;
		private string _exlb_pj= string.Empty ;
		private string _tj_dtpw= string.Empty ;
		private string _tsjc_bc_kgj= string.Empty ;
		/// <summary>
		/// _nl_jztl_yl is an int, unlike the byte _nl declared near the top. It is not limited to 0
		/// to 255, and values are never copied between the two fields here.
		/// </summary>
		private int _nl_jztl_yl= eroStandComm.DefaultValue.DefaultValueForInt ;
		private string _nl_jztl_sznl= string.Empty ;
		private string _zlcs_ff= string.Empty ;
		private string _zlcs_ddst_yd= string.Empty ;
		private string _zlcs_ddst_sh= string.Empty ;
		private string _zlcs_ddst_zl= string.Empty ;
		private string _zlcs_exlb_zs= string.Empty ;
		/// <summary>
		/// _gwe and _sjxt_20x are plain bools placed among string fields. They start false and keep
		/// whatever a setter gives them.
		/// </summary>
		private bool _gwe= false;
		private bool _sjxt_20x= false;
		private string _zlcs_ddst_mi= string.Empty ;
		private string _zlcs_ddst_dq= string.Empty ;
		private string _zd_glb= string.Empty ;
		private string _zd_glb_hdqk= string.Empty ;
		private string _yszd= string.Empty ;
		/// <summary>
		/// _zt is a byte, so Status can distinguish at most 256 values. Its meaning is not defined
		/// anywhere in this class.
		/// </summary>
		private byte _zt= eroStandComm.DefaultValue.DefaultValueForByte ;
		private string _dwid= string.Empty ;
		/// <summary>
		/// _bbh is a DateTime. Comparing two records by ReportVersion compares DateTime values, and
		/// DateTime equality looks only at ticks: two values with the same ticks but different Kind
		/// compare equal.
		/// </summary>
		private DateTime _bbh= eroStandComm.DefaultValue.DefaultValueForNullDate ;
		/// <summary>
		/// _cjrq through _scczyxm pair dates with operator names and ids. Each is an ordinary
		/// field, and no setter fills in a date or name automatically, so callers must assign each
		/// one they need.
		/// </summary>
		private DateTime _cjrq= eroStandComm.DefaultValue.DefaultValueForNullDate ;
		private string _cjczyxm= string.Empty ;
		private DateTime _gxrq= eroStandComm.DefaultValue.DefaultValueForNullDate ;
		private string _gxczyxm= string.Empty ;
		private DateTime _scrq= eroStandComm.DefaultValue.DefaultValueForNullDate ;
		private string _scczyid= string.Empty ;
		private string _scczyxm= string.Empty ;
		private string _cjjqid= string.Empty ;
		private string _jqid= string.Empty ;
		/// <summary>
		/// _tb_ysc starts false and is exposed as SyncPending. No setter in this class changes it
		/// as a side effect of editing another field.
		/// </summary>
		private bool _tb_ysc= false;
		/// <summary>
		/// _last_modified is never touched by any other setter. Changing any other property leaves
		/// this timestamp as it was unless the caller also assigns it.
		/// </summary>
		private DateTime _last_modified= eroStandComm.DefaultValue.DefaultValueForNullDate ;
		/// <summary>
		/// _cjczyid is declared apart from _cjrq and _cjczyxm. Declaration order has no effect on
		/// DataContractSerializer output, which orders members without an Order value
		/// alphabetically by ordinal name comparison.
		/// </summary>
		private string _cjczyid= string.Empty ;
		/// <summary>
		/// _hyjc_xss is a decimal, unlike the short _xss near the top. A fractional value such as
		/// 5.6m is kept exactly here.
		/// </summary>
		private decimal _hyjc_xss= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _hyjc_xss_pj= string.Empty ;
		private string _tj_yj= string.Empty ;
		private string _tj_dh= string.Empty ;
		private string _tj_fz= string.Empty ;
		private string _tj_jx= string.Empty ;
		private string _tj_ari= string.Empty ;
		private string _tj_lc= string.Empty ;
		private string _tj_lwf= string.Empty ;
		private string _tj_qx= string.Empty ;
		private string _tj_pf= string.Empty ;
		private string _tj_xo= string.Empty ;
		/// <summary>
		/// _tj_sg, _tj_tz and _tj_tw are decimals separate from _tz, _sc and _tw above. A record
		/// can hold different numbers in each set, since no setter copies between them.
		/// </summary>
		private decimal _tj_sg= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private decimal _tj_tz= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private decimal _tj_tw= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _tj_sg_pj= string.Empty ;
		private string _tj_tz_pj= string.Empty ;
		private string _tj_sgtz_pj= string.Empty ;
		private string _tj_tw_pj= string.Empty ;
		private string _tj_exlb_pj= string.Empty ;
		private string _tj_zt= string.Empty ;
		private string _tj_lgrh= string.Empty ;
		private string _tj_pl= string.Empty ;
		private string _tj_fl= string.Empty ;
		private string _tj_jxong= string.Empty ;
		private string _tj_jb= string.Empty ;
		private string _tj_fb= string.Empty ;
		private string _tj_sz= string.Empty ;
		private string _tj_fy= string.Empty ;
		private string _tj_fx= string.Empty ;
		private string _tj_yg= string.Empty ;
		private string _tj_sq= string.Empty ;
		private string _tj_ms= string.Empty ;
		private string _tj_bt= string.Empty ;
		/// <summary>
		/// _lssj is a bool that starts false. It is exposed as HistoricalData and is not referenced
		/// by any other member here.
		/// </summary>
		private bool _lssj= false;
		/// <summary>
		/// _fzjc_hxbjs and _fzjc_hxbyj are decimals with rating strings declared a few lines later.
		/// Those rating strings are not recomputed when either number changes.
		/// </summary>
		private decimal _fzjc_hxbjs= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private decimal _fzjc_hxbyj= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _fzjc_qt= string.Empty ;
		private string _fzjc_hxbjs_pj= string.Empty ;
		private string _fzjc_hxbyj_pj= string.Empty ;
		private string _pf_mx= string.Empty ;
		private string _ywg_mx= string.Empty ;
		private string _ewg_mx= string.Empty ;
		private string _kq_mx= string.Empty ;
		private string _qb_mx= string.Empty ;
		private string _sz_mx= string.Empty ;
		private string _gmszq_yc= string.Empty ;
		/// <summary>
		/// Each _hb_ bool has a byte count beside it (_fy, _fx, _ws), except _hb_w, which has none,
		/// and _hb_qt, which has a detail string instead. The counts hold 0 to 255 and are not
		/// reset when their flag is turned off.
		/// </summary>
		private bool _hb_w= false;
		private bool _hb_fy= false;
		private byte _hb_fy_cs= eroStandComm.DefaultValue.DefaultValueForByte ;
		private bool _hb_fx= false;
		private byte _hb_fx_cs= eroStandComm.DefaultValue.DefaultValueForByte ;
		private bool _hb_ws= false;
		private byte _hb_ws_cs= eroStandComm.DefaultValue.DefaultValueForByte ;
		private bool _hb_qt= false;
		private string _hb_qt_mx= string.Empty ;
		/// <summary>
		/// _hltj is a byte starting from DefaultValueForByte, and HygieneCondition exposes it
		/// directly. It can therefore store any value from 0 to 255 with no validation.
		/// </summary>
		private byte _hltj= eroStandComm.DefaultValue.DefaultValueForByte ;
		private string _fypg_mx= string.Empty ;
		/// <summary>
		/// _qx_dx1 and _qx_dx2 are decimals sitting alongside the string _qx_dx declared earlier.
		/// The string and the two numbers are kept independently.
		/// </summary>
		private decimal _qx_dx1= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private decimal _qx_dx2= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _bt_mx= string.Empty ;
		/// <summary>
		/// The suffix 6 continues the lcpj naming of the _tz_, _sc_ and _sgtz_ groups, which
		/// otherwise stop at 2 in this class. These are plain strings with no link to the earlier
		/// ones.
		/// </summary>
		private string _tz_lcpj6= string.Empty ;
		private string _sgtz_lcpj6= string.Empty ;
		private string _sc_lcpj6= string.Empty ;
		/// <summary>
		/// The _jkda_ group mixes a bool, three strings and a byte. _jkda_sdmc and _jkda_sd are
		/// stored separately, so setting one never fills in the other.
		/// </summary>
		private bool _jkda_gf= false;
		private string _jkda_sdmc= string.Empty ;
		private string _jkda_sd= string.Empty ;
		private string _jkda_gfid= string.Empty ;
		private byte _jkda_sx= eroStandComm.DefaultValue.DefaultValueForByte ;
		/// <summary>
		/// _dhsf is a bool, with the date _dhsf_sj and the string _dhsf_gxr declared further down.
		/// Switching the flag does not stamp the date or the name.
		/// </summary>
		private bool _dhsf= false;
		private string _hyjc_xcg= string.Empty ;
		private bool _hyjc_wlys= false;
		private bool _jw_jkjc_ysc= false;
		private string _bz= string.Empty ;
		private string _kgjsc_yc= string.Empty ;
		private DateTime _dhsf_sj= eroStandComm.DefaultValue.DefaultValueForNullDate ;
		private string _lrdwid= string.Empty ;
		private string _lrdwmc= string.Empty ;
		private string _lrczyid= string.Empty ;
		private string _lrczyxm= string.Empty ;
		/// <summary>
		/// The _fzjc_ bools come in done/abnormal pairs, the second marked _wb. Nothing stops an
		/// abnormal flag being true while its done flag is false.
		/// </summary>
		private bool _fzjc_hyjc= false;
		private bool _fzjc_yxjc= false;
		private bool _fzjc_xcg= false;
		private bool _fzjc_xcg_wb= false;
		private bool _fzjc_wlys_wb= false;
		private bool _fzjc_kgj= false;
		private bool _fzjc_gmd_wb= false;
		private bool _fzjc_kgj_wb= false;
		private string _fb_mx= string.Empty ;
		/// <summary>
		/// _hyjc_vd is a decimal whose result text lives in _hyjc_vd_jg; the text is never
		/// generated from the number.
		/// </summary>
		private decimal _hyjc_vd= eroStandComm.DefaultValue.DefaultValueForDecimal ;
		private string _hyjc_vd_jg= string.Empty ;
		private string _dhsf_gxr= string.Empty ;
		/// <summary>
		/// _lrr is a separate string from _lrczyxm and _lrczyid. Writing EnteredBy does not affect
		/// EnteredByName or EnteredById.
		/// </summary>
		private string _lrr= string.Empty ;
		#endregion

		#region 属性成员
		/// <summary>
		/// This is the first of many properties with the same shape: a DataMember attribute with no
		/// arguments, a setter assigning value to one field, and a getter returning it. Without a
		/// Name argument the serialized element is named after the property, so renaming UserId
		/// renames the wire member and payloads using the old name no longer bind. Without
		/// IsRequired, a payload may omit the member and still deserialize.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UserId
		{
			set{ _yhid=value;}
			get{return _yhid;}
		}
		/// <summary>
		/// CheckupId is an ordinary string; the class enforces no uniqueness, format or non-empty
		/// rule. A constructed record reports string.Empty until it is set.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CheckupId
		{
			set{ _tjid=value;}
			get{return _tjid;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EntryId
		{
			set{ _etid=value;}
			get{return _etid;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string GroupId
		{
			set{ _grid=value;}
			get{return _grid;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OutpatientNo
		{
			set{ _mzh=value;}
			get{return _mzh;}
		}
		/// <summary>
		/// RecordDate returns _rq, which on a constructed record is DefaultValueForNullDate until
		/// assigned, and DateTime.MinValue on a deserialized record that lacked this member.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime RecordDate
		{
			set{ _rq=value;}
			get{return _rq;}
		}
		/// <summary>
		/// Age is typed byte, so its serialized value must parse as 0 to 255. A payload carrying
		/// 300 for this member cannot be read into it.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte Age
		{
			set{ _nl=value;}
			get{return _nl;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte AgeExtra
		{
			set{ _yl=value;}
			get{return _yl;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string AgeText
		{
			set{ _sznl=value;}
			get{return _sznl;}
		}
		/// <summary>
		/// Height reads and writes _tz, and the four Height rating properties that follow read the
		/// _tz_ strings. Setting Height leaves those ratings as they were.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal Height
		{
			set{ _tz=value;}
			get{return _tz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightClinicalRating1
		{
			set{ _tz_lcpj1=value;}
			get{return _tz_lcpj1;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightClinicalRating2
		{
			set{ _tz_lcpj2=value;}
			get{return _tz_lcpj2;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightRatingOutcome1
		{
			set{ _tz_bfpj1=value;}
			get{return _tz_bfpj1;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightRatingOutcome2
		{
			set{ _tz_bfpj2=value;}
			get{return _tz_bfpj2;}
		}
		/// <summary>
		/// Weight reads and writes _sc, and the four Weight rating properties map to the _sc_
		/// strings. The mapping is by field, not by name, so edits must follow the field shown in
		/// each accessor.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal Weight
		{
			set{ _sc=value;}
			get{return _sc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string WeightClinicalRating1
		{
			set{ _sc_lcpj1=value;}
			get{return _sc_lcpj1;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string WeightClinicalRating2
		{
			set{ _sc_lcpj2=value;}
			get{return _sc_lcpj2;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string WeightRatingOutcome1
		{
			set{ _sc_bfpj1=value;}
			get{return _sc_bfpj1;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string WeightRatingOutcome2
		{
			set{ _sc_bfpj2=value;}
			get{return _sc_bfpj2;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightWeightClinicalRating1
		{
			set{ _sgtz_lcpj1=value;}
			get{return _sgtz_lcpj1;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightWeightClinicalRating2
		{
			set{ _sgtz_lcpj2=value;}
			get{return _sgtz_lcpj2;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightWeightRatingOutcome1
		{
			set{ _sgtz_bfpj1=value;}
			get{return _sgtz_bfpj1;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightWeightRatingOutcome2
		{
			set{ _sgtz_bfpj2=value;}
			get{return _sgtz_bfpj2;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ClinicalFeedbackNote
		{
			set{ _lcfybz=value;}
			get{return _lcfybz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamFeedbackNote
		{
			set{ _bffybz=value;}
			get{return _bffybz;}
		}
		/// <summary>
		/// Temperature is backed by _tw, while ExamTemperature further down is backed by _tj_tw.
		/// They are independent, and either can be set without changing the other.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal Temperature
		{
			set{ _tw=value;}
			get{return _tw;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TemperatureRating
		{
			set{ _tw_pj=value;}
			get{return _tw_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ChestXrayRating
		{
			set{ _tgfypj=value;}
			get{return _tgfypj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Remark
		{
			set{ _ms=value;}
			get{return _ms;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string RemarkOther
		{
			set{ _ms_qt=value;}
			get{return _ms_qt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Skin
		{
			set{ _pf=value;}
			get{return _pf;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Sensory
		{
			set{ _qx=value;}
			get{return _qx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SensoryDetail
		{
			set{ _qx_dx=value;}
			get{return _qx_dx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DiseaseHistory
		{
			set{ _jbbk=value;}
			get{return _jbbk;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string LeftEyeExam
		{
			set{ _ywg=value;}
			get{return _ywg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string RightEyeExam
		{
			set{ _ewg=value;}
			get{return _ewg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Hearing
		{
			set{ _sl=value;}
			get{return _sl;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HearingLeft
		{
			set{ _tl_z=value;}
			get{return _tl_z;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HearingRight
		{
			set{ _tl_y=value;}
			get{return _tl_y;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Nose
		{
			set{ _bi=value;}
			get{return _bi;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EyeExam
		{
			set{ _yan_btt=value;}
			get{return _yan_btt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OralCavity
		{
			set{ _kq=value;}
			get{return _kq;}
		}
		/// <summary>
		/// SystolicBp and DiastolicBp are byte properties; assigning an int requires a cast. Under
		/// unchecked arithmetic 270 wraps to 14 rather than failing.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte SystolicBp
		{
			set{ _ys=value;}
			get{return _ys;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte DiastolicBp
		{
			set{ _qc=value;}
			get{return _qc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Smoking
		{
			set{ _xf=value;}
			get{return _xf;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SmokingAbnormalDetail
		{
			set{ _xf_yc_mx=value;}
			get{return _xf_yc_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Chest
		{
			set{ _fb=value;}
			get{return _fb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Abdomen
		{
			set{ _jb=value;}
			get{return _jb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Cardiac
		{
			set{ _sz=value;}
			get{return _sz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Breast
		{
			set{ _bt=value;}
			get{return _bt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BreastAbnormality
		{
			set{ _bt_ycqk=value;}
			get{return _bt_ycqk;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ThyroidStructure
		{
			set{ _glb_zz=value;}
			get{return _glb_zz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ThyroidFunction
		{
			set{ _glb_tz=value;}
			get{return _glb_tz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SpineExam
		{
			set{ _gmszq=value;}
			get{return _gmszq;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BloodLipidResult
		{
			set{ _xtxkgjsc=value;}
			get{return _xtxkgjsc;}
		}
		/// <summary>
		/// BloodSugar is a short, so a serialized value must be a whole number in -32768 to 32767.
		/// A payload with a fraction cannot be read into this member.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public short BloodSugar
		{
			set{ _xss=value;}
			get{return _xss;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BloodSugarRating
		{
			set{ _xss_pj=value;}
			get{return _xss_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string RoutineTestResult
		{
			set{ _fzjc_xcg_jg=value;}
			get{return _fzjc_xcg_jg;}
		}
		/// <summary>
		/// fzjc_wlys_jg keeps its lowercase name, and that exact spelling is its wire name. Under
		/// ordinal ordering, lowercase names sort after every name starting with a capital letter,
		/// so it appears near the end of the serialized output.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string fzjc_wlys_jg
		{
			set{ _fzjc_wlys_jg=value;}
			get{return _fzjc_wlys_jg;}
		}
		/// <summary>
		/// UrineTestDone is backed by _gmd_jc and Urine by _gmd. The flag and the text are set
		/// separately and may disagree.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool UrineTestDone
		{
			set{ _gmd_jc=value;}
			get{return _gmd_jc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Urine
		{
			set{ _gmd=value;}
			get{return _gmd;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Electrocardiogram
		{
			set{ _fzjc_ddst=value;}
			get{return _fzjc_ddst;}
		}
		/// <summary>
		/// A bool property absent from a payload deserializes as false, the same as an explicit
		/// false. Consumers cannot tell a missing value from a negative one.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool UltrasoundAbnormal
		{
			set{ _zkjc_ybj=value;}
			get{return _zkjc_ybj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool HearingAbnormal
		{
			set{ _zkjc_tlbj=value;}
			get{return _zkjc_tlbj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool OralAbnormal
		{
			set{ _zkjc_kqbj=value;}
			get{return _zkjc_kqbj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool Vaccinated
		{
			set{ _zkjc_zqjy=value;}
			get{return _zkjc_zqjy;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BloodSample
		{
			set{ _hwhd=value;}
			get{return _hwhd;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HazardExposure
		{
			set{ _wyfs=value;}
			get{return _wyfs;}
		}
		/// <summary>
		/// ChildbearingAge is an int with no bounds check, so negative or very large values are
		/// stored as given.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public int ChildbearingAge
		{
			set{ _cnl=value;}
			get{return _cnl;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FamilyHistory
		{
			set{ _fstjpz=value;}
			get{return _fstjpz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public int SleepQuality
		{
			set{ _wssd=value;}
			get{return _wssd;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FunctionAssessment
		{
			set{ _fypg=value;}
			get{return _fypg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PastIllness
		{
			set{ _hbqk=value;}
			get{return _hbqk;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PastIllnessDetail
		{
			set{ _hbqk_mx=value;}
			get{return _hbqk_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Other
		{
			set{ _qt=value;}
			get{return _qt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DiseaseJudgment
		{
			set{ _jb_pd=value;}
			get{return _jb_pd;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DiseaseType
		{
			set{ _jb_xz=value;}
			get{return _jb_xz;}
		}
		/// <summary>
		/// DiseaseOther and DiseaseOtherDetail are set independently. Turning the flag off leaves
		/// the detail text in place until a caller clears it.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool DiseaseOther
		{
			set{ _jb_qt=value;}
			get{return _jb_qt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DiseaseOtherDetail
		{
			set{ _jb_qt_mx=value;}
			get{return _jb_qt_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DiseaseTime
		{
			set{ _jbsj=value;}
			get{return _jbsj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string InjuryJudgment
		{
			set{ _qd_pd=value;}
			get{return _qd_pd;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string InjuryType
		{
			set{ _qd_xz=value;}
			get{return _qd_xz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool InjuryOther
		{
			set{ _qd_qt=value;}
			get{return _qd_qt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string InjuryOtherDetail
		{
			set{ _qd_qt_mx=value;}
			get{return _qd_qt_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string InjuryTime
		{
			set{ _qdsj=value;}
			get{return _qdsj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamResult
		{
			set{ _jcjg=value;}
			get{return _jcjg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DoctorOpinion
		{
			set{ _ysyj=value;}
			get{return _ysyj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Symptom
		{
			set{ _zz=value;}
			get{return _zz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SymptomReason
		{
			set{ _zz_yy=value;}
			get{return _zz_yy;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SymptomDepartment
		{
			set{ _zz_jgks=value;}
			get{return _zz_jgks;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string MaxDose
		{
			set{ _zdlr=value;}
			get{return _zdlr;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HealthManagement
		{
			set{ _zyjkgl=value;}
			get{return _zyjkgl;}
		}
		/// <summary>
		/// AppointmentDate and Weekday are separate values. Weekday is not derived from the date,
		/// so after a date change it still holds whatever was last assigned.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime AppointmentDate
		{
			set{ _yyrq=value;}
			get{return _yyrq;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Weekday
		{
			set{ _xinqi=value;}
			get{return _xinqi;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string AppointmentHead
		{
			set{ _yyfz=value;}
			get{return _yyfz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string AppointmentDoctor
		{
			set{ _yyys=value;}
			get{return _yyys;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamUnitId
		{
			set{ _jcdwid=value;}
			get{return _jcdwid;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamUnitName
		{
			set{ _jcdwmc=value;}
			get{return _jcdwmc;}
		}
		/// <summary>
		/// jcysid keeps its lowercase name on the wire, while ExamDoctor next to it is PascalCase.
		/// A client binding by name must use each spelling exactly.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string jcysid
		{
			set{ _jcysid=value;}
			get{return _jcysid;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamDoctor
		{
			set{ _jcys=value;}
			get{return _jcys;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ReportStatus
		{
			set{ _bjzt=value;}
			get{return _bjzt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal VisionLeft
		{
			set{ _tj_zg=value;}
			get{return _tj_zg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal VisionRight
		{
			set{ _tj_xw=value;}
			get{return _tj_xw;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BloodTypeRating
		{
			set{ _tj_sxblb_pj=value;}
			get{return _tj_sxblb_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ElectrocardiogramRating
		{
			set{ _ddst_pj=value;}
			get{return _ddst_pj;}
		}
		/// <summary>
		/// BloodPressure1 and BloodPressure2 are decimals, unlike the byte SystolicBp and
		/// DiastolicBp. Values copied from these into the byte properties must be whole and within
		/// 0 to 255.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BloodPressure1
		{
			set{ _tj_xy1=value;}
			get{return _tj_xy1;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BloodPressure2
		{
			set{ _tj_xy2=value;}
			get{return _tj_xy2;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string LungFunction
		{
			set{ _tj_pxzf=value;}
			get{return _tj_pxzf;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string LymphNode
		{
			set{ _tj_lb=value;}
			get{return _tj_lb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Skeleton
		{
			set{ _tj_xk=value;}
			get{return _tj_xk;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Heart
		{
			set{ _tj_xin=value;}
			get{return _tj_xin;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Lungs
		{
			set{ _tj_fei=value;}
			get{return _tj_fei;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Liver
		{
			set{ _tj_gan=value;}
			get{return _tj_gan;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Spleen
		{
			set{ _tj_pi=value;}
			get{return _tj_pi;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Kidney
		{
			set{ _tj_jz=value;}
			get{return _tj_jz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Gastrointestinal
		{
			set{ _tj_wzsy=value;}
			get{return _tj_wzsy;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string NervousSystem
		{
			set{ _tj_szq=value;}
			get{return _tj_szq;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SkinExam
		{
			set{ _tj_gm=value;}
			get{return _tj_gm;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OtherExam
		{
			set{ _tj_qt=value;}
			get{return _tj_qt;}
		}
		/// <summary>
		/// BloodLeukocyte is a decimal that keeps its scale: 5.60m and 5.6m compare equal, but
		/// ToString gives "5.60" and "5.6". Display code sees the scale the caller stored.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BloodLeukocyte
		{
			set{ _tj_sbw=value;}
			get{return _tj_sbw;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal UrineProtein
		{
			set{ _tj_smsj=value;}
			get{return _tj_smsj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UrineRating
		{
			set{ _tj_yybl_pj=value;}
			get{return _tj_yybl_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BloodRecord
		{
			set{ _tj_jrsc=value;}
			get{return _tj_jrsc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamSummary
		{
			set{ _tj_bs=value;}
			get{return _tj_bs;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool EcgAbnormal
		{
			set{ _zkjc_sjxt=value;}
			get{return _zkjc_sjxt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OralAbnormalDetail
		{
			set{ _wg_kq_yc=value;}
			get{return _wg_kq_yc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OralDisease
		{
			set{ _wg_kq_kqjb=value;}
			get{return _wg_kq_kqjb;}
		}
		/// <summary>
		/// OralDenture is a byte property and accepts only 0 to 255. It starts from
		/// DefaultValueForByte.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte OralDenture
		{
			set{ _wg_kq_myyl=value;}
			get{return _wg_kq_myyl;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OralPlaqueAbnormal
		{
			set{ _wg_kq_cyyc=value;}
			get{return _wg_kq_cyyc;}
		}
		/// <summary>
		/// wg_ybj_slfy and wg_ybj_glyc keep their lowercase names on the wire. Under ordinal
		/// ordering they serialize after the PascalCase members.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string wg_ybj_slfy
		{
			set{ _wg_ybj_slfy=value;}
			get{return _wg_ybj_slfy;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string wg_ybj_glyc
		{
			set{ _wg_ybj_glyc=value;}
			get{return _wg_ybj_glyc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UltrasoundKidney
		{
			set{ _wg_ybj_slsc=value;}
			get{return _wg_ybj_slsc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UltrasoundOther
		{
			set{ _wg_ybj_ykjb=value;}
			get{return _wg_ybj_ykjb;}
		}
		/// <summary>
		/// The Thyroid and Kidney properties map to the four _wg_slsc_ pairs: each Type property is
		/// a string, each Size property a decimal. Each is set independently.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ThyroidLeftType
		{
			set{ _wg_slsc_sg_z_lb=value;}
			get{return _wg_slsc_sg_z_lb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal ThyroidLeftSize
		{
			set{ _wg_slsc_sg_z_sz=value;}
			get{return _wg_slsc_sg_z_sz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ThyroidRightType
		{
			set{ _wg_slsc_sg_y_lb=value;}
			get{return _wg_slsc_sg_y_lb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal ThyroidRightSize
		{
			set{ _wg_slsc_sg_y_sz=value;}
			get{return _wg_slsc_sg_y_sz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string KidneyLeftType
		{
			set{ _wg_slsc_ys_z_lb=value;}
			get{return _wg_slsc_ys_z_lb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal KidneyLeftSize
		{
			set{ _wg_slsc_ys_z_sz=value;}
			get{return _wg_slsc_ys_z_sz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string KidneyRightType
		{
			set{ _wg_slsc_ys_y_lb=value;}
			get{return _wg_slsc_ys_y_lb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal KidneyRightSize
		{
			set{ _wg_slsc_ys_y_sz=value;}
			get{return _wg_slsc_ys_y_sz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UltrasoundConclusion
		{
			set{ _wg_slsc_zdyj=value;}
			get{return _wg_slsc_zdyj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BreastHyperplasia
		{
			set{ _wg_ebh_tlza=value;}
			get{return _wg_ebh_tlza;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BreastDisease
		{
			set{ _wg_ebh_jb=value;}
			get{return _wg_ebh_jb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BreastLeftSize
		{
			set{ _wg_sl_zuo=value;}
			get{return _wg_sl_zuo;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BreastRightSize
		{
			set{ _wg_sl_you=value;}
			get{return _wg_sl_you;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EarLeft
		{
			set{ _wg_er_zuo=value;}
			get{return _wg_er_zuo;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EarRight
		{
			set{ _wg_er_you=value;}
			get{return _wg_er_you;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EarLeftAbnormal
		{
			set{ _wg_er_zuo_ycqk=value;}
			get{return _wg_er_zuo_ycqk;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EarRightAbnormal
		{
			set{ _wg_er_you_ycqk=value;}
			get{return _wg_er_you_ycqk;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HearingLeftResult
		{
			set{ _wg_tl_zuo=value;}
			get{return _wg_tl_zuo;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HearingRightResult
		{
			set{ _wg_tl_you=value;}
			get{return _wg_tl_you;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PathologyResult
		{
			set{ _wg_blxg=value;}
			get{return _wg_blxg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string NoseResult
		{
			set{ _wg_bi=value;}
			get{return _wg_bi;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EyeResult
		{
			set{ _wg_yan=value;}
			get{return _wg_yan;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CervixResult
		{
			set{ _wg_jzx=value;}
			get{return _wg_jzx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BreastResult
		{
			set{ _wg_btt=value;}
			get{return _wg_btt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string GynecologyOther
		{
			set{ _wg_qt=value;}
			get{return _wg_qt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string XrayFilm
		{
			set{ _tsjc_xgwp=value;}
			get{return _tsjc_xgwp;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string XrayChest
		{
			set{ _tsjc_xgxt=value;}
			get{return _tsjc_xgxt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CtScan
		{
			set{ _tsjc_xdt=value;}
			get{return _tsjc_xdt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Biopsy
		{
			set{ _tsjc_bc=value;}
			get{return _tsjc_bc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Tomography
		{
			set{ _tsjc_ct=value;}
			get{return _tsjc_ct;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OtherXray
		{
			set{ _tsjc_qtxg=value;}
			get{return _tsjc_qtxg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OtherScan
		{
			set{ _tsjc_qtjc=value;}
			get{return _tsjc_qtjc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgResult
		{
			set{ _tsjc_sjxt=value;}
			get{return _tsjc_sjxt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string RadiologyResult
		{
			set{ _tsjc_yy=value;}
			get{return _tsjc_yy;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PathologyFinding
		{
			set{ _tsjc_fy=value;}
			get{return _tsjc_fy;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TreatmentMeasures
		{
			set{ _tsjc_zlcs=value;}
			get{return _tsjc_zlcs;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgMethod
		{
			set{ _sjxt_msfs=value;}
			get{return _sjxt_msfs;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgLeadMethod
		{
			set{ _sjxt_ybfs=value;}
			get{return _sjxt_ybfs;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgSmallMethodNormal
		{
			set{ _sjxt_xjfs_zc=value;}
			get{return _sjxt_xjfs_zc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgSmallMethodAbnormal
		{
			set{ _sjxt_xjfs_yc=value;}
			get{return _sjxt_xjfs_yc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgPulseNormal
		{
			set{ _sjxt_bsz_zc=value;}
			get{return _sjxt_bsz_zc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgPulseAbnormal
		{
			set{ _sjxt_bsz_yc=value;}
			get{return _sjxt_bsz_yc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgRateNormalSize
		{
			set{ _sjxt_jzl_zc_sz=value;}
			get{return _sjxt_jzl_zc_sz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgRateNormalType
		{
			set{ _sjxt_jzl_zc_xz=value;}
			get{return _sjxt_jzl_zc_xz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgRateAbnormalSize
		{
			set{ _sjxt_jzl_yc_sz=value;}
			get{return _sjxt_jzl_yc_sz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgRateAbnormalType
		{
			set{ _sjxt_jzl_yc_xz=value;}
			get{return _sjxt_jzl_yc_xz;}
		}
		/// <summary>
		/// EcgFinding is a bool and EcgFindingSummary its text. Neither setter checks or clears the
		/// other.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool EcgFinding
		{
			set{ _sjfy=value;}
			get{return _sjfy;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgFindingSummary
		{
			set{ _sjfy_zk=value;}
			get{return _sjfy_zk;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExerciseRating
		{
			set{ _exlb_pj=value;}
			get{return _exlb_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EcgPositionRating
		{
			set{ _tj_dtpw=value;}
			get{return _tj_dtpw;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BiopsyNotice
		{
			set{ _tsjc_bc_kgj=value;}
			get{return _tsjc_bc_kgj;}
		}
		/// <summary>
		/// AgeSymptomDays is an int backed by _nl_jztl_yl. It is not bound to Age or AgeExtra,
		/// which are bytes.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public int AgeSymptomDays
		{
			set{ _nl_jztl_yl=value;}
			get{return _nl_jztl_yl;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string AgeSymptomText
		{
			set{ _nl_jztl_sznl=value;}
			get{return _nl_jztl_sznl;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TreatmentMethod
		{
			set{ _zlcs_ff=value;}
			get{return _zlcs_ff;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TreatmentDrugUsage
		{
			set{ _zlcs_ddst_yd=value;}
			get{return _zlcs_ddst_yd;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TreatmentDrugDose
		{
			set{ _zlcs_ddst_sh=value;}
			get{return _zlcs_ddst_sh;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TreatmentDrugCourse
		{
			set{ _zlcs_ddst_zl=value;}
			get{return _zlcs_ddst_zl;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TreatmentExerciseSummary
		{
			set{ _zlcs_exlb_zs=value;}
			get{return _zlcs_exlb_zs;}
		}
		/// <summary>
		/// TwoHourGlucose maps to _gwe, a bool; it starts false on a constructed record.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool TwoHourGlucose
		{
			set{ _gwe=value;}
			get{return _gwe;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool Ecg20x
		{
			set{ _sjxt_20x=value;}
			get{return _sjxt_20x;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TreatmentDrugMinimum
		{
			set{ _zlcs_ddst_mi=value;}
			get{return _zlcs_ddst_mi;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TreatmentDrugCurrent
		{
			set{ _zlcs_ddst_dq=value;}
			get{return _zlcs_ddst_dq;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DiagnosisCode
		{
			set{ _zd_glb=value;}
			get{return _zd_glb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DiagnosisDetail
		{
			set{ _zd_glb_hdqk=value;}
			get{return _zd_glb_hdqk;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DoctorDiagnosis
		{
			set{ _yszd=value;}
			get{return _yszd;}
		}
		/// <summary>
		/// Status exposes the byte _zt as is. Any caller may write any value from 0 to 255.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte Status
		{
			set{ _zt=value;}
			get{return _zt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UnitId
		{
			set{ _dwid=value;}
			get{return _dwid;}
		}
		/// <summary>
		/// ReportVersion is a DateTime, and equality between two records on it compares ticks only,
		/// ignoring Kind.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime ReportVersion
		{
			set{ _bbh=value;}
			get{return _bbh;}
		}
		/// <summary>
		/// CreatedDate and the other audit properties are plain fields. No setter here records the
		/// current time or the operator on its own.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime CreatedDate
		{
			set{ _cjrq=value;}
			get{return _cjrq;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CreatedByName
		{
			set{ _cjczyxm=value;}
			get{return _cjczyxm;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime UpdatedDate
		{
			set{ _gxrq=value;}
			get{return _gxrq;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UpdatedByName
		{
			set{ _gxczyxm=value;}
			get{return _gxczyxm;}
		}
		/// <summary>
		/// Setting DeletedDate, DeletedById or DeletedByName changes only that field. The rest of
		/// the record, including Status, is left untouched.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime DeletedDate
		{
			set{ _scrq=value;}
			get{return _scrq;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DeletedById
		{
			set{ _scczyid=value;}
			get{return _scczyid;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DeletedByName
		{
			set{ _scczyxm=value;}
			get{return _scczyxm;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CreatedMachineId
		{
			set{ _cjjqid=value;}
			get{return _cjjqid;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string MachineId
		{
			set{ _jqid=value;}
			get{return _jqid;}
		}
		/// <summary>
		/// SyncPending reads and writes _tb_ysc. Edits to other properties do not set it.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool SyncPending
		{
			set{ _tb_ysc=value;}
			get{return _tb_ysc;}
		}
		/// <summary>
		/// last_modified keeps its lowercase wire name. It is never updated by any other setter, so
		/// a caller that edits the record and wants this value current must assign it explicitly.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CreatedById
		{
			set{ _cjczyid=value;}
			get{return _cjczyid;}
		}
		/// <summary>
		/// BloodRoutine is a decimal backed by _hyjc_xss, separate from the short BloodSugar backed
		/// by _xss.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BloodRoutine
		{
			set{ _hyjc_xss=value;}
			get{return _hyjc_xss;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BloodRoutineRating
		{
			set{ _hyjc_xss_pj=value;}
			get{return _hyjc_xss_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamOpinion
		{
			set{ _tj_yj=value;}
			get{return _tj_yj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamDetail
		{
			set{ _tj_dh=value;}
			get{return _tj_dh;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamFollowUp
		{
			set{ _tj_fz=value;}
			get{return _tj_fz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamSuggestion
		{
			set{ _tj_jx=value;}
			get{return _tj_jx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamArrhythmia
		{
			set{ _tj_ari=value;}
			get{return _tj_ari;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamClinical
		{
			set{ _tj_lc=value;}
			get{return _tj_lc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamLabWorkflow
		{
			set{ _tj_lwf=value;}
			get{return _tj_lwf;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamQualifiedResult
		{
			set{ _tj_qx=value;}
			get{return _tj_qx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamScore
		{
			set{ _tj_pf=value;}
			get{return _tj_pf;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamOther
		{
			set{ _tj_xo=value;}
			get{return _tj_xo;}
		}
		/// <summary>
		/// ExamHeight, ExamWeight and ExamTemperature map to _tj_sg, _tj_tz and _tj_tw. They are
		/// not linked to Height, Weight or Temperature.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal ExamHeight
		{
			set{ _tj_sg=value;}
			get{return _tj_sg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal ExamWeight
		{
			set{ _tj_tz=value;}
			get{return _tj_tz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal ExamTemperature
		{
			set{ _tj_tw=value;}
			get{return _tj_tw;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamHeightRating
		{
			set{ _tj_sg_pj=value;}
			get{return _tj_sg_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamWeightRating
		{
			set{ _tj_tz_pj=value;}
			get{return _tj_tz_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamHeightWeightRating
		{
			set{ _tj_sgtz_pj=value;}
			get{return _tj_sgtz_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamTemperatureRating
		{
			set{ _tj_tw_pj=value;}
			get{return _tj_tw_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamExerciseRating
		{
			set{ _tj_exlb_pj=value;}
			get{return _tj_exlb_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamStatus
		{
			set{ _tj_zt=value;}
			get{return _tj_zt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamLoginRecord
		{
			set{ _tj_lgrh=value;}
			get{return _tj_lgrh;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamFrequency
		{
			set{ _tj_pl=value;}
			get{return _tj_pl;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamCategory
		{
			set{ _tj_fl=value;}
			get{return _tj_fl;}
		}
		/// <summary>
		/// tj_jxong is a lowercase wire name among PascalCase neighbours. Under ordinal ordering it
		/// serializes after the capitalised members.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string tj_jxong
		{
			set{ _tj_jxong=value;}
			get{return _tj_jxong;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamDisease
		{
			set{ _tj_jb=value;}
			get{return _tj_jb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamChestRecord
		{
			set{ _tj_fb=value;}
			get{return _tj_fb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamSpineRecord
		{
			set{ _tj_sz=value;}
			get{return _tj_sz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamFeeRecord
		{
			set{ _tj_fy=value;}
			get{return _tj_fy;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamRiskRecord
		{
			set{ _tj_fx=value;}
			get{return _tj_fx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamVisitRecord
		{
			set{ _tj_yg=value;}
			get{return _tj_yg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamCommunityRecord
		{
			set{ _tj_sq=value;}
			get{return _tj_sq;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamMedicalRecord
		{
			set{ _tj_ms=value;}
			get{return _tj_ms;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamBodyRecord
		{
			set{ _tj_bt=value;}
			get{return _tj_bt;}
		}
		/// <summary>
		/// HistoricalData is a bool that starts false. No other member reads it.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool HistoricalData
		{
			set{ _lssj=value;}
			get{return _lssj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BloodLipidTotal
		{
			set{ _fzjc_hxbjs=value;}
			get{return _fzjc_hxbjs;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BloodLipidLdl
		{
			set{ _fzjc_hxbyj=value;}
			get{return _fzjc_hxbyj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OtherLabTest
		{
			set{ _fzjc_qt=value;}
			get{return _fzjc_qt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BloodLipidTotalRating
		{
			set{ _fzjc_hxbjs_pj=value;}
			get{return _fzjc_hxbjs_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BloodLipidLdlRating
		{
			set{ _fzjc_hxbyj_pj=value;}
			get{return _fzjc_hxbyj_pj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SkinDetail
		{
			set{ _pf_mx=value;}
			get{return _pf_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string LeftEyeDetail
		{
			set{ _ywg_mx=value;}
			get{return _ywg_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string RightEyeDetail
		{
			set{ _ewg_mx=value;}
			get{return _ewg_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OralDetail
		{
			set{ _kq_mx=value;}
			get{return _kq_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BodyDetail
		{
			set{ _qb_mx=value;}
			get{return _qb_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CardiacDetail
		{
			set{ _sz_mx=value;}
			get{return _sz_mx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string SpineAbnormal
		{
			set{ _gmszq_yc=value;}
			get{return _gmszq_yc;}
		}
		/// <summary>
		/// Each Hepatitis flag has a companion count or detail property. A count stays as set even
		/// when its flag is false; for example, HepatitisFever false with HepatitisFeverCount 3 is
		/// storable.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool HepatitisB
		{
			set{ _hb_w=value;}
			get{return _hb_w;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool HepatitisFever
		{
			set{ _hb_fy=value;}
			get{return _hb_fy;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte HepatitisFeverCount
		{
			set{ _hb_fy_cs=value;}
			get{return _hb_fy_cs;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool HepatitisFlu
		{
			set{ _hb_fx=value;}
			get{return _hb_fx;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte HepatitisFluCount
		{
			set{ _hb_fx_cs=value;}
			get{return _hb_fx_cs;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool HepatitisSurgery
		{
			set{ _hb_ws=value;}
			get{return _hb_ws;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte HepatitisSurgeryCount
		{
			set{ _hb_ws_cs=value;}
			get{return _hb_ws_cs;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool HepatitisOther
		{
			set{ _hb_qt=value;}
			get{return _hb_qt;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HepatitisOtherDetail
		{
			set{ _hb_qt_mx=value;}
			get{return _hb_qt_mx;}
		}
		/// <summary>
		/// HygieneCondition is a byte, so 0 to 255 is its full range. Nothing maps the number to a
		/// meaning in this class.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte HygieneCondition
		{
			set{ _hltj=value;}
			get{return _hltj;}
		}
		/// <summary>
		/// fypg_mx keeps its lowercase name on the wire, while FunctionAssessment holds the related
		/// _fypg value under a PascalCase name.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string fypg_mx
		{
			set{ _fypg_mx=value;}
			get{return _fypg_mx;}
		}
		/// <summary>
		/// SensoryLeft and SensoryRight are decimals backed by _qx_dx1 and _qx_dx2, distinct from
		/// the string SensoryDetail.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal SensoryLeft
		{
			set{ _qx_dx1=value;}
			get{return _qx_dx1;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal SensoryRight
		{
			set{ _qx_dx2=value;}
			get{return _qx_dx2;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BreastDetail
		{
			set{ _bt_mx=value;}
			get{return _bt_mx;}
		}
		/// <summary>
		/// These three rating-6 properties are independent strings. They are not derived from the
		/// rating-1 or rating-2 values above.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightClinicalRating6
		{
			set{ _tz_lcpj6=value;}
			get{return _tz_lcpj6;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HeightWeightClinicalRating6
		{
			set{ _sgtz_lcpj6=value;}
			get{return _sgtz_lcpj6;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string WeightClinicalRating6
		{
			set{ _sc_lcpj6=value;}
			get{return _sc_lcpj6;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool HealthFileFollow
		{
			set{ _jkda_gf=value;}
			get{return _jkda_gf;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HealthFileTownName
		{
			set{ _jkda_sdmc=value;}
			get{return _jkda_sdmc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string HealthFileTown
		{
			set{ _jkda_sd=value;}
			get{return _jkda_sd;}
		}
		/// <summary>
		/// jkda_gfid keeps its lowercase wire name between PascalCase neighbours.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string jkda_gfid
		{
			set{ _jkda_gfid=value;}
			get{return _jkda_gfid;}
		}
		/// <summary>
		/// HealthFileStatus exposes the byte _jkda_sx; the permitted values are not constrained
		/// here.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte HealthFileStatus
		{
			set{ _jkda_sx=value;}
			get{return _jkda_sx;}
		}
		/// <summary>
		/// TelephoneFollowUp is a bool, and TelephoneFollowUpDate and TelephoneFollowUpUpdater are
		/// set separately. Setting the flag stamps neither.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool TelephoneFollowUp
		{
			set{ _dhsf=value;}
			get{return _dhsf;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string RoutineBloodResult
		{
			set{ _hyjc_xcg=value;}
			get{return _hyjc_xcg;}
		}
		/// <summary>
		/// hyjc_wlys is a bool with a lowercase wire name. It shares no storage with fzjc_wlys_jg
		/// or fzjc_wlys_wb.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool hyjc_wlys
		{
			set{ _hyjc_wlys=value;}
			get{return _hyjc_wlys;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool HealthCheckRecorded
		{
			set{ _jw_jkjc_ysc=value;}
			get{return _jw_jkjc_ysc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Note
		{
			set{ _bz=value;}
			get{return _bz;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamAbnormalNote
		{
			set{ _kgjsc_yc=value;}
			get{return _kgjsc_yc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime TelephoneFollowUpDate
		{
			set{ _dhsf_sj=value;}
			get{return _dhsf_sj;}
		}
		/// <summary>
		/// lrdwid keeps its lowercase wire name, while EnteredUnitName beside it is PascalCase.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string lrdwid
		{
			set{ _lrdwid=value;}
			get{return _lrdwid;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EnteredUnitName
		{
			set{ _lrdwmc=value;}
			get{return _lrdwmc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EnteredById
		{
			set{ _lrczyid=value;}
			get{return _lrczyid;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EnteredByName
		{
			set{ _lrczyxm=value;}
			get{return _lrczyxm;}
		}
		/// <summary>
		/// BloodTestDone through AuxiliaryTestAbnormal map to the _fzjc_ bools. Each done/abnormal
		/// pair is independent, so an abnormal flag can be true while its done flag is false.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool BloodTestDone
		{
			set{ _fzjc_hyjc=value;}
			get{return _fzjc_hyjc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool ImagingTestDone
		{
			set{ _fzjc_yxjc=value;}
			get{return _fzjc_yxjc;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool RoutineTestDone
		{
			set{ _fzjc_xcg=value;}
			get{return _fzjc_xcg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool RoutineTestAbnormal
		{
			set{ _fzjc_xcg_wb=value;}
			get{return _fzjc_xcg_wb;}
		}
		/// <summary>
		/// fzjc_wlys_wb is a bool with a lowercase wire name that sorts after all PascalCase
		/// members.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool fzjc_wlys_wb
		{
			set{ _fzjc_wlys_wb=value;}
			get{return _fzjc_wlys_wb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool AuxiliaryTestDone
		{
			set{ _fzjc_kgj=value;}
			get{return _fzjc_kgj;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool UrineTestAbnormal
		{
			set{ _fzjc_gmd_wb=value;}
			get{return _fzjc_gmd_wb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool AuxiliaryTestAbnormal
		{
			set{ _fzjc_kgj_wb=value;}
			get{return _fzjc_kgj_wb;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ChestDetail
		{
			set{ _fb_mx=value;}
			get{return _fb_mx;}
		}
		/// <summary>
		/// BloodVitaminD is a decimal, and BloodVitaminDResult holds separate text that is never
		/// computed from it.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BloodVitaminD
		{
			set{ _hyjc_vd=value;}
			get{return _hyjc_vd;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BloodVitaminDResult
		{
			set{ _hyjc_vd_jg=value;}
			get{return _hyjc_vd_jg;}
		}
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TelephoneFollowUpUpdater
		{
			set{ _dhsf_gxr=value;}
			get{return _dhsf_gxr;}
		}
		/// <summary>
		/// EnteredBy is backed by _lrr and is independent of EnteredById and EnteredByName. Its
		/// position at the end of the class has no effect on serialization order, which is
		/// alphabetical by ordinal name.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EnteredBy
		{
			set{ _lrr=value;}
			get{return _lrr;}
		}
		#endregion
	}
}
