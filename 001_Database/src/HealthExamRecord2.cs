/*
 * Holds one record's values as a flat set of private backing fields, each exposed through a
 * get/set property marked for WCF data contract serialization so the object can move between
 * processes under fixed element names. Nothing in the type computes, validates or links values:
 * every setter stores what it is given, including null, and every getter returns the stored field
 * unchanged. A constructed instance starts from string.Empty, false, or members of
 * eroStandComm.DefaultValue. The wire contract is set by the attribute names, not by the C#
 * property names, and that contract is what the other side must match.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// The contract name and namespace given here, not the class name, identify the type in
    /// serialized data. A peer must use the same pair to deserialize it, so renaming the class
    /// changes nothing on the wire, but changing either attribute argument stops existing payloads
    /// from matching.
    /// </summary>
    [DataContract(Name = "sj_hjyy_bsxwv", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class HealthExamRecord2
    {
        /// <summary>
        /// Only this constructor path runs the field initializers below. DataContractSerializer
        /// creates instances without calling any constructor, so after deserialization every field
        /// the payload omits keeps its CLR default (null string, DateTime.MinValue, 0, false)
        /// rather than the initial value written here.
        /// </summary>
        public HealthExamRecord2() { }
        #region Model
        /// <summary>
        /// Key fields of the record: _yhid, _sjid, _daid and _grid are plain strings with no format
        /// check, so any value, including an empty one, is accepted and round-trips unchanged.
        /// </summary>
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _daid = string.Empty;
        /// <summary>
        /// _jclx is independent of _szqjclx declared further down; both are free-form strings and
        /// the type never derives one from the other.
        /// </summary>
        private string _jclx = string.Empty;
        private string _grid = string.Empty;
        /// <summary>
        /// Fields ending in _qt sit next to a base field with the same stem. The code keeps them as
        /// independent strings: setting the base field never clears or fills its _qt companion, and
        /// the reverse also holds.
        /// </summary>
        private string _fkjb = string.Empty;
        private string _fkjb_qt = string.Empty;
        /// <summary>
        /// The same base-plus-_qt layout repeats for _fyyw, _zsym and _bycs; an empty base field
        /// with a non-empty _qt companion can be stored, because no setter cross-checks the two.
        /// </summary>
        private string _fyyw = string.Empty;
        private string _fyyw_qt = string.Empty;
        private string _zsym = string.Empty;
        private string _zsym_qt = string.Empty;
        private string _bycs = string.Empty;
        private string _bycs_qt = string.Empty;
        /// <summary>
        /// _cxsj is a string although _tysj beside it is a DateTime, so its format is whatever the
        /// caller stores and no parsing happens in this type.
        /// </summary>
        private string _cxsj = string.Empty;
        private string _tybycs = string.Empty;
        /// <summary>
        /// Date fields start from eroStandComm.DefaultValue.DefaultValueForNullDate instead of
        /// being nullable. Code that reads them has to compare against that same member to detect
        /// "no date", and a date deliberately set to that value cannot be told apart from one never
        /// set.
        /// </summary>
        private DateTime _tysj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _qfyxzm and _qfsj form a string-and-date pair; either one can be set without the other.
        /// </summary>
        private string _qfyxzm = string.Empty;
        private DateTime _qfsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The fields behind BirthCount, PregnancyTotal, PregnancyLive, DeliveryCount and
        /// DeliveryDetail are strings, not integers, so arithmetic on them needs parsing by the
        /// caller, and an empty string is their state right after construction.
        /// </summary>
        private string _cc = string.Empty;
        private string _jq = string.Empty;
        private string _jq2 = string.Empty;
        private string _zq = string.Empty;
        private string _zq2 = string.Empty;
        /// <summary>
        /// _sfgl is a string, not a bool, so any text can be stored in it and no true/false rule
        /// applies.
        /// </summary>
        private string _sfgl = string.Empty;
        /// <summary>
        /// _mcyj, and _mcfmrq three lines below, use the same null-date sentinel as the other
        /// DateTime fields.
        /// </summary>
        private DateTime _mcyj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yuejl = string.Empty;
        private string _tj = string.Empty;
        private DateTime _mcfmrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _cjhy through _rglc are all strings; their properties do no numeric validation, so a
        /// value such as "-1" or "abc" is kept exactly as given.
        /// </summary>
        private string _cjhy = string.Empty;
        private string _hycs = string.Empty;
        private string _hccs = string.Empty;
        private string _zyhc = string.Empty;
        private string _zc = string.Empty;
        private string _stsc = string.Empty;
        private string _zrlc = string.Empty;
        private string _rglc = string.Empty;
        /// <summary>
        /// _blrs_qt is declared before _blrs_cs, the reverse of the base-then-_qt order used
        /// elsewhere; declaration order has no effect, because serialization order comes from
        /// member names.
        /// </summary>
        private string _blrs_qt = string.Empty;
        private string _blrs_cs = string.Empty;
        private string _jwhys = string.Empty;
        private string _zns = string.Empty;
        private string _znstqk = string.Empty;
        /// <summary>
        /// _jbmc, _rsjb and _qtrsjb are three unrelated strings as far as this code goes; none is
        /// filled from another.
        /// </summary>
        private string _jbmc = string.Empty;
        private string _rsjb = string.Empty;
        private string _qtrsjb = string.Empty;
        /// <summary>
        /// _pgc pairs with the date _pgcrq; a grade string can be present while the date still
        /// holds the sentinel, and the reverse is also possible.
        /// </summary>
        private string _pgc = string.Empty;
        private DateTime _pgcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _fmqxe, _qxe_mx and _qxebz share the qxe stem but are stored and exposed independently.
        /// </summary>
        private string _fmqxe = string.Empty;
        private string _qxe_mx = string.Empty;
        private string _qxebz = string.Empty;
        private string _jsrl = string.Empty;
        private string _yssc = string.Empty;
        private string _sysrsh = string.Empty;
        /// <summary>
        /// _xy and _xyzs are strings and are separate from the byte fields _xy1 and _xy2 further
        /// down; assigning one kind does not update the other.
        /// </summary>
        private string _xy = string.Empty;
        private string _xyzs = string.Empty;
        private string _bdxy = string.Empty;
        private string _bdxyfz = string.Empty;
        private string _yj = string.Empty;
        private string _yjl = string.Empty;
        /// <summary>
        /// _sydp, _dpmc and _kc are plain strings; no setter ties _dpmc to a particular value of
        /// _sydp.
        /// </summary>
        private string _sydp = string.Empty;
        private string _dpmc = string.Empty;
        private string _kc = string.Empty;
        private string _yycx = string.Empty;
        /// <summary>
        /// _hjys and its _qt companion follow the base-plus-other layout used above.
        /// </summary>
        private string _hjys = string.Empty;
        private string _hjys_qt = string.Empty;
        private string _gzyl = string.Empty;
        private string _tsgx = string.Empty;
        private string _jjyl = string.Empty;
        private string _hyzb = string.Empty;
        /// <summary>
        /// _sg, _tz and _tzzs are strings; the class does not compute _tzzs from _sg and _tz, so a
        /// stored index can disagree with the stored height and weight.
        /// </summary>
        private string _sg = string.Empty;
        private string _tz = string.Empty;
        private string _tzzs = string.Empty;
        /// <summary>
        /// _xy1 and _xy2 are bytes starting from eroStandComm.DefaultValue.DefaultValueForByte, so
        /// they hold only 0 to 255. An int passed to their properties needs an explicit cast, and
        /// an unchecked cast wraps: (byte)300 yields 44.
        /// </summary>
        private byte _xy1 = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _xy2 = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// From here the fields mostly come in pairs, a base string and one with the _yc suffix;
        /// each member of a pair is set and read on its own, with no rule linking them.
        /// </summary>
        private string _jszt = string.Empty;
        private string _jszt_yc = string.Empty;
        private string _tstt = string.Empty;
        private string _tstt_yc = string.Empty;
        private string _wg = string.Empty;
        private string _wg_yc = string.Empty;
        private string _tsmr = string.Empty;
        private string _tsmr_yc = string.Empty;
        private string _pf = string.Empty;
        private string _pf_yc = string.Empty;
        private string _jzx = string.Empty;
        private string _jzx_yc = string.Empty;
        private string _zy = string.Empty;
        private string _zy_yc = string.Empty;
        private string _fei = string.Empty;
        private string _fei_yc = string.Empty;
        private string _gan = string.Empty;
        private string _gan_yc = string.Empty;
        private string _szjz = string.Empty;
        private string _szjz_yc = string.Empty;
        /// <summary>
        /// _zl, _bsnl and _xn have no _yc companion, unlike the pairs around them.
        /// </summary>
        private string _zl = string.Empty;
        private string _bsnl = string.Empty;
        private string _xn = string.Empty;
        /// <summary>
        /// _xl is a byte with the same 0 to 255 range as _xy1. DataContractSerializer writes it as
        /// xs:unsignedByte, so an incoming value above 255 makes deserialization throw rather than
        /// truncate.
        /// </summary>
        private byte _xl = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _slz = string.Empty;
        private string _sly = string.Empty;
        /// <summary>
        /// The four _gc_ fields are separate strings with a shared prefix; the prefix only groups
        /// names and creates no object.
        /// </summary>
        private string _gc_wy = string.Empty;
        private string _gc_fmw = string.Empty;
        private string _gc_zg = string.Empty;
        private string _gc_fj = string.Empty;
        /// <summary>
        /// The _ydjc_ block works the same way: each field is an independent string behind its own
        /// property.
        /// </summary>
        private string _ydjc_wy = string.Empty;
        private string _ydjc_yd = string.Empty;
        private string _ydjc_zg = string.Empty;
        private string _ydjc_gj = string.Empty;
        private string _ydjc_szdjx = string.Empty;
        /// <summary>
        /// _szdzl sits inside the _ydjc_ block but has no prefix; its data member name is likewise
        /// just "szdzl".
        /// </summary>
        private string _szdzl = string.Empty;
        private string _ydjc_fj = string.Empty;
        private string _ydjc_ym = string.Empty;
        /// <summary>
        /// _rfqk and _rfqk_yc are a base/_yc pair, separate from the four _rf_ fields declared near
        /// the end.
        /// </summary>
        private string _rfqk = string.Empty;
        private string _rfqk_yc = string.Empty;
        /// <summary>
        /// _jcjg and _jcjg_qt follow the base-plus-_qt pattern.
        /// </summary>
        private string _jcjg = string.Empty;
        private string _jcjg_qt = string.Empty;
        private string _hqwszx = string.Empty;
        private string _zxzdjg = string.Empty;
        private string _yxyj = string.Empty;
        /// <summary>
        /// _jcrq, _jcjgid, _jcjgmc, _jcysid and _jcys form the unprefixed inspection set. The
        /// prefixed bsxw_, tgjc_, fkjc_, hyjc_ and bc_ sets below are stored separately and never
        /// copied from it.
        /// </summary>
        private DateTime _jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _jcjgid = string.Empty;
        private string _jcjgmc = string.Empty;
        private string _jcysid = string.Empty;
        private string _jcys = string.Empty;
        /// <summary>
        /// _zz, _zzjgid, _zzjgmc and the date _zzrq are another id/name/date style group,
        /// independent of the inspection set.
        /// </summary>
        private string _zz = string.Empty;
        private string _zzjgid = string.Empty;
        private string _zzjgmc = string.Empty;
        private DateTime _zzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _yyrq is a standalone date with the usual sentinel default.
        /// </summary>
        private DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _xsxb = string.Empty;
        private string _nqjgr = string.Empty;
        private string _dcgr = string.Empty;
        private string _qjd = string.Empty;
        private string _axwsy = string.Empty;
        private string _ph = string.Empty;
        private string _lqjsc = string.Empty;
        private string _syyytsc = string.Empty;
        /// <summary>
        /// Decimal fields start from eroStandComm.DefaultValue.DefaultValueForDecimal. Decimal is a
        /// value type, so these can never be null, and a missing result can be recognised only by
        /// comparing against that member, or against 0 after deserialization, where initializers do
        /// not run.
        /// </summary>
        private decimal _xhdb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _hxb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _xxb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _bxb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// _dhxbbl through _zxxlxbbl are strings even though the neighbouring blood values are
        /// decimals; the type converts none of them.
        /// </summary>
        private string _dhxbbl = string.Empty;
        private string _lbxbbl = string.Empty;
        private string _sjxlxbbl = string.Empty;
        private string _ssxlxbbl = string.Empty;
        private string _zxxlxbbl = string.Empty;
        /// <summary>
        /// _abo and _rh are plain strings; no check limits them to particular values.
        /// </summary>
        private string _abo = string.Empty;
        private string _rh = string.Empty;
        /// <summary>
        /// _xt is a decimal like the four above it and uses the same decimal default.
        /// </summary>
        private decimal _xt = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// The five _hb fields are strings; three of their properties further down use unnamed
        /// DataMember attributes, so their wire names depend on the property names.
        /// </summary>
        private string _hbsag = string.Empty;
        private string _hbsab = string.Empty;
        private string _hbeag = string.Empty;
        private string _hbeab = string.Empty;
        private string _hbcab = string.Empty;
        /// <summary>
        /// _gbzam, _jg and _cjzxjs are decimals sharing the decimal default; the class holds no
        /// units or ranges for them.
        /// </summary>
        private decimal _gbzam = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _jg = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _cjzxjs = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// _hivsc through _gxtigm are strings; _gxtigg and _gxtigm are exposed under their own
        /// lowercase property names.
        /// </summary>
        private string _hivsc = string.Empty;
        private string _fzbdigg = string.Empty;
        private string _mdlxt = string.Empty;
        private string _jxbbdigg = string.Empty;
        private string _jxbbdigm = string.Empty;
        private string _gxtigg = string.Empty;
        private string _gxtigm = string.Empty;
        /// <summary>
        /// Each prefixed group keeps its own examiner id, examiner name and date; bsxw_ also
        /// carries organisation id and name, while the tgjc_ and fkjc_ groups below carry no
        /// organisation fields.
        /// </summary>
        private string _bsxw_jcysid = string.Empty;
        private string _bsxw_jcys = string.Empty;
        private DateTime _bsxw_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _bsxw_jcjgid = string.Empty;
        private string _bsxw_jcjg = string.Empty;
        private string _tgjc_jcysid = string.Empty;
        private string _tgjc_jcys = string.Empty;
        private DateTime _tgjc_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The fkjc_ group mirrors tgjc_: id, name and date only, with no organisation fields.
        /// </summary>
        private string _fkjc_jcysid = string.Empty;
        private string _fkjc_jcys = string.Empty;
        private DateTime _fkjc_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The hyjc_ group names its id field _hyjc_ysid, leaving out the "jc" used in the other
        /// groups' _jcysid fields; its property and data member are spelled hyjc_ysid as well.
        /// </summary>
        private string _hyjc_ysid = string.Empty;
        private string _hyjc_jcys = string.Empty;
        private string _hyjc_jcjgid = string.Empty;
        private string _hyjc_jcjgmc = string.Empty;

        /// <summary>
        /// _hyjc_jcrq stands apart from the rest of its group by a blank line but belongs to the
        /// same hyjc_ set and uses the null-date sentinel.
        /// </summary>
        private DateTime _hyjc_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _bcjcjg, _jjyy, _ycms and _bcbz are free-text strings set independently of the _bc_
        /// inspection fields that follow.
        /// </summary>
        private string _bcjcjg = string.Empty;
        private string _jjyy = string.Empty;
        private string _ycms = string.Empty;
        private string _bcbz = string.Empty;
        /// <summary>
        /// The _bc_ fields repeat the inspection set for the supplementary block and add a number
        /// string, _bc_jcdh, that no other block has.
        /// </summary>
        private string _bc_jcdh = string.Empty;
        private DateTime _bc_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _bc_jcjgid = string.Empty;
        /// <summary>
        /// The field and data member are spelled _bc_jcjmc / "bc_jcjmc", not bc_jcjgmc; code that
        /// matches names by pattern has to use that spelling.
        /// </summary>
        private string _bc_jcjmc = string.Empty;
        private string _bc_jcysid = string.Empty;
        private string _bc_jcys = string.Empty;
        /// <summary>
        /// _xygx through _jqhps are history-style strings; _sss and _sss_sm pair with the date
        /// _sss_ssrq declared much later, and nothing keeps them in step.
        /// </summary>
        private string _xygx = string.Empty;
        private string _jws = string.Empty;
        private string _xbs = string.Empty;
        private string _qksm = string.Empty;
        private string _sss = string.Empty;
        private string _sss_sm = string.Empty;
        private string _jzycs = string.Empty;
        private string _ycshzgx = string.Empty;
        private string _jqhps = string.Empty;
        /// <summary>
        /// The base/_yc pairs resume here and run through _jsjb_yc.
        /// </summary>
        private string _xbts = string.Empty;
        private string _xbts_yc = string.Empty;
        private string _kyfjh = string.Empty;
        private string _kyfjh_yc = string.Empty;
        private string _ncg = string.Empty;
        private string _ncg_yc = string.Empty;
        private string _xcg = string.Empty;
        private string _xcg_yc = string.Empty;
        /// <summary>
        /// The base field is _dzh_px, but its companion is _dzhpx_yc, without the inner underscore;
        /// both the field and the data member "dzhpx_yc" use that spelling.
        /// </summary>
        private string _dzh_px = string.Empty;
        private string _dzhpx_yc = string.Empty;
        private string _zam = string.Empty;
        private string _zam_yc = string.Empty;
        private string _lqjjc = string.Empty;
        private string _lqjjc_yc = string.Empty;
        private string _jsjb = string.Empty;
        private string _jsjb_yc = string.Empty;
        /// <summary>
        /// _mdzx/_mdscjg and _hivzx/_hivscjg are two string pairs; the second pair is separate from
        /// the earlier _hivsc field.
        /// </summary>
        private string _mdzx = string.Empty;
        private string _mdscjg = string.Empty;
        private string _hivzx = string.Empty;
        private string _hivscjg = string.Empty;
        /// <summary>
        /// The _yg fields are independent result strings; only _ygbmky has both a _zx and a _jg
        /// member.
        /// </summary>
        private string _ygbmky_zx = string.Empty;
        private string _ygbmky_jg = string.Empty;
        private string _ygbmkt_jg = string.Empty;
        private string _ygeky_jg = string.Empty;
        private string _ygykt_jg = string.Empty;
        private string _yghxktjg = string.Empty;
        private string _ygbmxdz = string.Empty;
        /// <summary>
        /// _ydfwm and _chb each have a companion field (_yc and _qt respectively) under the same
        /// no-cross-check rule.
        /// </summary>
        private string _ydfwm = string.Empty;
        private string _ydfwm_yc = string.Empty;
        private string _kycxjb = string.Empty;
        private string _qtjcyc = string.Empty;
        private string _chb = string.Empty;
        private string _chb_qt = string.Empty;
        /// <summary>
        /// Three audit groups follow, each holding a date plus an operator id and name: creation
        /// (cj), update (gx) and upload (sc), going by their property names. Nothing in this class
        /// stamps them, so the code that saves the record must fill them.
        /// </summary>
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm = string.Empty;
        private string _cjczyid = string.Empty;
        private DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private string _gxczyid = string.Empty;
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        /// <summary>
        /// _zt is a byte, so any status code stored in it must fit in 0 to 255; its initial value
        /// comes from DefaultValueForByte.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// _dwid is a plain string with no link to the organisation ids above.
        /// </summary>
        private string _dwid = string.Empty;
        /// <summary>
        /// _last_modified sits outside the audit groups; it is a plain DateTime with the sentinel
        /// default, and no setter updates it when other fields change, so it changes only when
        /// assigned directly.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Five _hqbj flags, one per section prefix plus _jcxx_hqbj; they start false and are
        /// changed only through their properties, which the region below exposes.
        /// </summary>
        private bool _bsxw_hqbj = false;
        private bool _tgjc_hqbj = false;
        private bool _fkjc_hqbj = false;
        private bool _sysjc_hqbj = false;
        private bool _jcxx_hqbj = false;

        /// <summary>
        /// Five _yqys flags; _fkbcjc_yqys has no matching _hqbj flag, so the two flag sets do not
        /// line up one-to-one.
        /// </summary>
        private bool _bsxw_yqys = false;
        private bool _tgjc_yqys = false;
        private bool _fkjc_yqys = false;
        private bool _fkbcjc_yqys = false;
        private bool _sysjc_yqys = false;

        /// <summary>
        /// _jws_jbmc, the int _jws_jsjb_fbcs and the date _jws_jsjb_fbrq extend the _jws history
        /// string but are stored and exposed separately from it.
        /// </summary>
        private string _jws_jbmc = string.Empty;
        private int _jws_jsjb_fbcs = eroStandComm.DefaultValue.DefaultValueForInt;
        private DateTime _jws_jsjb_fbrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// _shsynl is a string; _sss_ssrq next to it is the date for the _sss fields declared
        /// earlier.
        /// </summary>
        private string _shsynl = string.Empty;
        private DateTime _sss_ssrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// _zn_n and _zn_v are ints initialised from DefaultValueForInt; after deserialization, a
        /// payload without them leaves 0 instead.
        /// </summary>
        private int _zn_n = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zn_v = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// _ycxjb_zn here and _ycxjb_zn_mc further down are two independent strings sharing a stem.
        /// </summary>
        private string _ycxjb_zn = string.Empty;
        private string _xygx_qt = string.Empty;

        /// <summary>
        /// _fg_z/_fg_y and their _yc companions form two base/_yc pairs, one per side, each set on
        /// its own.
        /// </summary>
        private string _fg_z = string.Empty;

        private string _fg_z_yc = string.Empty;

        private string _fg_y = string.Empty;

        private string _fg_y_yc = string.Empty;

        /// <summary>
        /// _gwz/_gwy and _jsjmqz_z/_jsjmqz_y are left/right string pairs with no _yc companions.
        /// </summary>
        private string _gwz = string.Empty;
        private string _gwy = string.Empty;
        private string _jsjmqz_z = string.Empty;
        private string _jsjmqz_y = string.Empty;
        /// <summary>
        /// _jbzd and _bcbs are plain strings; _bcbs is unrelated to the earlier _bcbz.
        /// </summary>
        private string _jbzd = string.Empty;
        private string _bcbs = string.Empty;

        /// <summary>
        /// _jyb_jcjy, _jyjcxm and _jyjc_td are separate strings, each behind its own property.
        /// </summary>
        private string _jyb_jcjy = string.Empty;

        private string _jyjcxm = string.Empty;

        private string _jyjc_td = string.Empty;

        private string _ycxjb_zn_mc = string.Empty;

        /// <summary>
        /// The four _rf_ fields are two left/right base/_yc pairs, separate from the earlier _rfqk
        /// pair.
        /// </summary>
        private string _rf_z = string.Empty;
        private string _rf_z_yc = string.Empty;
        private string _rf_y = string.Empty;
        private string _rf_y_yc = string.Empty;

        /// <summary>
        /// Unlike the fields above, _szqjclx is declared directly beside its property; position has
        /// no effect on behaviour or serialization.
        /// </summary>
        private string _szqjclx = string.Empty;
        /// <summary>
        /// Each property below is a thin wrapper: the setter stores the value unchanged, including
        /// null, and the getter returns the field. The DataMember Name, here "szqjclx", is the
        /// element name in serialized data, so the C# property can be renamed freely as long as the
        /// Name argument stays the same.
        /// </summary>
        [DataMember(Name = "szqjclx")]
        public string RegularCheckType
        {
            set { _szqjclx = value; }
            get { return _szqjclx; }
        }

        /// <summary>
        /// The left and right values and their _yc companions sit in four separate members; nothing
        /// keeps a side's _yc value empty while its base value is empty.
        /// </summary>
        [DataMember(Name = "rf_z")]
        public string LeftBreastExam
        {
            set { _rf_z = value; }
            get { return _rf_z; }
        }

        [DataMember(Name = "rf_z_yc")]
        public string LeftBreastExamAbnormal
        {
            set { _rf_z_yc = value; }
            get { return _rf_z_yc; }
        }

        [DataMember(Name = "rf_y")]
        public string RightBreastExam
        {
            set { _rf_y = value; }
            get { return _rf_y; }
        }

        [DataMember(Name = "rf_y_yc")]
        public string RightBreastExamAbnormal
        {
            set { _rf_y_yc = value; }
            get { return _rf_y_yc; }
        }
        /// <summary>
        /// Exposes _ycxjb_zn_mc under "ycxjb_zn_mc"; it is not filled from AbnormalChronicDisease.
        /// </summary>
        [DataMember(Name = "ycxjb_zn_mc")]
        public string AbnormalChronicName
        {
            set { _ycxjb_zn_mc = value; }
            get { return _ycxjb_zn_mc; }
        }

        /// <summary>
        /// LabTestDetail and LabTestItem below each map one string field with no shared logic.
        /// </summary>
        [DataMember(Name = "jyjc_td")]
        public string LabTestDetail
        {
            set { _jyjc_td = value; }
            get { return _jyjc_td; }
        }

        [DataMember(Name = "jyjcxm")]
        public string LabTestItem
        {
            set { _jyjcxm = value; }
            get { return _jyjcxm; }
        }

        /// <summary>
        /// LabTechnician wraps _jyb_jcjy; the data member name keeps the field's stem.
        /// </summary>
        [DataMember(Name = "jyb_jcjy")]
        public string LabTechnician
        {
            set { _jyb_jcjy = value; }
            get { return _jyb_jcjy; }
        }

        [DataMember(Name = "bcbs")]
        public string SupplementalMethod
        {
            set { _bcbs = value; }
            get { return _bcbs; }
        }

        [DataMember(Name = "jbzd")]
        public string DiseaseCode
        {
            set { _jbzd = value; }
            get { return _jbzd; }
        }

        /// <summary>
        /// The two hearing members are listed right before left here, but that order affects
        /// nothing, since serialization sorts by name.
        /// </summary>
        [DataMember(Name = "jsjmqz_y")]
        public string RightHearingTest
        {
            set { _jsjmqz_y = value; }
            get { return _jsjmqz_y; }
        }

        [DataMember(Name = "jsjmqz_z")]
        public string LeftHearingTest
        {
            set { _jsjmqz_z = value; }
            get { return _jsjmqz_z; }
        }

        [DataMember(Name = "gwy")]
        public string RightEar
        {
            set { _gwy = value; }
            get { return _gwy; }
        }

        [DataMember(Name = "gwz")]
        public string LeftEar
        {
            set { _gwz = value; }
            get { return _gwz; }
        }

        /// <summary>
        /// The four visual-acuity members are separate; setting RightVisualAcuity leaves
        /// RightVisualAcuityAbnormal as it was.
        /// </summary>
        [DataMember(Name = "fg_y_yc")]
        public string RightVisualAcuityAbnormal
        {
            set { _fg_y_yc = value; }
            get { return _fg_y_yc; }
        }

        [DataMember(Name = "fg_y")]
        public string RightVisualAcuity
        {
            set { _fg_y = value; }
            get { return _fg_y; }
        }

        [DataMember(Name = "fg_z_yc")]
        public string LeftVisualAcuityAbnormal
        {
            set { _fg_z_yc = value; }
            get { return _fg_z_yc; }
        }

        [DataMember(Name = "fg_z")]
        public string LeftVisualAcuity
        {
            set { _fg_z = value; }
            get { return _fg_z; }
        }
        /// <summary>
        /// ComplicationOther is the _qt companion of ComplicationNote and is set independently.
        /// </summary>
        [DataMember(Name = "xygx_qt")]
        public string ComplicationOther
        {
            set { _xygx_qt = value; }
            get { return _xygx_qt; }
        }
        [DataMember(Name = "ycxjb_zn")]
        public string AbnormalChronicDisease
        {
            set { _ycxjb_zn = value; }
            get { return _ycxjb_zn; }
        }
        /// <summary>
        /// Int members serialize as xs:int. The initial value comes from DefaultValueForInt, but a
        /// deserialized instance whose payload lacks "zn_v" holds 0, because no constructor or
        /// initializer runs.
        /// </summary>
        [DataMember(Name = "zn_v")]
        public int ChronicValue
        {
            set { _zn_v = value; }
            get { return _zn_v; }
        }
        [DataMember(Name = "zn_n")]
        public int ChronicCount
        {
            set { _zn_n = value; }
            get { return _zn_n; }
        }

        /// <summary>
        /// DateTime members serialize with their DateTimeKind: a local value carries an offset, an
        /// Unspecified one carries none, and the class does not normalise kinds.
        /// </summary>
        [DataMember(Name = "sss_ssrq")]
        public DateTime OperationDate
        {
            set { _sss_ssrq = value; }
            get { return _sss_ssrq; }
        }
        [DataMember(Name = "shsynl")]
        public string LifeStyleNote
        {
            set { _shsynl = value; }
            get { return _shsynl; }
        }

        /// <summary>
        /// PastDiseaseCount is an int and PastDiseaseDate a DateTime; they are not derived from
        /// PastHistory or PastDiseaseName.
        /// </summary>
        [DataMember(Name = "jws_jsjb_fbcs")]
        public int PastDiseaseCount
        {
            set { _jws_jsjb_fbcs = value; }
            get { return _jws_jsjb_fbcs; }
        }
        [DataMember(Name = "jws_jsjb_fbrq")]
        public DateTime PastDiseaseDate
        {
            set { _jws_jsjb_fbrq = value; }
            get { return _jws_jsjb_fbrq; }
        }

        [DataMember(Name = "jws_jbmc")]
        public string PastDiseaseName
        {
            set { _jws_jbmc = value; }
            get { return _jws_jbmc; }
        }

        #region 上传校验标记字段
        /// <summary>
        /// Bool members serialize as xs:boolean. EmitDefaultValue is left at true, so every flag is
        /// written even when false.
        /// </summary>
        [DataMember(Name = "bsxw_hqbj")]
        public bool BsxwRetrievedFlag
        {
            set { _bsxw_hqbj = value; }
            get { return _bsxw_hqbj; }
        }
        [DataMember(Name = "tgjc_hqbj")]
        public bool TgjcRetrievedFlag
        {
            set { _tgjc_hqbj = value; }
            get { return _tgjc_hqbj; }
        }
        [DataMember(Name = "fkjc_hqbj")]
        public bool FkjcRetrievedFlag
        {
            set { _fkjc_hqbj = value; }
            get { return _fkjc_hqbj; }
        }
        [DataMember(Name = "sysjc_hqbj")]
        public bool SysjcRetrievedFlag
        {
            set { _sysjc_hqbj = value; }
            get { return _sysjc_hqbj; }
        }
        [DataMember(Name = "jcxx_hqbj")]
        public bool InspectionInfoRetrievedFlag
        {
            set { _jcxx_hqbj = value; }
            get { return _jcxx_hqbj; }
        }
        /// <summary>
        /// The reviewed flags are independent of the retrieved flags above; setting one never
        /// changes another.
        /// </summary>
        [DataMember(Name = "bsxw_yqys")]
        public bool BsxwReviewedFlag
        {
            set { _bsxw_yqys = value; }
            get { return _bsxw_yqys; }
        }
        [DataMember(Name = "tgjc_yqys")]
        public bool TgjcReviewedFlag
        {
            set { _tgjc_yqys = value; }
            get { return _tgjc_yqys; }
        }
        [DataMember(Name = "fkjc_yqys")]
        public bool FkjcReviewedFlag
        {
            set { _fkjc_yqys = value; }
            get { return _fkjc_yqys; }
        }
        /// <summary>
        /// FkbcjcReviewedFlag has no retrieved-flag counterpart in this region.
        /// </summary>
        [DataMember(Name = "fkbcjc_yqys")]
        public bool FkbcjcReviewedFlag
        {
            set { _fkbcjc_yqys = value; }
            get { return _fkbcjc_yqys; }
        }
        [DataMember(Name = "sysjc_yqys")]
        public bool SysjcReviewedFlag
        {
            set { _sysjc_yqys = value; }
            get { return _sysjc_yqys; }
        }

        #endregion

        #region ModelProperties
        /// <summary>
        /// Serialization order does not follow this file. With no Order set, DataContractSerializer
        /// writes members sorted ordinally by data member name, so "abo" comes before "yhid"
        /// regardless of where each property sits here.
        /// </summary>
        [DataMember(Name = "yhid")]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// RecordId, ArchiveId and PersonId are separate strings; none is generated or validated by
        /// the class.
        /// </summary>
        [DataMember(Name = "sjid")]
        public string RecordId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        [DataMember(Name = "daid")]
        public string ArchiveId
        {
            set { _daid = value; }
            get { return _daid; }
        }
        [DataMember(Name = "jclx")]
        public string CheckType
        {
            set { _jclx = value; }
            get { return _jclx; }
        }
        [DataMember(Name = "grid")]
        public string PersonId
        {
            set { _grid = value; }
            get { return _grid; }
        }
        /// <summary>
        /// GynecologyGrade and GynecologyGradeOther expose the first base/_qt pair.
        /// </summary>
        [DataMember(Name = "fkjb")]
        public string GynecologyGrade
        {
            set { _fkjb = value; }
            get { return _fkjb; }
        }
        [DataMember(Name = "fkjb_qt")]
        public string GynecologyGradeOther
        {
            set { _fkjb_qt = value; }
            get { return _fkjb_qt; }
        }
        [DataMember(Name = "fyyw")]
        public string MedicationUsed
        {
            set { _fyyw = value; }
            get { return _fyyw; }
        }
        [DataMember(Name = "fyyw_qt")]
        public string MedicationOther
        {
            set { _fyyw_qt = value; }
            get { return _fyyw_qt; }
        }
        [DataMember(Name = "zsym")]
        public string Symptoms
        {
            set { _zsym = value; }
            get { return _zsym; }
        }
        [DataMember(Name = "zsym_qt")]
        public string SymptomsOther
        {
            set { _zsym_qt = value; }
            get { return _zsym_qt; }
        }
        [DataMember(Name = "bycs")]
        public string ContraceptionMethod
        {
            set { _bycs = value; }
            get { return _bycs; }
        }
        /// <summary>
        /// This DataMember has no Name, so the element is named after the property itself,
        /// "bycs_qt". Renaming this property, unlike the named ones, changes the wire contract.
        /// </summary>
        [DataMember]
        public string bycs_qt
        {
            set { _bycs_qt = value; }
            get { return _bycs_qt; }
        }
        [DataMember(Name = "cxsj")]
        public string FirstEventTime
        {
            set { _cxsj = value; }
            get { return _cxsj; }
        }
        /// <summary>
        /// Also unnamed: the wire element is "tybycs" only because the property carries that name.
        /// </summary>
        [DataMember]
        public string tybycs
        {
            set { _tybycs = value; }
            get { return _tybycs; }
        }
        /// <summary>
        /// StopDate uses the null-date sentinel as its initial value; the string tybycs above is
        /// not checked against it.
        /// </summary>
        [DataMember(Name = "tysj")]
        public DateTime StopDate
        {
            set { _tysj = value; }
            get { return _tysj; }
        }
        [DataMember(Name = "qfyxzm")]
        public string CertificateNo
        {
            set { _qfyxzm = value; }
            get { return _qfyxzm; }
        }
        [DataMember(Name = "qfsj")]
        public DateTime IssueDate
        {
            set { _qfsj = value; }
            get { return _qfsj; }
        }
        /// <summary>
        /// BirthCount returns a string; callers needing a number must parse it and handle the empty
        /// initial value.
        /// </summary>
        [DataMember(Name = "cc")]
        public string BirthCount
        {
            set { _cc = value; }
            get { return _cc; }
        }
        [DataMember(Name = "jq")]
        public string PregnancyTotal
        {
            set { _jq = value; }
            get { return _jq; }
        }

        [DataMember(Name = "jq2")]
        public string PregnancyLive
        {
            set { _jq2 = value; }
            get { return _jq2; }
        }

        [DataMember(Name = "zq")]
        public string DeliveryCount
        {
            set { _zq = value; }
            get { return _zq; }
        }

        [DataMember(Name = "zq2")]
        public string DeliveryDetail
        {
            set { _zq2 = value; }
            get { return _zq2; }
        }

        /// <summary>
        /// ManagedFlag is a string, so both "" and arbitrary text are valid stored values.
        /// </summary>
        [DataMember(Name = "sfgl")]
        public string ManagedFlag
        {
            set { _sfgl = value; }
            get { return _sfgl; }
        }
        /// <summary>
        /// LastMenstruation and LastDeliveryDate are independent dates; no ordering between them is
        /// enforced.
        /// </summary>
        [DataMember(Name = "mcyj")]
        public DateTime LastMenstruation
        {
            set { _mcyj = value; }
            get { return _mcyj; }
        }
        [DataMember(Name = "yuejl")]
        public string MenstrualFlow
        {
            set { _yuejl = value; }
            get { return _yuejl; }
        }
        [DataMember(Name = "tj")]
        public string HealthCheck
        {
            set { _tj = value; }
            get { return _tj; }
        }
        [DataMember(Name = "mcfmrq")]
        public DateTime LastDeliveryDate
        {
            set { _mcfmrq = value; }
            get { return _mcfmrq; }
        }
        [DataMember(Name = "cjhy")]
        public string MarriageStatus
        {
            set { _cjhy = value; }
            get { return _cjhy; }
        }
        [DataMember(Name = "hycs")]
        public string Conceptions
        {
            set { _hycs = value; }
            get { return _hycs; }
        }
        [DataMember(Name = "hccs")]
        public string MiscarriageCount
        {
            set { _hccs = value; }
            get { return _hccs; }
        }
        [DataMember(Name = "zyhc")]
        public string TerminationCount
        {
            set { _zyhc = value; }
            get { return _zyhc; }
        }
        [DataMember(Name = "zc")]
        public string CesareanCount
        {
            set { _zc = value; }
            get { return _zc; }
        }
        [DataMember(Name = "stsc")]
        public string StillbirthCount
        {
            set { _stsc = value; }
            get { return _stsc; }
        }
        [DataMember(Name = "zrlc")]
        public string NaturalMiscarriage
        {
            set { _zrlc = value; }
            get { return _zrlc; }
        }
        [DataMember(Name = "rglc")]
        public string ArtificialAbortion
        {
            set { _rglc = value; }
            get { return _rglc; }
        }
        [DataMember(Name = "blrs_qt")]
        public string PathologicalPregnancyOther
        {
            set { _blrs_qt = value; }
            get { return _blrs_qt; }
        }
        [DataMember(Name = "blrs_cs")]
        public string PathologicalPregnancy
        {
            set { _blrs_cs = value; }
            get { return _blrs_cs; }
        }
        /// <summary>
        /// Unnamed DataMember: "jwhys" on the wire comes straight from the property name.
        /// </summary>
        [DataMember]
        public string jwhys
        {
            set { _jwhys = value; }
            get { return _jwhys; }
        }
        [DataMember(Name = "zns")]
        public string ChronicIllness
        {
            set { _zns = value; }
            get { return _zns; }
        }
        [DataMember(Name = "znstqk")]
        public string ChronicIllnessStatus
        {
            set { _znstqk = value; }
            get { return _znstqk; }
        }
        [DataMember(Name = "jbmc")]
        public string DiseaseName
        {
            set { _jbmc = value; }
            get { return _jbmc; }
        }
        [DataMember(Name = "rsjb")]
        public string ReportableDisease
        {
            set { _rsjb = value; }
            get { return _rsjb; }
        }
        [DataMember(Name = "qtrsjb")]
        public string OtherReportableDisease
        {
            set { _qtrsjb = value; }
            get { return _qtrsjb; }
        }
        [DataMember(Name = "pgc")]
        public string AssessmentGrade
        {
            set { _pgc = value; }
            get { return _pgc; }
        }
        [DataMember(Name = "pgcrq")]
        public DateTime AssessmentDate
        {
            set { _pgcrq = value; }
            get { return _pgcrq; }
        }
        [DataMember(Name = "fmqxe")]
        public string DeliveryMode
        {
            set { _fmqxe = value; }
            get { return _fmqxe; }
        }
        [DataMember(Name = "qxe_mx")]
        public string MethodDetail
        {
            set { _qxe_mx = value; }
            get { return _qxe_mx; }
        }
        [DataMember(Name = "qxebz")]
        public string DeliveryRemarks
        {
            set { _qxebz = value; }
            get { return _qxebz; }
        }
        [DataMember(Name = "jsrl")]
        public string ReceptionRecord
        {
            set { _jsrl = value; }
            get { return _jsrl; }
        }
        [DataMember(Name = "yssc")]
        public string HospitalStay
        {
            set { _yssc = value; }
            get { return _yssc; }
        }
        /// <summary>
        /// The element name "sysrsh" likewise depends on this property keeping its current name.
        /// </summary>
        [DataMember]
        public string sysrsh
        {
            set { _sysrsh = value; }
            get { return _sysrsh; }
        }
        /// <summary>
        /// BloodPressure and BloodPressureReading are strings, independent of SystolicPressure and
        /// DiastolicPressure.
        /// </summary>
        [DataMember(Name = "xy")]
        public string BloodPressure
        {
            set { _xy = value; }
            get { return _xy; }
        }
        [DataMember(Name = "xyzs")]
        public string BloodPressureReading
        {
            set { _xyzs = value; }
            get { return _xyzs; }
        }
        [DataMember(Name = "bdxy")]
        public string SelfBloodPressure
        {
            set { _bdxy = value; }
            get { return _bdxy; }
        }

        [DataMember(Name = "bdxyfz")]
        public string SelfBpRecord
        {
            set { _bdxyfz = value; }
            get { return _bdxyfz; }
        }
        [DataMember(Name = "yj")]
        public string Alcohol
        {
            set { _yj = value; }
            get { return _yj; }
        }
        [DataMember(Name = "yjl")]
        public string AlcoholAmount
        {
            set { _yjl = value; }
            get { return _yjl; }
        }
        [DataMember(Name = "sydp")]
        public string CookingFuel
        {
            set { _sydp = value; }
            get { return _sydp; }
        }
        [DataMember(Name = "dpmc")]
        public string DeviceName
        {
            set { _dpmc = value; }
            get { return _dpmc; }
        }
        [DataMember(Name = "kc")]
        public string Kitchen
        {
            set { _kc = value; }
            get { return _kc; }
        }
        [DataMember(Name = "yycx")]
        public string DrugHistory
        {
            set { _yycx = value; }
            get { return _yycx; }
        }
        [DataMember(Name = "hjys")]
        public string EnvironmentalExposure
        {
            set { _hjys = value; }
            get { return _hjys; }
        }
        [DataMember(Name = "hjys_qt")]
        public string EnvironmentalExposureOther
        {
            set { _hjys_qt = value; }
            get { return _hjys_qt; }
        }
        [DataMember(Name = "gzyl")]
        public string WorkStress
        {
            set { _gzyl = value; }
            get { return _gzyl; }
        }
        [DataMember(Name = "tsgx")]
        public string SpecialStatus
        {
            set { _tsgx = value; }
            get { return _tsgx; }
        }
        [DataMember(Name = "jjyl")]
        public string EconomicStress
        {
            set { _jjyl = value; }
            get { return _jjyl; }
        }
        [DataMember(Name = "hyzb")]
        public string SpouseStatus
        {
            set { _hyzb = value; }
            get { return _hyzb; }
        }
        /// <summary>
        /// Height, Weight and WeightIndex each pass their string through untouched.
        /// </summary>
        [DataMember(Name = "sg")]
        public string Height
        {
            set { _sg = value; }
            get { return _sg; }
        }
        [DataMember(Name = "tz")]
        public string Weight
        {
            set { _tz = value; }
            get { return _tz; }
        }
        [DataMember(Name = "tzzs")]
        public string WeightIndex
        {
            set { _tzzs = value; }
            get { return _tzzs; }
        }
        /// <summary>
        /// SystolicPressure accepts only a byte; a reading above 255 cannot be stored, and
        /// converting an int such as 300 with an unchecked cast stores 44.
        /// </summary>
        [DataMember(Name = "xy1")]
        public byte SystolicPressure
        {
            set { _xy1 = value; }
            get { return _xy1; }
        }
        /// <summary>
        /// DiastolicPressure has the same byte range and initial value as SystolicPressure.
        /// </summary>
        [DataMember(Name = "xy2")]
        public byte DiastolicPressure
        {
            set { _xy2 = value; }
            get { return _xy2; }
        }
        [DataMember(Name = "jszt")]
        public string CalculusStatus
        {
            set { _jszt = value; }
            get { return _jszt; }
        }
        [DataMember(Name = "jszt_yc")]
        public string CalculusStatusAbnormal
        {
            set { _jszt_yc = value; }
            get { return _jszt_yc; }
        }

        [DataMember(Name = "tstt")]
        public string BodyStatus
        {
            set { _tstt = value; }
            get { return _tstt; }
        }
        [DataMember(Name = "tstt_yc")]
        public string BodyStatusAbnormal
        {
            set { _tstt_yc = value; }
            get { return _tstt_yc; }
        }
        [DataMember(Name = "wg")]
        public string Appearance
        {
            set { _wg = value; }
            get { return _wg; }
        }
        [DataMember(Name = "wg_yc")]
        public string AppearanceAbnormal
        {
            set { _wg_yc = value; }
            get { return _wg_yc; }
        }
        [DataMember(Name = "tsmr")]
        public string Complexion
        {
            set { _tsmr = value; }
            get { return _tsmr; }
        }
        [DataMember(Name = "tsmr_yc")]
        public string ComplexionAbnormal
        {
            set { _tsmr_yc = value; }
            get { return _tsmr_yc; }
        }
        [DataMember(Name = "pf")]
        public string Skin
        {
            set { _pf = value; }
            get { return _pf; }
        }
        [DataMember(Name = "pf_yc")]
        public string SkinAbnormal
        {
            set { _pf_yc = value; }
            get { return _pf_yc; }
        }
        [DataMember(Name = "jzx")]
        public string Spine
        {
            set { _jzx = value; }
            get { return _jzx; }
        }
        [DataMember(Name = "jzx_yc")]
        public string SpineAbnormal
        {
            set { _jzx_yc = value; }
            get { return _jzx_yc; }
        }
        [DataMember(Name = "zy")]
        public string Respiratory
        {
            set { _zy = value; }
            get { return _zy; }
        }
        [DataMember(Name = "zy_yc")]
        public string RespiratoryAbnormal
        {
            set { _zy_yc = value; }
            get { return _zy_yc; }
        }
        [DataMember(Name = "fei")]
        public string Lungs
        {
            set { _fei = value; }
            get { return _fei; }
        }
        [DataMember(Name = "fei_yc")]
        public string LungsAbnormal
        {
            set { _fei_yc = value; }
            get { return _fei_yc; }
        }
        [DataMember(Name = "gan")]
        public string Liver
        {
            set { _gan = value; }
            get { return _gan; }
        }
        [DataMember(Name = "gan_yc")]
        public string LiverAbnormal
        {
            set { _gan_yc = value; }
            get { return _gan_yc; }
        }
        [DataMember(Name = "szjz")]
        public string Kidneys
        {
            set { _szjz = value; }
            get { return _szjz; }
        }
        [DataMember(Name = "szjz_yc")]
        public string KidneysAbnormal
        {
            set { _szjz_yc = value; }
            get { return _szjz_yc; }
        }
        [DataMember(Name = "zl")]
        public string Heart
        {
            set { _zl = value; }
            get { return _zl; }
        }
        [DataMember(Name = "bsnl")]
        public string ConsciousAbility
        {
            set { _bsnl = value; }
            get { return _bsnl; }
        }
        [DataMember(Name = "xn")]
        public string Cognition
        {
            set { _xn = value; }
            get { return _xn; }
        }
        /// <summary>
        /// MentalHealth is a byte even though the surrounding examination members are strings.
        /// </summary>
        [DataMember(Name = "xl")]
        public byte MentalHealth
        {
            set { _xl = value; }
            get { return _xl; }
        }
        [DataMember(Name = "slz")]
        public string NervousSystem
        {
            set { _slz = value; }
            get { return _slz; }
        }
        [DataMember(Name = "sly")]
        public string DigestiveSystem
        {
            set { _sly = value; }
            get { return _sly; }
        }
        [DataMember(Name = "gc_wy")]
        public string Vulva
        {
            set { _gc_wy = value; }
            get { return _gc_wy; }
        }
        [DataMember(Name = "gc_fmw")]
        public string Vagina
        {
            set { _gc_fmw = value; }
            get { return _gc_fmw; }
        }
        [DataMember(Name = "gc_zg")]
        public string Cervix
        {
            set { _gc_zg = value; }
            get { return _gc_zg; }
        }
        [DataMember(Name = "gc_fj")]
        public string Adnexa
        {
            set { _gc_fj = value; }
            get { return _gc_fj; }
        }
        [DataMember(Name = "ydjc_wy")]
        public string VulvaExam
        {
            set { _ydjc_wy = value; }
            get { return _ydjc_wy; }
        }
        [DataMember(Name = "ydjc_yd")]
        public string BreastExam
        {
            set { _ydjc_yd = value; }
            get { return _ydjc_yd; }
        }
        [DataMember(Name = "ydjc_zg")]
        public string CervixExam
        {
            set { _ydjc_zg = value; }
            get { return _ydjc_zg; }
        }
        [DataMember(Name = "ydjc_gj")]
        public string BoneExam
        {
            set { _ydjc_gj = value; }
            get { return _ydjc_gj; }
        }
        [DataMember(Name = "ydjc_szdjx")]
        public string SecondaryExam
        {
            set { _ydjc_szdjx = value; }
            get { return _ydjc_szdjx; }
        }
        /// <summary>
        /// DiagnosisCode wraps _szdzl, the unprefixed field inside the _ydjc_ group.
        /// </summary>
        [DataMember(Name = "szdzl")]
        public string DiagnosisCode
        {
            set { _szdzl = value; }
            get { return _szdzl; }
        }
        [DataMember(Name = "ydjc_fj")]
        public string AdnexaExam
        {
            set { _ydjc_fj = value; }
            get { return _ydjc_fj; }
        }
        [DataMember(Name = "ydjc_ym")]
        public string VaginalExam
        {
            set { _ydjc_ym = value; }
            get { return _ydjc_ym; }
        }
        [DataMember(Name = "rfqk")]
        public string BreastStatus
        {
            set { _rfqk = value; }
            get { return _rfqk; }
        }
        [DataMember(Name = "rfqk_yc")]
        public string BreastStatusAbnormal
        {
            set { _rfqk_yc = value; }
            get { return _rfqk_yc; }
        }
        [DataMember(Name = "jcjg")]
        public string InspectionResult
        {
            set { _jcjg = value; }
            get { return _jcjg; }
        }
        [DataMember(Name = "jcjg_qt")]
        public string InspectionResultOther
        {
            set { _jcjg_qt = value; }
            get { return _jcjg_qt; }
        }
        [DataMember(Name = "hqwszx")]
        public string SurgicalNote
        {
            set { _hqwszx = value; }
            get { return _hqwszx; }
        }
        [DataMember(Name = "zxzdjg")]
        public string SpecialistDiagnosis
        {
            set { _zxzdjg = value; }
            get { return _zxzdjg; }
        }
        [DataMember(Name = "yxyj")]
        public string ImagingOpinion
        {
            set { _yxyj = value; }
            get { return _yxyj; }
        }
        /// <summary>
        /// InspectionDate belongs to the unprefixed inspection set and is not copied into any
        /// prefixed date.
        /// </summary>
        [DataMember(Name = "jcrq")]
        public DateTime InspectionDate
        {
            set { _jcrq = value; }
            get { return _jcrq; }
        }
        [DataMember(Name = "jcjgid")]
        public string InspectionOrgId
        {
            set { _jcjgid = value; }
            get { return _jcjgid; }
        }
        [DataMember(Name = "jcjgmc")]
        public string InspectionOrgName
        {
            set { _jcjgmc = value; }
            get { return _jcjgmc; }
        }
        /// <summary>
        /// The unnamed DataMember puts this value on the wire as "jcysid", while its sibling
        /// InspectorName uses the explicit name "jcys".
        /// </summary>
        [DataMember]
        public string jcysid
        {
            set { _jcysid = value; }
            get { return _jcysid; }
        }
        [DataMember(Name = "jcys")]
        public string InspectorName
        {
            set { _jcys = value; }
            get { return _jcys; }
        }
        [DataMember(Name = "zz")]
        public string ResidenceAddress
        {
            set { _zz = value; }
            get { return _zz; }
        }
        [DataMember(Name = "zzjgid")]
        public string ResidenceOrgId
        {
            set { _zzjgid = value; }
            get { return _zzjgid; }
        }
        [DataMember(Name = "zzjgmc")]
        public string ResidenceOrgName
        {
            set { _zzjgmc = value; }
            get { return _zzjgmc; }
        }
        [DataMember(Name = "zzrq")]
        public DateTime ResidenceDate
        {
            set { _zzrq = value; }
            get { return _zzrq; }
        }
        [DataMember(Name = "yyrq")]
        public DateTime AppointmentDate
        {
            set { _yyrq = value; }
            get { return _yyrq; }
        }
        [DataMember(Name = "xsxb")]
        public string Gender
        {
            set { _xsxb = value; }
            get { return _xsxb; }
        }
        [DataMember(Name = "nqjgr")]
        public string InternalExaminer
        {
            set { _nqjgr = value; }
            get { return _nqjgr; }
        }
        [DataMember(Name = "dcgr")]
        public string SurveyPerson
        {
            set { _dcgr = value; }
            get { return _dcgr; }
        }
        [DataMember(Name = "qjd")]
        public string District
        {
            set { _qjd = value; }
            get { return _qjd; }
        }
        [DataMember(Name = "axwsy")]
        public string AdverseReaction
        {
            set { _axwsy = value; }
            get { return _axwsy; }
        }
        [DataMember(Name = "ph")]
        public string Phone
        {
            set { _ph = value; }
            get { return _ph; }
        }
        [DataMember(Name = "lqjsc")]
        public string ServiceDuration
        {
            set { _lqjsc = value; }
            get { return _lqjsc; }
        }
        [DataMember(Name = "syyytsc")]
        public string SportDuration
        {
            set { _syyytsc = value; }
            get { return _syyytsc; }
        }
        /// <summary>
        /// Decimal is written as xs:decimal, so a value such as 12.5 round-trips exactly, with no
        /// binary floating-point rounding.
        /// </summary>
        [DataMember(Name = "xhdb")]
        public decimal Hemoglobin
        {
            set { _xhdb = value; }
            get { return _xhdb; }
        }
        [DataMember(Name = "hxb")]
        public decimal RedBloodCells
        {
            set { _hxb = value; }
            get { return _hxb; }
        }
        [DataMember(Name = "xxb")]
        public decimal WhiteBloodCells
        {
            set { _xxb = value; }
            get { return _xxb; }
        }
        [DataMember(Name = "bxb")]
        public decimal Platelets
        {
            set { _bxb = value; }
            get { return _bxb; }
        }
        [DataMember(Name = "dhxbbl")]
        public string BiochemistryBlood
        {
            set { _dhxbbl = value; }
            get { return _dhxbbl; }
        }
        [DataMember(Name = "lbxbbl")]
        public string BiochemistryUrine
        {
            set { _lbxbbl = value; }
            get { return _lbxbbl; }
        }
        [DataMember(Name = "sjxlxbbl")]
        public string ProteinStatus
        {
            set { _sjxlxbbl = value; }
            get { return _sjxlxbbl; }
        }
        [DataMember(Name = "ssxlxbbl")]
        public string SugarStatus
        {
            set { _ssxlxbbl = value; }
            get { return _ssxlxbbl; }
        }
        [DataMember(Name = "zxxlxbbl")]
        public string LipidStatus
        {
            set { _zxxlxbbl = value; }
            get { return _zxxlxbbl; }
        }
        [DataMember(Name = "abo")]
        public string AboBloodType
        {
            set { _abo = value; }
            get { return _abo; }
        }
        [DataMember(Name = "rh")]
        public string RhFactor
        {
            set { _rh = value; }
            get { return _rh; }
        }
        /// <summary>
        /// Neutrophils wraps the decimal _xt under the name "xt".
        /// </summary>
        [DataMember(Name = "xt")]
        public decimal Neutrophils
        {
            set { _xt = value; }
            get { return _xt; }
        }
        /// <summary>
        /// hbsag, hbeag and hbeab use unnamed DataMembers, while HbsAb and HbcAb set explicit
        /// names; both styles end up with lowercase element names.
        /// </summary>
        [DataMember]
        public string hbsag
        {
            set { _hbsag = value; }
            get { return _hbsag; }
        }
        [DataMember(Name = "hbsab")]
        public string HbsAb
        {
            set { _hbsab = value; }
            get { return _hbsab; }
        }
        /// <summary>
        /// The wire name "hbeag" is taken from this property's name.
        /// </summary>
        [DataMember]
        public string hbeag
        {
            set { _hbeag = value; }
            get { return _hbeag; }
        }
        /// <summary>
        /// Likewise "hbeab"; renaming the property would rename the element.
        /// </summary>
        [DataMember]
        public string hbeab
        {
            set { _hbeab = value; }
            get { return _hbeab; }
        }
        [DataMember(Name = "hbcab")]
        public string HbcAb
        {
            set { _hbcab = value; }
            get { return _hbcab; }
        }
        /// <summary>
        /// FastingGlucose, Creatinine and TotalCholesterol are decimals whose deserialized default
        /// is 0 when absent.
        /// </summary>
        [DataMember(Name = "gbzam")]
        public decimal FastingGlucose
        {
            set { _gbzam = value; }
            get { return _gbzam; }
        }
        [DataMember(Name = "jg")]
        public decimal Creatinine
        {
            set { _jg = value; }
            get { return _jg; }
        }
        [DataMember(Name = "cjzxjs")]
        public decimal TotalCholesterol
        {
            set { _cjzxjs = value; }
            get { return _cjzxjs; }
        }
        /// <summary>
        /// "hivsc" is unnamed, so the property name is the element name; it is separate from
        /// HivScreenResult.
        /// </summary>
        [DataMember]
        public string hivsc
        {
            set { _hivsc = value; }
            get { return _hivsc; }
        }
        [DataMember(Name = "fzbdigg")]
        public string ObstetricScore
        {
            set { _fzbdigg = value; }
            get { return _fzbdigg; }
        }
        [DataMember(Name = "mdlxt")]
        public string ElectrocardiogramResult
        {
            set { _mdlxt = value; }
            get { return _mdlxt; }
        }
        [DataMember(Name = "jxbbdigg")]
        public string BaselineEcg
        {
            set { _jxbbdigg = value; }
            get { return _jxbbdigg; }
        }
        [DataMember(Name = "jxbbdigm")]
        public string BaselineEcgNote
        {
            set { _jxbbdigm = value; }
            get { return _jxbbdigm; }
        }
        /// <summary>
        /// gxtigg and gxtigm are exposed under their own lowercase names through unnamed
        /// DataMembers.
        /// </summary>
        [DataMember]
        public string gxtigg
        {
            set { _gxtigg = value; }
            get { return _gxtigg; }
        }
        [DataMember]
        public string gxtigm
        {
            set { _gxtigm = value; }
            get { return _gxtigm; }
        }
        /// <summary>
        /// The examiner id of each prefixed group is exposed through an unnamed DataMember, so
        /// "bsxw_jcysid" depends on this property name.
        /// </summary>
        [DataMember]
        public string bsxw_jcysid
        {
            set { _bsxw_jcysid = value; }
            get { return _bsxw_jcysid; }
        }
        [DataMember(Name = "bsxw_jcys")]
        public string BsxwInspectorName
        {
            set { _bsxw_jcys = value; }
            get { return _bsxw_jcys; }
        }
        [DataMember(Name = "bsxw_jcrq")]
        public DateTime BsxwInspectionDate
        {
            set { _bsxw_jcrq = value; }
            get { return _bsxw_jcrq; }
        }
        [DataMember(Name = "bsxw_jcjgid")]
        public string BsxwOrgId
        {
            set { _bsxw_jcjgid = value; }
            get { return _bsxw_jcjgid; }
        }
        [DataMember(Name = "bsxw_jcjg")]
        public string BsxwResult
        {
            set { _bsxw_jcjg = value; }
            get { return _bsxw_jcjg; }
        }
        /// <summary>
        /// Same unnamed pattern for the tgjc_ examiner id, "tgjc_jcysid".
        /// </summary>
        [DataMember]
        public string tgjc_jcysid
        {
            set { _tgjc_jcysid = value; }
            get { return _tgjc_jcysid; }
        }
        [DataMember(Name = "tgjc_jcys")]
        public string TgjcInspectorName
        {
            set { _tgjc_jcys = value; }
            get { return _tgjc_jcys; }
        }
        [DataMember(Name = "tgjc_jcrq")]
        public DateTime TgjcInspectionDate
        {
            set { _tgjc_jcrq = value; }
            get { return _tgjc_jcrq; }
        }
        /// <summary>
        /// Same for the fkjc_ examiner id, "fkjc_jcysid".
        /// </summary>
        [DataMember]
        public string fkjc_jcysid
        {
            set { _fkjc_jcysid = value; }
            get { return _fkjc_jcysid; }
        }
        [DataMember(Name = "fkjc_jcys")]
        public string FkjcInspectorName
        {
            set { _fkjc_jcys = value; }
            get { return _fkjc_jcys; }
        }
        [DataMember(Name = "fkjc_jcrq")]
        public DateTime FkjcInspectionDate
        {
            set { _fkjc_jcrq = value; }
            get { return _fkjc_jcrq; }
        }
        /// <summary>
        /// The hyjc_ id and name are both unnamed, so "hyjc_ysid" and "hyjc_jcys" follow these
        /// property names.
        /// </summary>
        [DataMember]
        public string hyjc_ysid
        {
            set { _hyjc_ysid = value; }
            get { return _hyjc_ysid; }
        }
        [DataMember]
        public string hyjc_jcys
        {
            set { _hyjc_jcys = value; }
            get { return _hyjc_jcys; }
        }
        /// <summary>
        /// HyjcOrgId and HyjcOrgName carry explicit names, unlike the two hyjc_ members above.
        /// </summary>
        [DataMember(Name = "hyjc_jcjgid")]
        public string HyjcOrgId
        {
            set { _hyjc_jcjgid = value; }
            get { return _hyjc_jcjgid; }
        }
        [DataMember(Name = "hyjc_jcjgmc")]
        public string HyjcOrgName
        {
            set { _hyjc_jcjgmc = value; }
            get { return _hyjc_jcjgmc; }
        }
        [DataMember(Name = "hyjc_jcrq")]
        public DateTime HyjcInspectionDate
        {
            set { _hyjc_jcrq = value; }
            get { return _hyjc_jcrq; }
        }
        [DataMember(Name = "bcjcjg")]
        public string SupplementalResult
        {
            set { _bcjcjg = value; }
            get { return _bcjcjg; }
        }
        [DataMember(Name = "jjyy")]
        public string ExamReason
        {
            set { _jjyy = value; }
            get { return _jjyy; }
        }
        [DataMember(Name = "ycms")]
        public string AbnormalDescription
        {
            set { _ycms = value; }
            get { return _ycms; }
        }
        [DataMember(Name = "bcbz")]
        public string SupplementalRemark
        {
            set { _bcbz = value; }
            get { return _bcbz; }
        }
        /// <summary>
        /// SupplementalInspectionNo is the only number field among the inspection blocks.
        /// </summary>
        [DataMember(Name = "bc_jcdh")]
        public string SupplementalInspectionNo
        {
            set { _bc_jcdh = value; }
            get { return _bc_jcdh; }
        }
        [DataMember(Name = "bc_jcrq")]
        public DateTime SupplementalInspectionDate
        {
            set { _bc_jcrq = value; }
            get { return _bc_jcrq; }
        }
        [DataMember(Name = "bc_jcjgid")]
        public string SupplementalOrgId
        {
            set { _bc_jcjgid = value; }
            get { return _bc_jcjgid; }
        }

        /// <summary>
        /// The element is "bc_jcjmc", spelled as in the backing field.
        /// </summary>
        [DataMember(Name = "bc_jcjmc")]
        public string SupplementalOrgName
        {
            set { _bc_jcjmc = value; }
            get { return _bc_jcjmc; }
        }

        /// <summary>
        /// bc_jcysid and bc_jcys are unnamed, so their element names come from these property
        /// names.
        /// </summary>
        [DataMember]
        public string bc_jcysid
        {
            set { _bc_jcysid = value; }
            get { return _bc_jcysid; }
        }
        [DataMember]
        public string bc_jcys
        {
            set { _bc_jcys = value; }
            get { return _bc_jcys; }
        }

        [DataMember(Name = "xygx")]
        public string ComplicationNote
        {
            set { _xygx = value; }
            get { return _xygx; }
        }
        [DataMember(Name = "jws")]
        public string PastHistory
        {
            set { _jws = value; }
            get { return _jws; }
        }
        [DataMember(Name = "xbs")]
        public string ChiefSymptom
        {
            set { _xbs = value; }
            get { return _xbs; }
        }
        [DataMember(Name = "qksm")]
        public string Explanation
        {
            set { _qksm = value; }
            get { return _qksm; }
        }
        [DataMember(Name = "sss")]
        public string Operation
        {
            set { _sss = value; }
            get { return _sss; }
        }
        [DataMember(Name = "sss_sm")]
        public string OperationDescription
        {
            set { _sss_sm = value; }
            get { return _sss_sm; }
        }
        [DataMember(Name = "jzycs")]
        public string DrugAllergy
        {
            set { _jzycs = value; }
            get { return _jzycs; }
        }
        [DataMember(Name = "ycshzgx")]
        public string HouseholdRelation
        {
            set { _ycshzgx = value; }
            get { return _ycshzgx; }
        }
        [DataMember(Name = "jqhps")]
        public string ReproductiveHistory
        {
            set { _jqhps = value; }
            get { return _jqhps; }
        }
        [DataMember(Name = "xbts")]
        public string CurrentIllness
        {
            set { _xbts = value; }
            get { return _xbts; }
        }
        [DataMember(Name = "xbts_yc")]
        public string CurrentIllnessAbnormal
        {
            set { _xbts_yc = value; }
            get { return _xbts_yc; }
        }
        [DataMember(Name = "kyfjh")]
        public string ExtraFindings
        {
            set { _kyfjh = value; }
            get { return _kyfjh; }
        }
        [DataMember(Name = "kyfjh_yc")]
        public string ExtraFindingsAbnormal
        {
            set { _kyfjh_yc = value; }
            get { return _kyfjh_yc; }
        }

        [DataMember(Name = "ncg")]
        public string Throat
        {
            set { _ncg = value; }
            get { return _ncg; }
        }
        [DataMember(Name = "ncg_yc")]
        public string ThroatAbnormal
        {
            set { _ncg_yc = value; }
            get { return _ncg_yc; }
        }
        [DataMember(Name = "xcg")]
        public string Chest
        {
            set { _xcg = value; }
            get { return _xcg; }
        }
        [DataMember(Name = "xcg_yc")]
        public string ChestAbnormal
        {
            set { _xcg_yc = value; }
            get { return _xcg_yc; }
        }
        /// <summary>
        /// CytologyScreen and CytologyScreenAbnormal use "dzh_px" and "dzhpx_yc", which differ in
        /// underscore placement.
        /// </summary>
        [DataMember(Name = "dzh_px")]
        public string CytologyScreen
        {
            set { _dzh_px = value; }
            get { return _dzh_px; }
        }
        [DataMember(Name = "dzhpx_yc")]
        public string CytologyScreenAbnormal
        {
            set { _dzhpx_yc = value; }
            get { return _dzhpx_yc; }
        }
        [DataMember(Name = "zam")]
        public string Anus
        {
            set { _zam = value; }
            get { return _zam; }
        }
        [DataMember(Name = "zam_yc")]
        public string AnusAbnormal
        {
            set { _zam_yc = value; }
            get { return _zam_yc; }
        }
        [DataMember(Name = "lqjjc")]
        public string Joints
        {
            set { _lqjjc = value; }
            get { return _lqjjc; }
        }
        [DataMember(Name = "lqjjc_yc")]
        public string JointsAbnormal
        {
            set { _lqjjc_yc = value; }
            get { return _lqjjc_yc; }
        }
        [DataMember(Name = "jsjb")]
        public string LocalDisease
        {
            set { _jsjb = value; }
            get { return _jsjb; }
        }
        [DataMember(Name = "jsjb_yc")]
        public string LocalDiseaseAbnormal
        {
            set { _jsjb_yc = value; }
            get { return _jsjb_yc; }
        }
        [DataMember(Name = "mdzx")]
        public string EndoscopyFinding
        {
            set { _mdzx = value; }
            get { return _mdzx; }
        }
        [DataMember(Name = "mdscjg")]
        public string ColposcopyResult
        {
            set { _mdscjg = value; }
            get { return _mdscjg; }
        }
        [DataMember(Name = "hivzx")]
        public string HivCounsel
        {
            set { _hivzx = value; }
            get { return _hivzx; }
        }
        [DataMember(Name = "hivscjg")]
        public string HivScreenResult
        {
            set { _hivscjg = value; }
            get { return _hivscjg; }
        }

        [DataMember(Name = "ygbmky_zx")]
        public string LiverUltrasound
        {
            set { _ygbmky_zx = value; }
            get { return _ygbmky_zx; }
        }
        [DataMember(Name = "ygbmky_jg")]
        public string LiverUltrasoundResult
        {
            set { _ygbmky_jg = value; }
            get { return _ygbmky_jg; }
        }
        [DataMember(Name = "ygbmkt_jg")]
        public string ThyroidResult
        {
            set { _ygbmkt_jg = value; }
            get { return _ygbmkt_jg; }
        }
        [DataMember(Name = "ygeky_jg")]
        public string KidneyUltrasoundResult
        {
            set { _ygeky_jg = value; }
            get { return _ygeky_jg; }
        }
        [DataMember(Name = "ygykt_jg")]
        public string UrinaryResult
        {
            set { _ygykt_jg = value; }
            get { return _ygykt_jg; }
        }
        [DataMember(Name = "yghxktjg")]
        public string ChestXrayResult
        {
            set { _yghxktjg = value; }
            get { return _yghxktjg; }
        }
        [DataMember(Name = "ygbmxdz")]
        public string AbdominalRisk
        {
            set { _ygbmxdz = value; }
            get { return _ygbmxdz; }
        }
        [DataMember(Name = "ydfwm")]
        public string FundusExam
        {
            set { _ydfwm = value; }
            get { return _ydfwm; }
        }
        [DataMember(Name = "ydfwm_yc")]
        public string FundusExamAbnormal
        {
            set { _ydfwm_yc = value; }
            get { return _ydfwm_yc; }
        }
        [DataMember(Name = "kycxjb")]
        public string DiseaseCategory
        {
            set { _kycxjb = value; }
            get { return _kycxjb; }
        }
        [DataMember(Name = "qtjcyc")]
        public string OtherTestAbnormal
        {
            set { _qtjcyc = value; }
            get { return _qtjcyc; }
        }
        [DataMember(Name = "chb")]
        public string ChronicHepatitisB
        {
            set { _chb = value; }
            get { return _chb; }
        }
        [DataMember(Name = "chb_qt")]
        public string ChronicHepatitisBOther
        {
            set { _chb_qt = value; }
            get { return _chb_qt; }
        }
        /// <summary>
        /// CreationDate, UpdateDate and UploadDate are never stamped by this class; each holds
        /// whatever was last assigned.
        /// </summary>
        [DataMember(Name = "cjrq")]
        public DateTime CreationDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        [DataMember(Name = "cjczyxm")]
        public string CreatorName
        {
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }
        [DataMember(Name = "cjczyid")]
        public string CreatorId
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }
        [DataMember(Name = "gxrq")]
        public DateTime UpdateDate
        {
            set { _gxrq = value; }
            get { return _gxrq; }
        }
        [DataMember(Name = "gxczyxm")]
        public string UpdaterName
        {
            set { _gxczyxm = value; }
            get { return _gxczyxm; }
        }
        [DataMember(Name = "gxczyid")]
        public string UpdaterId
        {
            set { _gxczyid = value; }
            get { return _gxczyid; }
        }
        [DataMember(Name = "scrq")]
        public DateTime UploadDate
        {
            set { _scrq = value; }
            get { return _scrq; }
        }
        [DataMember(Name = "scczyid")]
        public string UploaderId
        {
            set { _scczyid = value; }
            get { return _scczyid; }
        }
        [DataMember(Name = "scczyxm")]
        public string UploaderName
        {
            set { _scczyxm = value; }
            get { return _scczyxm; }
        }
        /// <summary>
        /// Status is a byte, so a deserialized value outside 0 to 255 fails as xs:unsignedByte; a
        /// missing one leaves 0.
        /// </summary>
        [DataMember(Name = "zt")]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        [DataMember(Name = "dwid")]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// Unnamed DataMember: the element is "last_modified" because of this property name, and no
        /// other setter updates it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion
        #endregion
    }
}
