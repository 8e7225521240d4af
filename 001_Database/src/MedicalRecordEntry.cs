/*
 * Holds one flat record of string, DateTime, Byte, Decimal and Boolean values in private fields.
 * Each field is exposed through a public property whose getter returns the field and whose setter
 * stores the incoming value unchanged, with no validation, conversion or change notification. The
 * class is marked [DataContract] and every property [DataMember], so DataContractSerializer reads
 * and writes it by property name; the backing fields carry no attribute and are not part of the
 * contract themselves. Field initializers give strings string.Empty, Booleans false, and dates,
 * bytes and decimals the values held in eroStandComm.DefaultValue. No member reads or changes
 * another, so properties may be set in any order.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 实体类rz_sj_hjyy_bsxwv
    /// </summary>
    [DataContract]
    public class MedicalRecordEntry
    {     
        /// <summary>
        /// Backing store for LogId. Every string field from here down starts as string.Empty, so a
        /// freshly constructed instance returns an empty string rather than null from each string
        /// property until a setter assigns something else.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// _rq is the first DateTime field. Like every DateTime field in this class, it starts at
        /// eroStandComm.DefaultValue.DefaultValueForNullDate, read at construction time. An unset
        /// date can only be told apart from a set one by comparing it with that same member; its
        /// value is not fixed anywhere in this class.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _daid = string.Empty;
        private string _jclx = string.Empty;
        private string _grid = string.Empty;
        private string _fkjb = string.Empty;
        /// <summary>
        /// _fkjb_qt pairs by prefix with _fkjb above. The same base-plus-_qt pattern repeats for
        /// _fyyw, _zsym, _bycs, _hjys, _jcjg and _chb. Each half is stored and serialized on its
        /// own, and nothing in the class links the two.
        /// </summary>
        private string _fkjb_qt = string.Empty;
        private string _fyyw = string.Empty;
        private string _fyyw_qt = string.Empty;
        private string _zsym = string.Empty;
        private string _zsym_qt = string.Empty;
        private string _bycs = string.Empty;
        private string _bycs_qt = string.Empty;
        private string _cxsj = string.Empty;
        private string _tybycs = string.Empty;
        private DateTime _tysj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _qfyxzm = string.Empty;
        private DateTime _qfsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cc = string.Empty;
        private string _jq = string.Empty;
        /// <summary>
        /// _jq2 and _zq2 sit beside _jq and _zq as separate strings. No code here derives one from
        /// the other, so callers must set each of them explicitly.
        /// </summary>
        private string _jq2 = string.Empty;
        private string _zq = string.Empty;
        private string _zq2 = string.Empty;
        private string _sfgl = string.Empty;
        private DateTime _mcyj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yuejl = string.Empty;
        private string _tj = string.Empty;
        private DateTime _mcfmrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjhy = string.Empty;
        private string _hycs = string.Empty;
        private string _hccs = string.Empty;
        private string _zyhc = string.Empty;
        private string _zc = string.Empty;
        private string _stsc = string.Empty;
        private string _zrlc = string.Empty;
        private string _rglc = string.Empty;
        /// <summary>
        /// _blrs_qt and _blrs_cs share the _blrs prefix, but there is no plain _blrs field; they
        /// are two independent strings.
        /// </summary>
        private string _blrs_qt = string.Empty;
        private string _blrs_cs = string.Empty;
        private string _jwhys = string.Empty;
        private string _zns = string.Empty;
        private string _znstqk = string.Empty;
        private string _jbmc = string.Empty;
        private string _rsjb = string.Empty;
        private string _qtrsjb = string.Empty;
        private string _pgc = string.Empty;
        private DateTime _pgcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _fmqxe = string.Empty;
        private string _qxe_mx = string.Empty;
        private string _qxebz = string.Empty;
        private string _jsrl = string.Empty;
        private string _yssc = string.Empty;
        private string _sysrsh = string.Empty;
        private string _xy = string.Empty;
        private string _xyzs = string.Empty;
        private string _bdxy = string.Empty;
        private string _bdxyfz = string.Empty;
        private string _yj = string.Empty;
        private string _yjl = string.Empty;
        private string _sydp = string.Empty;
        private string _dpmc = string.Empty;
        private string _kc = string.Empty;
        private string _yycx = string.Empty;
        private string _hjys = string.Empty;
        private string _hjys_qt = string.Empty;
        private string _gzyl = string.Empty;
        private string _tsgx = string.Empty;
        private string _jjyl = string.Empty;
        private string _hyzb = string.Empty;
        private string _sg = string.Empty;
        private string _tz = string.Empty;
        private string _tzzs = string.Empty;
        /// <summary>
        /// _xy1 and _xy2 are Byte fields, unlike the string _xy, and they start at
        /// eroStandComm.DefaultValue.DefaultValueForByte. Byte holds only 0 to 255, so a caller
        /// converting a wider integer must range-check it or cast it. An unchecked cast of 300
        /// stores 44, because 300 minus 256 is 44.
        /// </summary>
        private Byte _xy1 = eroStandComm.DefaultValue.DefaultValueForByte;
        private Byte _xy2 = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _jszt = string.Empty;
        /// <summary>
        /// _jszt_yc and the *_yc fields that follow, down to _szjz_yc, each share a prefix with a
        /// base field such as _jszt. The class keeps them as unrelated strings, so clearing a base
        /// value leaves its *_yc partner untouched.
        /// </summary>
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
        private string _zl = string.Empty;
        private string _bsnl = string.Empty;
        private string _xn = string.Empty;
        /// <summary>
        /// _xl is another Byte field initialised from DefaultValueForByte and exposed as
        /// SmokingLevel; the same 0 to 255 limit applies.
        /// </summary>
        private Byte _xl = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _slz = string.Empty;
        private string _sly = string.Empty;
        /// <summary>
        /// The _gc_ fields form one group and the _ydjc_ fields the next. _szdzl lacks the _ydjc_
        /// prefix even though it sits between _ydjc_szdjx and _ydjc_fj, which matters when
        /// searching by prefix.
        /// </summary>
        private string _gc_wy = string.Empty;
        private string _gc_fmw = string.Empty;
        private string _gc_zg = string.Empty;
        private string _gc_fj = string.Empty;
        private string _ydjc_wy = string.Empty;
        private string _ydjc_yd = string.Empty;
        private string _ydjc_zg = string.Empty;
        private string _ydjc_gj = string.Empty;
        private string _ydjc_szdjx = string.Empty;
        private string _szdzl = string.Empty;
        private string _ydjc_fj = string.Empty;
        private string _ydjc_ym = string.Empty;
        private string _rfqk = string.Empty;
        private string _rfqk_yc = string.Empty;
        private string _jcjg = string.Empty;
        private string _jcjg_qt = string.Empty;
        private string _hqwszx = string.Empty;
        private string _zxzdjg = string.Empty;
        private string _yxyj = string.Empty;
        /// <summary>
        /// _jcrq through _jcys hold one set of date, id and name values. The later _bsxw_, _tgjc_,
        /// _fkjc_, _hyjc_ and _bc_ groups repeat a similar date, id and name shape under their own
        /// prefixes, and none of them is copied from this set.
        /// </summary>
        private DateTime _jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _jcjgid = string.Empty;
        private string _jcjgmc = string.Empty;
        private string _jcysid = string.Empty;
        private string _jcys = string.Empty;
        private string _zz = string.Empty;
        private string _zzjgid = string.Empty;
        private string _zzjgmc = string.Empty;
        private DateTime _zzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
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
        /// The Decimal fields start at eroStandComm.DefaultValue.DefaultValueForDecimal. Decimal
        /// keeps exact base-10 values with 28 to 29 significant digits, so a value such as 13.5 is
        /// stored exactly, unlike with double.
        /// </summary>
        private Decimal _xhdb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private Decimal _hxb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private Decimal _xxb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private Decimal _bxb = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// _dhxbbl through _zxxlxbbl are strings, while the neighbouring values are Decimal. These
        /// are therefore kept as text, and any numeric parsing is left to callers.
        /// </summary>
        private string _dhxbbl = string.Empty;
        private string _lbxbbl = string.Empty;
        private string _sjxlxbbl = string.Empty;
        private string _ssxlxbbl = string.Empty;
        private string _zxxlxbbl = string.Empty;
        private string _abo = string.Empty;
        private string _rh = string.Empty;
        private Decimal _xt = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _hbsag = string.Empty;
        private string _hbsab = string.Empty;
        private string _hbeag = string.Empty;
        private string _hbeab = string.Empty;
        private string _hbcab = string.Empty;
        private Decimal _gbzam = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private Decimal _jg = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private Decimal _cjzxjs = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _hivsc = string.Empty;
        private string _fzbdigg = string.Empty;
        private string _mdlxt = string.Empty;
        private string _jxbbdigg = string.Empty;
        private string _jxbbdigm = string.Empty;
        private string _gxtigg = string.Empty;
        private string _gxtigm = string.Empty;
        private string _bsxw_jcysid = string.Empty;
        private string _bsxw_jcys = string.Empty;
        private DateTime _bsxw_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _bsxw_jcjgid = string.Empty;
        private string _bsxw_jcjg = string.Empty;
        private string _tgjc_jcysid = string.Empty;
        private string _tgjc_jcys = string.Empty;
        private DateTime _tgjc_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _fkjc_jcysid = string.Empty;
        private string _fkjc_jcys = string.Empty;
        private DateTime _fkjc_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _hyjc_ysid breaks the _jcysid spelling used by the _bsxw_, _tgjc_, _fkjc_ and _bc_
        /// groups, and its name field is _hyjc_jcys. Search for both spellings when changing that
        /// group.
        /// </summary>
        private string _hyjc_ysid = string.Empty;
        private string _hyjc_jcys = string.Empty;
        private string _hyjc_jcjgid = string.Empty;
        private string _hyjc_jcjgmc = string.Empty;
        private DateTime _hyjc_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _bcjcjg = string.Empty;
        private string _jjyy = string.Empty;
        private string _ycms = string.Empty;
        private string _bcbz = string.Empty;
        /// <summary>
        /// In the _bc_ group the unit name field is spelled _bc_jcjmc, not _bc_jcjgmc the way
        /// _jcjgmc and _hyjc_jcjgmc are.
        /// </summary>
        private string _bc_jcdh = string.Empty;
        private DateTime _bc_jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _bc_jcjgid = string.Empty;
        private string _bc_jcjmc = string.Empty;
        private string _bc_jcysid = string.Empty;
        private string _bc_jcys = string.Empty;
        private string _xygx = string.Empty;
        private string _jws = string.Empty;
        private string _xbs = string.Empty;
        private string _qksm = string.Empty;
        private string _sss = string.Empty;
        private string _sss_sm = string.Empty;
        private string _jzycs = string.Empty;
        private string _ycshzgx = string.Empty;
        private string _jqhps = string.Empty;
        private string _xbts = string.Empty;
        private string _xbts_yc = string.Empty;
        private string _kyfjh = string.Empty;
        private string _kyfjh_yc = string.Empty;
        private string _ncg = string.Empty;
        private string _ncg_yc = string.Empty;
        private string _xcg = string.Empty;
        private string _xcg_yc = string.Empty;
        /// <summary>
        /// _dzh_px and its partner _dzhpx_yc differ in underscore placement, so a search for
        /// _dzh_px_yc finds nothing.
        /// </summary>
        private string _dzh_px = string.Empty;
        private string _dzhpx_yc = string.Empty;
        private string _zam = string.Empty;
        private string _zam_yc = string.Empty;
        private string _lqjjc = string.Empty;
        private string _lqjjc_yc = string.Empty;
        private string _jsjb = string.Empty;
        private string _jsjb_yc = string.Empty;
        private string _mdzx = string.Empty;
        private string _mdscjg = string.Empty;
        private string _hivzx = string.Empty;
        private string _hivscjg = string.Empty;
        private string _ygbmky_zx = string.Empty;
        private string _ygbmky_jg = string.Empty;
        private string _ygbmkt_jg = string.Empty;
        private string _ygeky_jg = string.Empty;
        private string _ygykt_jg = string.Empty;
        private string _yghxktjg = string.Empty;
        private string _ygbmxdz = string.Empty;
        private string _ydfwm = string.Empty;
        private string _ydfwm_yc = string.Empty;
        private string _kycxjb = string.Empty;
        private string _qtjcyc = string.Empty;
        private string _chb = string.Empty;
        private string _chb_qt = string.Empty;
        /// <summary>
        /// _cjrq through _scczyxm form three date, name and id triples, wrapped by the Creation,
        /// Updater/Update and Deleter/Deletion properties. Nothing in this class fills them
        /// automatically, so callers assign the dates and operator values themselves.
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
        /// _zt is the last Byte field, exposed as RecordState and starting at DefaultValueForByte;
        /// its range is 0 to 255.
        /// </summary>
        private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        /// <summary>
        /// _last_modified is a DateTime like the others. No setter in this class touches it except
        /// its own, so it changes only when a caller assigns last_modified.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The Boolean fields start false explicitly, which equals the CLR default. A constructed
        /// instance and a deserialized one that lacks these elements therefore both report false.
        /// </summary>
        private Boolean _bsxw_hqbj = false;
        private Boolean _tgjc_hqbj = false;
        private Boolean _fkjc_hqbj = false;
        private Boolean _sysjc_hqbj = false;
        private Boolean _jcxx_hqbj = false;
        /// <summary>
        /// _bsxw_yqys and the _yqys fields after it pair by prefix with the _hqbj flags above. The
        /// exceptions are _fkbcjc_yqys, which has no _hqbj partner, and _jcxx_hqbj, which has no
        /// _yqys partner.
        /// </summary>
        private Boolean _bsxw_yqys = false;
        private Boolean _tgjc_yqys = false;
        private Boolean _fkjc_yqys = false;
        private Boolean _fkbcjc_yqys = false;
        private Boolean _sysjc_yqys = false;

        
        /// <summary>
        /// The body is empty, so all starting values come from the field initializers, which C#
        /// runs before this body. DataContractSerializer creates instances without calling any
        /// constructor or running those initializers. After deserialization, a member absent from
        /// the input therefore keeps its CLR default (null for strings, DateTime.MinValue for
        /// dates, 0 for Byte and Decimal) rather than string.Empty or the eroStandComm defaults.
        /// </summary>
        public MedicalRecordEntry()
        { }


            /// <summary>
            /// rzid
            /// </summary>
            [DataMember]      
        public string LogId
        {
            // LogId has no logic of its own: it exposes _rzid as contract member LogId, the name
            // the serializer writes. Renaming the property changes the serialized element, and
            // older payloads would no longer fill it. Members without an explicit Order are
            // written in alphabetical order, not in file order.
            get
            {
                return _rzid;
            }
            set
            {
                      // The setter stores the value as given. Assigning null replaces the
                      // string.Empty default, and the getter then returns null.
                      _rzid=value;      
            }
        }
        /// <summary>
        /// czyid
        /// </summary>
            [DataMember]      
        public string OperatorId
        {
            // OperatorId exposes _czyid under the contract name OperatorId. It pairs by name with
            // OperatorName but is stored separately.
            get
            {
                return _czyid;
            }
            set
            {
                      _czyid=value;      
            }
        }
        /// <summary>
        /// czyxm
        /// </summary>
            [DataMember]      
        public string OperatorName
        {
            // OperatorName exposes _czyxm. Setting OperatorId does not update it, so both must be
            // assigned to keep them consistent.
            get
            {
                return _czyxm;
            }
            set
            {
                      _czyxm=value;      
            }
        }
        /// <summary>
        /// rq
        /// </summary>
            [DataMember]      
        public DateTime RecordDate
        {
            // RecordDate exposes the DateTime _rq. Until it is set, it returns the
            // DefaultValueForNullDate value taken by the field initializer.
            get
            {
                return _rq;
            }
            set
            {
                      // DateTime is a value type, so _rq holds its own copy. The setter does no
                      // time-zone conversion, so Local, Utc and Unspecified values keep the Kind
                      // they were assigned with.
                      _rq=value;      
            }
        }
        /// <summary>
        /// status
        /// </summary>
            [DataMember]      
        public string status
        {
            // status keeps a lowercase name, and the contract member name is that exact spelling.
            // XML element names are case-sensitive, so a payload using Status would not fill it.
            get
            {
                return _status;
            }
            set
            {
                      _status=value;      
            }
        }
        /// <summary>
        /// rzbz
        /// </summary>
            [DataMember]      
        public string LogRemark
        {
            // LogRemark exposes _rzbz. No length limit, trimming or null check is applied here.
            get
            {
                return _rzbz;
            }
            set
            {
                      _rzbz=value;      
            }
        }
        /// <summary>
        /// yhid
        /// </summary>
            [DataMember]      
        public string UserId
        {
            // UserId exposes _yhid, a plain string with no format check.
            get
            {
                return _yhid;
            }
            set
            {
                      _yhid=value;      
            }
        }
        /// <summary>
        /// sjid
        /// </summary>
            [DataMember]      
        public string EventId
        {
            // EventId exposes _sjid and reads as an empty string until assigned.
            get
            {
                return _sjid;
            }
            set
            {
                      _sjid=value;      
            }
        }
        /// <summary>
        /// daid
        /// </summary>
            [DataMember]      
        public string ArchiveId
        {
            // ArchiveId exposes _daid. The class never compares it with, or links it to, the other
            // id members.
            get
            {
                return _daid;
            }
            set
            {
                      _daid=value;      
            }
        }
        /// <summary>
        /// jclx
        /// </summary>
            [DataMember]      
        public string InspectionType
        {
            // InspectionType exposes _jclx as free text; nothing restricts it to a fixed set of
            // values.
            get
            {
                return _jclx;
            }
            set
            {
                      _jclx=value;      
            }
        }
        /// <summary>
        /// grid
        /// </summary>
            [DataMember]      
        public string GroupId
        {
            // GroupId exposes _grid. Like the other *Id properties it is a string, so leading
            // zeros and mixed characters are kept exactly as assigned.
            get
            {
                return _grid;
            }
            set
            {
                      _grid=value;      
            }
        }
        /// <summary>
        /// fkjb
        /// </summary>
            [DataMember]      
        public string FollowUpLevel
        {
            // FollowUpLevel exposes _fkjb; its companion FollowUpLevelOther holds _fkjb_qt.
            get
            {
                return _fkjb;
            }
            set
            {
                      _fkjb=value;      
            }
        }
        /// <summary>
        /// fkjb_qt
        /// </summary>
            [DataMember]      
        public string FollowUpLevelOther
        {
            // FollowUpLevelOther exposes _fkjb_qt and is serialized as its own member, independent
            // of FollowUpLevel.
            get
            {
                return _fkjb_qt;
            }
            set
            {
                      _fkjb_qt=value;      
            }
        }
        /// <summary>
        /// fyyw
        /// </summary>
            [DataMember]      
        public string MedicineFee
        {
            // MedicineFee exposes _fyyw as a string, not a number, so no arithmetic or rounding
            // happens in this class.
            get
            {
                return _fyyw;
            }
            set
            {
                      _fyyw=value;      
            }
        }
        /// <summary>
        /// fyyw_qt
        /// </summary>
            [DataMember]      
        public string MedicineFeeOther
        {
            // MedicineFeeOther exposes _fyyw_qt and keeps its value even when MedicineFee is
            // cleared.
            get
            {
                return _fyyw_qt;
            }
            set
            {
                      _fyyw_qt=value;      
            }
        }
        /// <summary>
        /// zsym
        /// </summary>
            [DataMember]      
        public string Symptoms
        {
            // Symptoms exposes _zsym; SymptomsOther carries the _zsym_qt partner.
            get
            {
                return _zsym;
            }
            set
            {
                      _zsym=value;      
            }
        }
        /// <summary>
        /// zsym_qt
        /// </summary>
            [DataMember]      
        public string SymptomsOther
        {
            // SymptomsOther exposes _zsym_qt, which is stored and serialized separately from
            // Symptoms.
            get
            {
                return _zsym_qt;
            }
            set
            {
                      _zsym_qt=value;      
            }
        }
        /// <summary>
        /// bycs
        /// </summary>
            [DataMember]      
        public string PastIllnesses
        {
            // PastIllnesses exposes _bycs; its _bycs_qt partner is the lowercase property bycs_qt
            // below.
            get
            {
                return _bycs;
            }
            set
            {
                      _bycs=value;      
            }
        }
        /// <summary>
        /// bycs_qt
        /// </summary>
            [DataMember]      
        public string bycs_qt
        {
            // bycs_qt uses the field's own spelling as its property and contract name, unlike most
            // of its neighbours, so any rename changes the serialized element.
            get
            {
                return _bycs_qt;
            }
            set
            {
                      _bycs_qt=value;      
            }
        }
        /// <summary>
        /// cxsj
        /// </summary>
            [DataMember]      
        public string OnsetTime
        {
            // OnsetTime exposes _cxsj as a string, unlike the DateTime members. No parsing occurs,
            // so callers choose and keep the format themselves.
            get
            {
                return _cxsj;
            }
            set
            {
                      _cxsj=value;      
            }
        }
        /// <summary>
        /// tybycs
        /// </summary>
            [DataMember]      
        public string tybycs
        {
            // tybycs exposes _tybycs under the lowercase contract name tybycs.
            get
            {
                return _tybycs;
            }
            set
            {
                      _tybycs=value;      
            }
        }
        /// <summary>
        /// tysj
        /// </summary>
            [DataMember]      
        public DateTime VitalSignsDate
        {
            // VitalSignsDate exposes the DateTime _tysj, which starts at DefaultValueForNullDate.
            get
            {
                return _tysj;
            }
            set
            {
                      _tysj=value;      
            }
        }
        /// <summary>
        /// qfyxzm
        /// </summary>
            [DataMember]      
        public string Allergies
        {
            // Allergies exposes the string _qfyxzm. AllergyDate, which wraps _qfsj, is a separate
            // DateTime member, and this setter does not change it.
            get
            {
                return _qfyxzm;
            }
            set
            {
                      _qfyxzm=value;      
            }
        }
        /// <summary>
        /// qfsj
        /// </summary>
            [DataMember]      
        public DateTime AllergyDate
        {
            // AllergyDate exposes the DateTime _qfsj, independent of Allergies.
            get
            {
                return _qfsj;
            }
            set
            {
                      _qfsj=value;      
            }
        }
        /// <summary>
        /// cc
        /// </summary>
            [DataMember]      
        public string Measurement
        {
            // Measurement exposes _cc as plain text; no units are attached or checked.
            get
            {
                return _cc;
            }
            set
            {
                      _cc=value;      
            }
        }
        /// <summary>
        /// jq
        /// </summary>
            [DataMember]      
        public string Menses
        {
            // Menses exposes _jq; MensesSecondary holds the separate _jq2.
            get
            {
                return _jq;
            }
            set
            {
                      _jq=value;      
            }
        }
        /// <summary>
        /// jq2
        /// </summary>
            [DataMember]      
        public string MensesSecondary
        {
            // MensesSecondary exposes _jq2; nothing copies Menses into it.
            get
            {
                return _jq2;
            }
            set
            {
                      _jq2=value;      
            }
        }
        /// <summary>
        /// zq
        /// </summary>
            [DataMember]      
        public string Gravidity
        {
            // Gravidity exposes _zq as a string, so a count such as 2 is kept as the text "2" and
            // compares as text.
            get
            {
                return _zq;
            }
            set
            {
                      _zq=value;      
            }
        }
        /// <summary>
        /// zq2
        /// </summary>
            [DataMember]      
        public string Parity
        {
            // Parity exposes _zq2. As text, "10" sorts before "9" in an ordinal string comparison,
            // so sort numerically only after parsing.
            get
            {
                return _zq2;
            }
            set
            {
                      _zq2=value;      
            }
        }
        /// <summary>
        /// sfgl
        /// </summary>
            [DataMember]      
        public string Vaccinated
        {
            // Vaccinated exposes _sfgl, a string rather than a Boolean, so any yes/no encoding is
            // up to callers.
            get
            {
                return _sfgl;
            }
            set
            {
                      _sfgl=value;      
            }
        }
        /// <summary>
        /// mcyj
        /// </summary>
            [DataMember]      
        public DateTime SurgeryOpinion
        {
            // SurgeryOpinion is typed DateTime and exposes _mcyj, so it accepts only dates, not
            // text.
            get
            {
                return _mcyj;
            }
            set
            {
                      _mcyj=value;      
            }
        }
        /// <summary>
        /// yuejl
        /// </summary>
            [DataMember]      
        public string MenstrualRecord
        {
            // MenstrualRecord exposes _yuejl as free text.
            get
            {
                return _yuejl;
            }
            set
            {
                      _yuejl=value;      
            }
        }
        /// <summary>
        /// tj
        /// </summary>
            [DataMember]      
        public string PhysicalExam
        {
            // PhysicalExam exposes _tj as a single string, so structured results must be encoded
            // by the caller.
            get
            {
                return _tj;
            }
            set
            {
                      _tj=value;      
            }
        }
        /// <summary>
        /// mcfmrq
        /// </summary>
            [DataMember]      
        public DateTime ContraceptionDate
        {
            // ContraceptionDate exposes the DateTime _mcfmrq, which defaults to
            // DefaultValueForNullDate.
            get
            {
                return _mcfmrq;
            }
            set
            {
                      _mcfmrq=value;      
            }
        }
        /// <summary>
        /// cjhy
        /// </summary>
            [DataMember]      
        public string MarriageStatus
        {
            // MarriageStatus exposes _cjhy as text with no fixed set of values.
            get
            {
                return _cjhy;
            }
            set
            {
                      _cjhy=value;      
            }
        }
        /// <summary>
        /// hycs
        /// </summary>
            [DataMember]      
        public string ChildbirthCount
        {
            // ChildbirthCount exposes _hycs as a string; parse it before adding it to other
            // counts.
            get
            {
                return _hycs;
            }
            set
            {
                      _hycs=value;      
            }
        }
        /// <summary>
        /// hccs
        /// </summary>
            [DataMember]      
        public string Miscarriages
        {
            // Miscarriages exposes _hccs, stored as text like the other counts nearby.
            get
            {
                return _hccs;
            }
            set
            {
                      _hccs=value;      
            }
        }
        /// <summary>
        /// zyhc
        /// </summary>
            [DataMember]      
        public string Stillbirths
        {
            // Stillbirths exposes _zyhc; no check ties it to ChildbirthCount or Deliveries.
            get
            {
                return _zyhc;
            }
            set
            {
                      _zyhc=value;      
            }
        }
        /// <summary>
        /// zc
        /// </summary>
            [DataMember]      
        public string Posture
        {
            // Posture exposes _zc, a plain string.
            get
            {
                return _zc;
            }
            set
            {
                      _zc=value;      
            }
        }
        /// <summary>
        /// stsc
        /// </summary>
            [DataMember]      
        public string Deliveries
        {
            // Deliveries exposes _stsc. NaturalDeliveries and ArtificialDeliveries are separate
            // members, and the class never checks that they add up to this value, so "3" here
            // beside "1" and "1" is accepted as is.
            get
            {
                return _stsc;
            }
            set
            {
                      _stsc=value;      
            }
        }
        /// <summary>
        /// zrlc
        /// </summary>
            [DataMember]      
        public string NaturalDeliveries
        {
            // NaturalDeliveries exposes _zrlc as text.
            get
            {
                return _zrlc;
            }
            set
            {
                      _zrlc=value;      
            }
        }
        /// <summary>
        /// rglc
        /// </summary>
            [DataMember]      
        public string ArtificialDeliveries
        {
            // ArtificialDeliveries exposes _rglc as text.
            get
            {
                return _rglc;
            }
            set
            {
                      _rglc=value;      
            }
        }
        /// <summary>
        /// blrs_qt
        /// </summary>
            [DataMember]      
        public string OtherComplications
        {
            // OtherComplications exposes _blrs_qt.
            get
            {
                return _blrs_qt;
            }
            set
            {
                      _blrs_qt=value;      
            }
        }
        /// <summary>
        /// blrs_cs
        /// </summary>
            [DataMember]      
        public string ComplicationsSummary
        {
            // ComplicationsSummary exposes _blrs_cs, kept separate from OtherComplications.
            get
            {
                return _blrs_cs;
            }
            set
            {
                      _blrs_cs=value;      
            }
        }
        /// <summary>
        /// jwhys
        /// </summary>
            [DataMember]      
        public string jwhys
        {
            // jwhys uses its field spelling as both its property name and its contract name.
            get
            {
                return _jwhys;
            }
            set
            {
                      _jwhys=value;      
            }
        }
        /// <summary>
        /// zns
        /// </summary>
            [DataMember]      
        public string Medications
        {
            // Medications exposes _zns; MedicationCondition holds _znstqk separately.
            get
            {
                return _zns;
            }
            set
            {
                      _zns=value;      
            }
        }
        /// <summary>
        /// znstqk
        /// </summary>
            [DataMember]      
        public string MedicationCondition
        {
            // MedicationCondition exposes _znstqk, independent of Medications.
            get
            {
                return _znstqk;
            }
            set
            {
                      _znstqk=value;      
            }
        }
        /// <summary>
        /// jbmc
        /// </summary>
            [DataMember]      
        public string DiseaseName
        {
            // DiseaseName exposes _jbmc as free text.
            get
            {
                return _jbmc;
            }
            set
            {
                      _jbmc=value;      
            }
        }
        /// <summary>
        /// rsjb
        /// </summary>
            [DataMember]      
        public string InfectiousDisease
        {
            // InfectiousDisease exposes _rsjb; OtherInfectiousDisease wraps _qtrsjb.
            get
            {
                return _rsjb;
            }
            set
            {
                      _rsjb=value;      
            }
        }
        /// <summary>
        /// qtrsjb
        /// </summary>
            [DataMember]      
        public string OtherInfectiousDisease
        {
            // OtherInfectiousDisease exposes _qtrsjb, with no link to InfectiousDisease.
            get
            {
                return _qtrsjb;
            }
            set
            {
                      _qtrsjb=value;      
            }
        }
        /// <summary>
        /// pgc
        /// </summary>
            [DataMember]      
        public string Evaluation
        {
            // Evaluation exposes _pgc; EvaluationDate (_pgcrq) is set separately.
            get
            {
                return _pgc;
            }
            set
            {
                      _pgc=value;      
            }
        }
        /// <summary>
        /// pgcrq
        /// </summary>
            [DataMember]      
        public DateTime EvaluationDate
        {
            // EvaluationDate exposes the DateTime _pgcrq; setting Evaluation does not touch it.
            get
            {
                return _pgcrq;
            }
            set
            {
                      _pgcrq=value;      
            }
        }
        /// <summary>
        /// fmqxe
        /// </summary>
            [DataMember]      
        public string RadiationExposure
        {
            // RadiationExposure exposes _fmqxe; RadiationDetail and RadiationRemark wrap _qxe_mx
            // and _qxebz.
            get
            {
                return _fmqxe;
            }
            set
            {
                      _fmqxe=value;      
            }
        }
        /// <summary>
        /// qxe_mx
        /// </summary>
            [DataMember]      
        public string RadiationDetail
        {
            // RadiationDetail exposes _qxe_mx, independent of RadiationExposure.
            get
            {
                return _qxe_mx;
            }
            set
            {
                      _qxe_mx=value;      
            }
        }
        /// <summary>
        /// qxebz
        /// </summary>
            [DataMember]      
        public string RadiationRemark
        {
            // RadiationRemark exposes _qxebz.
            get
            {
                return _qxebz;
            }
            set
            {
                      _qxebz=value;      
            }
        }
        /// <summary>
        /// jsrl
        /// </summary>
            [DataMember]      
        public string CapacityLevel
        {
            // CapacityLevel exposes _jsrl as a string, so a level is not range-checked.
            get
            {
                return _jsrl;
            }
            set
            {
                      _jsrl=value;      
            }
        }
        /// <summary>
        /// yssc
        /// </summary>
            [DataMember]      
        public string CookingFuel
        {
            // CookingFuel exposes _yssc.
            get
            {
                return _yssc;
            }
            set
            {
                      _yssc=value;      
            }
        }
        /// <summary>
        /// sysrsh
        /// </summary>
            [DataMember]      
        public string sysrsh
        {
            // sysrsh uses its field spelling as the contract name.
            get
            {
                return _sysrsh;
            }
            set
            {
                      _sysrsh=value;      
            }
        }
        /// <summary>
        /// xy
        /// </summary>
            [DataMember]      
        public string BloodPressure
        {
            // BloodPressure exposes the string _xy. The Byte properties ExerciseLevel and
            // SleepQuality wrap _xy1 and _xy2, which share only the prefix with it.
            get
            {
                return _xy;
            }
            set
            {
                      _xy=value;      
            }
        }
        /// <summary>
        /// xyzs
        /// </summary>
            [DataMember]      
        public string Antihypertensives
        {
            // Antihypertensives exposes _xyzs.
            get
            {
                return _xyzs;
            }
            set
            {
                      _xyzs=value;      
            }
        }
        /// <summary>
        /// bdxy
        /// </summary>
            [DataMember]      
        public string SystolicBp
        {
            // SystolicBp exposes _bdxy as text, so a reading such as 120 is stored as the string
            // "120" and is never compared with DiastolicBp.
            get
            {
                return _bdxy;
            }
            set
            {
                      _bdxy=value;      
            }
        }
        /// <summary>
        /// bdxyfz
        /// </summary>
            [DataMember]      
        public string DiastolicBp
        {
            // DiastolicBp exposes _bdxyfz; nothing checks that it is lower than SystolicBp.
            get
            {
                return _bdxyfz;
            }
            set
            {
                      _bdxyfz=value;      
            }
        }
        /// <summary>
        /// yj
        /// </summary>
            [DataMember]      
        public string Treatment
        {
            // Treatment exposes _yj, a plain string.
            get
            {
                return _yj;
            }
            set
            {
                      _yj=value;      
            }
        }
        /// <summary>
        /// yjl
        /// </summary>
            [DataMember]      
        public string TreatmentLog
        {
            // TreatmentLog exposes _yjl, separate from Treatment.
            get
            {
                return _yjl;
            }
            set
            {
                      _yjl=value;      
            }
        }
        /// <summary>
        /// sydp
        /// </summary>
            [DataMember]      
        public string DietaryPattern
        {
            // DietaryPattern exposes _sydp; DietaryPatternName wraps _dpmc.
            get
            {
                return _sydp;
            }
            set
            {
                      _sydp=value;      
            }
        }
        /// <summary>
        /// dpmc
        /// </summary>
            [DataMember]      
        public string DietaryPatternName
        {
            // DietaryPatternName exposes _dpmc.
            get
            {
                return _dpmc;
            }
            set
            {
                      _dpmc=value;      
            }
        }
        /// <summary>
        /// kc
        /// </summary>
            [DataMember]      
        public string BodyWeight
        {
            // BodyWeight exposes _kc, while Weight wraps _tz. They are two separate fields, so
            // setting one leaves the other unchanged.
            get
            {
                return _kc;
            }
            set
            {
                      _kc=value;      
            }
        }
        /// <summary>
        /// yycx
        /// </summary>
            [DataMember]      
        public string VaccinationRecord
        {
            // VaccinationRecord exposes _yycx, unrelated in storage to the Vaccinated member.
            get
            {
                return _yycx;
            }
            set
            {
                      _yycx=value;      
            }
        }
        /// <summary>
        /// hjys
        /// </summary>
            [DataMember]      
        public string Environment
        {
            // Environment exposes _hjys; EnvironmentOther wraps _hjys_qt.
            get
            {
                return _hjys;
            }
            set
            {
                      _hjys=value;      
            }
        }
        /// <summary>
        /// hjys_qt
        /// </summary>
            [DataMember]      
        public string EnvironmentOther
        {
            // EnvironmentOther exposes _hjys_qt.
            get
            {
                return _hjys_qt;
            }
            set
            {
                      _hjys_qt=value;      
            }
        }
        /// <summary>
        /// gzyl
        /// </summary>
            [DataMember]      
        public string WorkPressure
        {
            // WorkPressure exposes _gzyl.
            get
            {
                return _gzyl;
            }
            set
            {
                      _gzyl=value;      
            }
        }
        /// <summary>
        /// tsgx
        /// </summary>
            [DataMember]      
        public string SpecialExposure
        {
            // SpecialExposure exposes _tsgx.
            get
            {
                return _tsgx;
            }
            set
            {
                      _tsgx=value;      
            }
        }
        /// <summary>
        /// jjyl
        /// </summary>
            [DataMember]      
        public string IncomeLevel
        {
            // IncomeLevel exposes _jjyl as text, not a number.
            get
            {
                return _jjyl;
            }
            set
            {
                      _jjyl=value;      
            }
        }
        /// <summary>
        /// hyzb
        /// </summary>
            [DataMember]      
        public string HealthInsurance
        {
            // HealthInsurance exposes _hyzb.
            get
            {
                return _hyzb;
            }
            set
            {
                      _hyzb=value;      
            }
        }
        /// <summary>
        /// sg
        /// </summary>
            [DataMember]      
        public string Height
        {
            // Height exposes _sg as a string; nothing converts units or derives other values from
            // it.
            get
            {
                return _sg;
            }
            set
            {
                      _sg=value;      
            }
        }
        /// <summary>
        /// tz
        /// </summary>
            [DataMember]      
        public string Weight
        {
            // Weight exposes _tz and is distinct from both BodyWeight (_kc) and WeightChange
            // (_tzzs).
            get
            {
                return _tz;
            }
            set
            {
                      _tz=value;      
            }
        }
        /// <summary>
        /// tzzs
        /// </summary>
            [DataMember]      
        public string WeightChange
        {
            // WeightChange exposes _tzzs; nothing computes it from Weight.
            get
            {
                return _tzzs;
            }
            set
            {
                      _tzzs=value;      
            }
        }
        /// <summary>
        /// xy1
        /// </summary>
            [DataMember]      
        public Byte ExerciseLevel
        {
            // ExerciseLevel exposes the Byte _xy1. The setter accepts any value from 0 to 255 with
            // no narrower range check.
            get
            {
                return _xy1;
            }
            set
            {
                      _xy1=value;      
            }
        }
        /// <summary>
        /// xy2
        /// </summary>
            [DataMember]      
        public Byte SleepQuality
        {
            // SleepQuality exposes the Byte _xy2. Assigning an int needs an explicit cast, and
            // (byte)256 in an unchecked context stores 0.
            get
            {
                return _xy2;
            }
            set
            {
                      _xy2=value;      
            }
        }
        /// <summary>
        /// jszt
        /// </summary>
            [DataMember]      
        public string LipidStatus
        {
            // LipidStatus exposes _jszt; LipidStatusAbnormal wraps _jszt_yc.
            get
            {
                return _jszt;
            }
            set
            {
                      _jszt=value;      
            }
        }
        /// <summary>
        /// jszt_yc
        /// </summary>
            [DataMember]      
        public string LipidStatusAbnormal
        {
            // LipidStatusAbnormal exposes _jszt_yc and keeps its value when LipidStatus changes.
            get
            {
                return _jszt_yc;
            }
            set
            {
                      _jszt_yc=value;      
            }
        }
        /// <summary>
        /// tstt
        /// </summary>
            [DataMember]      
        public string DiabetesStatus
        {
            // DiabetesStatus exposes _tstt; DiabetesAbnormal wraps _tstt_yc.
            get
            {
                return _tstt;
            }
            set
            {
                      _tstt=value;      
            }
        }
        /// <summary>
        /// tstt_yc
        /// </summary>
            [DataMember]      
        public string DiabetesAbnormal
        {
            // DiabetesAbnormal exposes _tstt_yc, independent of DiabetesStatus.
            get
            {
                return _tstt_yc;
            }
            set
            {
                      _tstt_yc=value;      
            }
        }
        /// <summary>
        /// wg
        /// </summary>
            [DataMember]      
        public string Obesity
        {
            // Obesity exposes _wg; ObesityAbnormal wraps _wg_yc.
            get
            {
                return _wg;
            }
            set
            {
                      _wg=value;      
            }
        }
        /// <summary>
        /// wg_yc
        /// </summary>
            [DataMember]      
        public string ObesityAbnormal
        {
            // ObesityAbnormal exposes _wg_yc.
            get
            {
                return _wg_yc;
            }
            set
            {
                      _wg_yc=value;      
            }
        }
        /// <summary>
        /// tsmr
        /// </summary>
            [DataMember]      
        public string DepressionStatus
        {
            // DepressionStatus exposes _tsmr; DepressionAbnormal wraps _tsmr_yc.
            get
            {
                return _tsmr;
            }
            set
            {
                      _tsmr=value;      
            }
        }
        /// <summary>
        /// tsmr_yc
        /// </summary>
            [DataMember]      
        public string DepressionAbnormal
        {
            // DepressionAbnormal exposes _tsmr_yc.
            get
            {
                return _tsmr_yc;
            }
            set
            {
                      _tsmr_yc=value;      
            }
        }
        /// <summary>
        /// pf
        /// </summary>
            [DataMember]      
        public string LungFunction
        {
            // LungFunction exposes _pf; LungFunctionAbnormal wraps _pf_yc.
            get
            {
                return _pf;
            }
            set
            {
                      _pf=value;      
            }
        }
        /// <summary>
        /// pf_yc
        /// </summary>
            [DataMember]      
        public string LungFunctionAbnormal
        {
            // LungFunctionAbnormal exposes _pf_yc.
            get
            {
                return _pf_yc;
            }
            set
            {
                      _pf_yc=value;      
            }
        }
        /// <summary>
        /// jzx
        /// </summary>
            [DataMember]      
        public string DentalStatus
        {
            // DentalStatus exposes _jzx; DentalAbnormal wraps _jzx_yc, and DentalResult is an
            // unrelated field further down.
            get
            {
                return _jzx;
            }
            set
            {
                      _jzx=value;      
            }
        }
        /// <summary>
        /// jzx_yc
        /// </summary>
            [DataMember]      
        public string DentalAbnormal
        {
            // DentalAbnormal exposes _jzx_yc.
            get
            {
                return _jzx_yc;
            }
            set
            {
                      _jzx_yc=value;      
            }
        }
        /// <summary>
        /// zy
        /// </summary>
            [DataMember]      
        public string OralHygiene
        {
            // OralHygiene exposes _zy; OralHygieneAbnormal wraps _zy_yc.
            get
            {
                return _zy;
            }
            set
            {
                      _zy=value;      
            }
        }
        /// <summary>
        /// zy_yc
        /// </summary>
            [DataMember]      
        public string OralHygieneAbnormal
        {
            // OralHygieneAbnormal exposes _zy_yc.
            get
            {
                return _zy_yc;
            }
            set
            {
                      _zy_yc=value;      
            }
        }
        /// <summary>
        /// fei
        /// </summary>
            [DataMember]      
        public string VisionStatus
        {
            // VisionStatus exposes _fei; VisionAbnormal wraps _fei_yc.
            get
            {
                return _fei;
            }
            set
            {
                      _fei=value;      
            }
        }
        /// <summary>
        /// fei_yc
        /// </summary>
            [DataMember]      
        public string VisionAbnormal
        {
            // VisionAbnormal exposes _fei_yc.
            get
            {
                return _fei_yc;
            }
            set
            {
                      _fei_yc=value;      
            }
        }
        /// <summary>
        /// gan
        /// </summary>
            [DataMember]      
        public string HearingStatus
        {
            // HearingStatus exposes _gan; HearingAbnormal wraps _gan_yc.
            get
            {
                return _gan;
            }
            set
            {
                      _gan=value;      
            }
        }
        /// <summary>
        /// gan_yc
        /// </summary>
            [DataMember]      
        public string HearingAbnormal
        {
            // HearingAbnormal exposes _gan_yc.
            get
            {
                return _gan_yc;
            }
            set
            {
                      _gan_yc=value;      
            }
        }
        /// <summary>
        /// szjz
        /// </summary>
            [DataMember]      
        public string CognitiveStatus
        {
            // CognitiveStatus exposes _szjz; CognitiveAbnormal wraps _szjz_yc.
            get
            {
                return _szjz;
            }
            set
            {
                      _szjz=value;      
            }
        }
        /// <summary>
        /// szjz_yc
        /// </summary>
            [DataMember]      
        public string CognitiveAbnormal
        {
            // CognitiveAbnormal exposes _szjz_yc, the last of the *_yc run that started with
            // _jszt_yc.
            get
            {
                return _szjz_yc;
            }
            set
            {
                      _szjz_yc=value;      
            }
        }
        /// <summary>
        /// zl
        /// </summary>
            [DataMember]      
        public string Exercise
        {
            // Exercise exposes the string _zl; ExerciseLevel is a separate Byte member.
            get
            {
                return _zl;
            }
            set
            {
                      _zl=value;      
            }
        }
        /// <summary>
        /// bsnl
        /// </summary>
            [DataMember]      
        public string ExerciseIntensity
        {
            // ExerciseIntensity exposes _bsnl as text.
            get
            {
                return _bsnl;
            }
            set
            {
                      _bsnl=value;      
            }
        }
        /// <summary>
        /// xn
        /// </summary>
            [DataMember]      
        public string SleepPattern
        {
            // SleepPattern exposes the string _xn, separate from the Byte SleepQuality.
            get
            {
                return _xn;
            }
            set
            {
                      _xn=value;      
            }
        }
        /// <summary>
        /// xl
        /// </summary>
            [DataMember]      
        public Byte SmokingLevel
        {
            // SmokingLevel exposes the Byte _xl; values outside 0 to 255 cannot be stored.
            get
            {
                return _xl;
            }
            set
            {
                      _xl=value;      
            }
        }
        /// <summary>
        /// slz
        /// </summary>
            [DataMember]      
        public string AlcoholFrequency
        {
            // AlcoholFrequency exposes _slz; AlcoholAmount wraps _sly.
            get
            {
                return _slz;
            }
            set
            {
                      _slz=value;      
            }
        }
        /// <summary>
        /// sly
        /// </summary>
            [DataMember]      
        public string AlcoholAmount
        {
            // AlcoholAmount exposes _sly as text, so no unit is enforced.
            get
            {
                return _sly;
            }
            set
            {
                      _sly=value;      
            }
        }
        /// <summary>
        /// gc_wy
        /// </summary>
            [DataMember]      
        public string ExamVisual
        {
            // ExamVisual exposes _gc_wy, the first of the _gc_ group.
            get
            {
                return _gc_wy;
            }
            set
            {
                      _gc_wy=value;      
            }
        }
        /// <summary>
        /// gc_fmw
        /// </summary>
            [DataMember]      
        public string ExamMedical
        {
            // ExamMedical exposes _gc_fmw.
            get
            {
                return _gc_fmw;
            }
            set
            {
                      _gc_fmw=value;      
            }
        }
        /// <summary>
        /// gc_zg
        /// </summary>
            [DataMember]      
        public string ExamSpine
        {
            // ExamSpine exposes _gc_zg. ExamSpinal below wraps the different field _ydjc_zg, so
            // the two are easy to confuse.
            get
            {
                return _gc_zg;
            }
            set
            {
                      _gc_zg=value;      
            }
        }
        /// <summary>
        /// gc_fj
        /// </summary>
            [DataMember]      
        public string ExamOther
        {
            // ExamOther exposes _gc_fj, the last _gc_ member.
            get
            {
                return _gc_fj;
            }
            set
            {
                      _gc_fj=value;      
            }
        }
        /// <summary>
        /// ydjc_wy
        /// </summary>
            [DataMember]      
        public string ReproductiveExam
        {
            // ReproductiveExam exposes _ydjc_wy, the first of the _ydjc_ group.
            get
            {
                return _ydjc_wy;
            }
            set
            {
                      _ydjc_wy=value;      
            }
        }
        /// <summary>
        /// ydjc_yd
        /// </summary>
            [DataMember]      
        public string ExamEyeDisease
        {
            // ExamEyeDisease exposes _ydjc_yd.
            get
            {
                return _ydjc_yd;
            }
            set
            {
                      _ydjc_yd=value;      
            }
        }
        /// <summary>
        /// ydjc_zg
        /// </summary>
            [DataMember]      
        public string ExamSpinal
        {
            // ExamSpinal exposes _ydjc_zg, not the _gc_zg behind ExamSpine.
            get
            {
                return _ydjc_zg;
            }
            set
            {
                      _ydjc_zg=value;      
            }
        }
        /// <summary>
        /// ydjc_gj
        /// </summary>
            [DataMember]      
        public string ExamBone
        {
            // ExamBone exposes _ydjc_gj.
            get
            {
                return _ydjc_gj;
            }
            set
            {
                      _ydjc_gj=value;      
            }
        }
        /// <summary>
        /// ydjc_szdjx
        /// </summary>
            [DataMember]      
        public string ExamRhythm
        {
            // ExamRhythm exposes _ydjc_szdjx.
            get
            {
                return _ydjc_szdjx;
            }
            set
            {
                      _ydjc_szdjx=value;      
            }
        }
        /// <summary>
        /// szdzl
        /// </summary>
            [DataMember]      
        public string ExamNeurology
        {
            // ExamNeurology exposes _szdzl, which has no _ydjc_ prefix despite its position in the
            // group.
            get
            {
                return _szdzl;
            }
            set
            {
                      _szdzl=value;      
            }
        }
        /// <summary>
        /// ydjc_fj
        /// </summary>
            [DataMember]      
        public string ExamAuxiliary
        {
            // ExamAuxiliary exposes _ydjc_fj.
            get
            {
                return _ydjc_fj;
            }
            set
            {
                      _ydjc_fj=value;      
            }
        }
        /// <summary>
        /// ydjc_ym
        /// </summary>
            [DataMember]      
        public string ExamSkin
        {
            // ExamSkin exposes _ydjc_ym.
            get
            {
                return _ydjc_ym;
            }
            set
            {
                      _ydjc_ym=value;      
            }
        }
        /// <summary>
        /// rfqk
        /// </summary>
            [DataMember]      
        public string RadiologyStatus
        {
            // RadiologyStatus exposes _rfqk; RadiologyAbnormal wraps _rfqk_yc.
            get
            {
                return _rfqk;
            }
            set
            {
                      _rfqk=value;      
            }
        }
        /// <summary>
        /// rfqk_yc
        /// </summary>
            [DataMember]      
        public string RadiologyAbnormal
        {
            // RadiologyAbnormal exposes _rfqk_yc.
            get
            {
                return _rfqk_yc;
            }
            set
            {
                      _rfqk_yc=value;      
            }
        }
        /// <summary>
        /// jcjg
        /// </summary>
            [DataMember]      
        public string InspectionResult
        {
            // InspectionResult exposes _jcjg; InspectionResultOther wraps _jcjg_qt.
            get
            {
                return _jcjg;
            }
            set
            {
                      _jcjg=value;      
            }
        }
        /// <summary>
        /// jcjg_qt
        /// </summary>
            [DataMember]      
        public string InspectionResultOther
        {
            // InspectionResultOther exposes _jcjg_qt.
            get
            {
                return _jcjg_qt;
            }
            set
            {
                      _jcjg_qt=value;      
            }
        }
        /// <summary>
        /// hqwszx
        /// </summary>
            [DataMember]      
        public string LabCenter
        {
            // LabCenter exposes _hqwszx.
            get
            {
                return _hqwszx;
            }
            set
            {
                      _hqwszx=value;      
            }
        }
        /// <summary>
        /// zxzdjg
        /// </summary>
            [DataMember]      
        public string LatestInspectionResult
        {
            // LatestInspectionResult exposes _zxzdjg. It is not refreshed when InspectionResult
            // changes; callers keep the two in step.
            get
            {
                return _zxzdjg;
            }
            set
            {
                      _zxzdjg=value;      
            }
        }
        /// <summary>
        /// yxyj
        /// </summary>
            [DataMember]      
        public string ImagingOpinion
        {
            // ImagingOpinion exposes _yxyj as text.
            get
            {
                return _yxyj;
            }
            set
            {
                      _yxyj=value;      
            }
        }
        /// <summary>
        /// jcrq
        /// </summary>
            [DataMember]      
        public DateTime InspectionDate
        {
            // InspectionDate exposes the DateTime _jcrq, which starts at DefaultValueForNullDate
            // like every date here.
            get
            {
                return _jcrq;
            }
            set
            {
                      _jcrq=value;      
            }
        }
        /// <summary>
        /// jcjgid
        /// </summary>
            [DataMember]      
        public string InspectionUnitId
        {
            // InspectionUnitId exposes _jcjgid; InspectionUnitName wraps _jcjgmc and is not looked
            // up from it.
            get
            {
                return _jcjgid;
            }
            set
            {
                      _jcjgid=value;      
            }
        }
        /// <summary>
        /// jcjgmc
        /// </summary>
            [DataMember]      
        public string InspectionUnitName
        {
            // InspectionUnitName exposes _jcjgmc.
            get
            {
                return _jcjgmc;
            }
            set
            {
                      _jcjgmc=value;      
            }
        }
        /// <summary>
        /// jcysid
        /// </summary>
            [DataMember]      
        public string jcysid
        {
            // jcysid keeps its field spelling as the property and contract name, while its partner
            // uses the name InspectorName.
            get
            {
                return _jcysid;
            }
            set
            {
                      _jcysid=value;      
            }
        }
        /// <summary>
        /// jcys
        /// </summary>
            [DataMember]      
        public string InspectorName
        {
            // InspectorName exposes _jcys and is set independently of jcysid.
            get
            {
                return _jcys;
            }
            set
            {
                      _jcys=value;      
            }
        }
        /// <summary>
        /// zz
        /// </summary>
            [DataMember]      
        public string Residence
        {
            // Residence exposes _zz as a plain string.
            get
            {
                return _zz;
            }
            set
            {
                      _zz=value;      
            }
        }
        /// <summary>
        /// zzjgid
        /// </summary>
            [DataMember]      
        public string ResidenceUnitId
        {
            // ResidenceUnitId exposes _zzjgid; ResidenceUnitName wraps _zzjgmc.
            get
            {
                return _zzjgid;
            }
            set
            {
                      _zzjgid=value;      
            }
        }
        /// <summary>
        /// zzjgmc
        /// </summary>
            [DataMember]      
        public string ResidenceUnitName
        {
            // ResidenceUnitName exposes _zzjgmc.
            get
            {
                return _zzjgmc;
            }
            set
            {
                      _zzjgmc=value;      
            }
        }
        /// <summary>
        /// zzrq
        /// </summary>
            [DataMember]      
        public DateTime ResidenceDate
        {
            // ResidenceDate exposes the DateTime _zzrq.
            get
            {
                return _zzrq;
            }
            set
            {
                      _zzrq=value;      
            }
        }
        /// <summary>
        /// yyrq
        /// </summary>
            [DataMember]      
        public DateTime ReleaseDate
        {
            // ReleaseDate exposes the DateTime _yyrq; nothing checks its order relative to
            // ResidenceDate.
            get
            {
                return _yyrq;
            }
            set
            {
                      _yyrq=value;      
            }
        }
        /// <summary>
        /// xsxb
        /// </summary>
            [DataMember]      
        public string Gender
        {
            // Gender exposes _xsxb as free text, with no fixed set of values.
            get
            {
                return _xsxb;
            }
            set
            {
                      _xsxb=value;      
            }
        }
        /// <summary>
        /// nqjgr
        /// </summary>
            [DataMember]      
        public string CommunityContact
        {
            // CommunityContact exposes _nqjgr.
            get
            {
                return _nqjgr;
            }
            set
            {
                      _nqjgr=value;      
            }
        }
        /// <summary>
        /// dcgr
        /// </summary>
            [DataMember]      
        public string FollowUpDoctor
        {
            // FollowUpDoctor exposes _dcgr.
            get
            {
                return _dcgr;
            }
            set
            {
                      _dcgr=value;      
            }
        }
        /// <summary>
        /// qjd
        /// </summary>
            [DataMember]      
        public string FamilyDoctor
        {
            // FamilyDoctor exposes _qjd.
            get
            {
                return _qjd;
            }
            set
            {
                      _qjd=value;      
            }
        }
        /// <summary>
        /// axwsy
        /// </summary>
            [DataMember]      
        public string ServiceProvider
        {
            // ServiceProvider exposes _axwsy.
            get
            {
                return _axwsy;
            }
            set
            {
                      _axwsy=value;      
            }
        }
        /// <summary>
        /// ph
        /// </summary>
            [DataMember]      
        public string Phone
        {
            // Phone exposes _ph as a string, so leading zeros, spaces or a leading plus sign are
            // kept exactly as entered.
            get
            {
                return _ph;
            }
            set
            {
                      _ph=value;      
            }
        }
        /// <summary>
        /// lqjsc
        /// </summary>
            [DataMember]      
        public string LeisureActivity
        {
            // LeisureActivity exposes _lqjsc.
            get
            {
                return _lqjsc;
            }
            set
            {
                      _lqjsc=value;      
            }
        }
        /// <summary>
        /// syyytsc
        /// </summary>
            [DataMember]      
        public string PreferredLanguage
        {
            // PreferredLanguage exposes _syyytsc.
            get
            {
                return _syyytsc;
            }
            set
            {
                      _syyytsc=value;      
            }
        }
        /// <summary>
        /// xhdb
        /// </summary>
            [DataMember]      
        public Decimal Haemoglobin
        {
            // Haemoglobin exposes the Decimal _xhdb. An unset value equals DefaultValueForDecimal,
            // so a real measurement equal to that default cannot be told apart from an unset one.
            get
            {
                return _xhdb;
            }
            set
            {
                      // The setter does not round. Decimal keeps its scale, so 5.250m and 5.25m
                      // compare equal but remain distinct in their stored scale.
                      _xhdb=value;      
            }
        }
        /// <summary>
        /// hxb
        /// </summary>
            [DataMember]      
        public Decimal RedCellCount
        {
            // RedCellCount exposes the Decimal _hxb.
            get
            {
                return _hxb;
            }
            set
            {
                      _hxb=value;      
            }
        }
        /// <summary>
        /// xxb
        /// </summary>
            [DataMember]      
        public Decimal WhiteCellCount
        {
            // WhiteCellCount exposes the Decimal _xxb.
            get
            {
                return _xxb;
            }
            set
            {
                      _xxb=value;      
            }
        }
        /// <summary>
        /// bxb
        /// </summary>
            [DataMember]      
        public Decimal PlateletCount
        {
            // PlateletCount exposes the Decimal _bxb.
            get
            {
                return _bxb;
            }
            set
            {
                      _bxb=value;      
            }
        }
        /// <summary>
        /// dhxbbl
        /// </summary>
            [DataMember]      
        public string NeutrophilRatio
        {
            // NeutrophilRatio exposes _dhxbbl as text, unlike the Decimal counts above, so "0.6"
            // and "60%" are both accepted unchanged.
            get
            {
                return _dhxbbl;
            }
            set
            {
                      _dhxbbl=value;      
            }
        }
        /// <summary>
        /// lbxbbl
        /// </summary>
            [DataMember]      
        public string LymphocyteRatio
        {
            // LymphocyteRatio exposes _lbxbbl as text.
            get
            {
                return _lbxbbl;
            }
            set
            {
                      _lbxbbl=value;      
            }
        }
        /// <summary>
        /// sjxlxbbl
        /// </summary>
            [DataMember]      
        public string MonocyteRatio
        {
            // MonocyteRatio exposes _sjxlxbbl as text.
            get
            {
                return _sjxlxbbl;
            }
            set
            {
                      _sjxlxbbl=value;      
            }
        }
        /// <summary>
        /// ssxlxbbl
        /// </summary>
            [DataMember]      
        public string EosinophilRatio
        {
            // EosinophilRatio exposes _ssxlxbbl as text.
            get
            {
                return _ssxlxbbl;
            }
            set
            {
                      _ssxlxbbl=value;      
            }
        }
        /// <summary>
        /// zxxlxbbl
        /// </summary>
            [DataMember]      
        public string BasophilRatio
        {
            // BasophilRatio exposes _zxxlxbbl; nothing checks that the ratios in this run sum to
            // any total.
            get
            {
                return _zxxlxbbl;
            }
            set
            {
                      _zxxlxbbl=value;      
            }
        }
        /// <summary>
        /// abo
        /// </summary>
            [DataMember]      
        public string BloodType
        {
            // BloodType exposes _abo; RhFactor wraps _rh separately.
            get
            {
                return _abo;
            }
            set
            {
                      _abo=value;      
            }
        }
        /// <summary>
        /// rh
        /// </summary>
            [DataMember]      
        public string RhFactor
        {
            // RhFactor exposes _rh as a string.
            get
            {
                return _rh;
            }
            set
            {
                      _rh=value;      
            }
        }
        /// <summary>
        /// xt
        /// </summary>
            [DataMember]      
        public Decimal UrineTest
        {
            // UrineTest exposes the Decimal _xt, defaulting to DefaultValueForDecimal.
            get
            {
                return _xt;
            }
            set
            {
                      _xt=value;      
            }
        }
        /// <summary>
        /// hbsag
        /// </summary>
            [DataMember]      
        public string hbsag
        {
            // hbsag keeps its lowercase field spelling as the contract name, while HbsAb and HbcAb
            // below use mixed case; the serialized names follow each property exactly.
            get
            {
                return _hbsag;
            }
            set
            {
                      _hbsag=value;      
            }
        }
        /// <summary>
        /// hbsab
        /// </summary>
            [DataMember]      
        public string HbsAb
        {
            // HbsAb exposes _hbsab under the contract name HbsAb.
            get
            {
                return _hbsab;
            }
            set
            {
                      _hbsab=value;      
            }
        }
        /// <summary>
        /// hbeag
        /// </summary>
            [DataMember]      
        public string hbeag
        {
            // hbeag keeps its lowercase contract name.
            get
            {
                return _hbeag;
            }
            set
            {
                      _hbeag=value;      
            }
        }
        /// <summary>
        /// hbeab
        /// </summary>
            [DataMember]      
        public string hbeab
        {
            // hbeab keeps its lowercase contract name.
            get
            {
                return _hbeab;
            }
            set
            {
                      _hbeab=value;      
            }
        }
        /// <summary>
        /// hbcab
        /// </summary>
            [DataMember]      
        public string HbcAb
        {
            // HbcAb exposes _hbcab.
            get
            {
                return _hbcab;
            }
            set
            {
                      _hbcab=value;      
            }
        }
        /// <summary>
        /// gbzam
        /// </summary>
            [DataMember]      
        public Decimal FastingBloodGlucose
        {
            // FastingBloodGlucose exposes the Decimal _gbzam.
            get
            {
                return _gbzam;
            }
            set
            {
                      _gbzam=value;      
            }
        }
        /// <summary>
        /// jg
        /// </summary>
            [DataMember]      
        public Decimal LiverFunction
        {
            // LiverFunction exposes the Decimal _jg, a single number rather than text.
            get
            {
                return _jg;
            }
            set
            {
                      _jg=value;      
            }
        }
        /// <summary>
        /// cjzxjs
        /// </summary>
            [DataMember]      
        public Decimal TotalCholesterol
        {
            // TotalCholesterol exposes the Decimal _cjzxjs.
            get
            {
                return _cjzxjs;
            }
            set
            {
                      _cjzxjs=value;      
            }
        }
        /// <summary>
        /// hivsc
        /// </summary>
            [DataMember]      
        public string hivsc
        {
            // hivsc keeps its lowercase spelling as the contract name; HivStatus and HivResult
            // further down wrap different fields.
            get
            {
                return _hivsc;
            }
            set
            {
                      _hivsc=value;      
            }
        }
        /// <summary>
        /// fzbdigg
        /// </summary>
            [DataMember]      
        public string FecalOccultBlood
        {
            // FecalOccultBlood exposes _fzbdigg.
            get
            {
                return _fzbdigg;
            }
            set
            {
                      _fzbdigg=value;      
            }
        }
        /// <summary>
        /// mdlxt
        /// </summary>
            [DataMember]      
        public string Ecg
        {
            // Ecg exposes _mdlxt as text.
            get
            {
                return _mdlxt;
            }
            set
            {
                      _mdlxt=value;      
            }
        }
        /// <summary>
        /// jxbbdigg
        /// </summary>
            [DataMember]      
        public string Ultrasound
        {
            // Ultrasound exposes _jxbbdigg; UltrasoundDetail wraps _jxbbdigm.
            get
            {
                return _jxbbdigg;
            }
            set
            {
                      _jxbbdigg=value;      
            }
        }
        /// <summary>
        /// jxbbdigm
        /// </summary>
            [DataMember]      
        public string UltrasoundDetail
        {
            // UltrasoundDetail exposes _jxbbdigm.
            get
            {
                return _jxbbdigm;
            }
            set
            {
                      _jxbbdigm=value;      
            }
        }
        /// <summary>
        /// gxtigg
        /// </summary>
            [DataMember]      
        public string gxtigg
        {
            // gxtigg keeps its field spelling as the contract name.
            get
            {
                return _gxtigg;
            }
            set
            {
                      _gxtigg=value;      
            }
        }
        /// <summary>
        /// gxtigm
        /// </summary>
            [DataMember]      
        public string gxtigm
        {
            // gxtigm keeps its field spelling as the contract name.
            get
            {
                return _gxtigm;
            }
            set
            {
                      _gxtigm=value;      
            }
        }
        /// <summary>
        /// bsxw_jcysid
        /// </summary>
            [DataMember]      
        public string bsxw_jcysid
        {
            // bsxw_jcysid keeps its field spelling, while the rest of the _bsxw_ group uses
            // Bsxw-prefixed names.
            get
            {
                return _bsxw_jcysid;
            }
            set
            {
                      _bsxw_jcysid=value;      
            }
        }
        /// <summary>
        /// bsxw_jcys
        /// </summary>
            [DataMember]      
        public string BsxwInspectorName
        {
            // BsxwInspectorName exposes _bsxw_jcys.
            get
            {
                return _bsxw_jcys;
            }
            set
            {
                      _bsxw_jcys=value;      
            }
        }
        /// <summary>
        /// bsxw_jcrq
        /// </summary>
            [DataMember]      
        public DateTime BsxwInspectionDate
        {
            // BsxwInspectionDate exposes the DateTime _bsxw_jcrq, independent of InspectionDate.
            get
            {
                return _bsxw_jcrq;
            }
            set
            {
                      _bsxw_jcrq=value;      
            }
        }
        /// <summary>
        /// bsxw_jcjgid
        /// </summary>
            [DataMember]      
        public string BsxwUnitId
        {
            // BsxwUnitId exposes _bsxw_jcjgid.
            get
            {
                return _bsxw_jcjgid;
            }
            set
            {
                      _bsxw_jcjgid=value;      
            }
        }
        /// <summary>
        /// bsxw_jcjg
        /// </summary>
            [DataMember]      
        public string BsxwUnitName
        {
            // BsxwUnitName exposes _bsxw_jcjg, whose field name lacks the mc ending used by
            // _jcjgmc.
            get
            {
                return _bsxw_jcjg;
            }
            set
            {
                      _bsxw_jcjg=value;      
            }
        }
        /// <summary>
        /// tgjc_jcysid
        /// </summary>
            [DataMember]      
        public string tgjc_jcysid
        {
            // tgjc_jcysid keeps its field spelling, like the other *_jcysid members.
            get
            {
                return _tgjc_jcysid;
            }
            set
            {
                      _tgjc_jcysid=value;      
            }
        }
        /// <summary>
        /// tgjc_jcys
        /// </summary>
            [DataMember]      
        public string TgjcInspectorName
        {
            // TgjcInspectorName exposes _tgjc_jcys.
            get
            {
                return _tgjc_jcys;
            }
            set
            {
                      _tgjc_jcys=value;      
            }
        }
        /// <summary>
        /// tgjc_jcrq
        /// </summary>
            [DataMember]      
        public DateTime TgjcInspectionDate
        {
            // TgjcInspectionDate exposes the DateTime _tgjc_jcrq. The _tgjc_ group has no unit id
            // or name fields.
            get
            {
                return _tgjc_jcrq;
            }
            set
            {
                      _tgjc_jcrq=value;      
            }
        }
        /// <summary>
        /// fkjc_jcysid
        /// </summary>
            [DataMember]      
        public string fkjc_jcysid
        {
            // fkjc_jcysid keeps its field spelling.
            get
            {
                return _fkjc_jcysid;
            }
            set
            {
                      _fkjc_jcysid=value;      
            }
        }
        /// <summary>
        /// fkjc_jcys
        /// </summary>
            [DataMember]      
        public string FkjcInspectorName
        {
            // FkjcInspectorName exposes _fkjc_jcys.
            get
            {
                return _fkjc_jcys;
            }
            set
            {
                      _fkjc_jcys=value;      
            }
        }
        /// <summary>
        /// fkjc_jcrq
        /// </summary>
            [DataMember]      
        public DateTime FkjcInspectionDate
        {
            // FkjcInspectionDate exposes the DateTime _fkjc_jcrq. Like _tgjc_, the _fkjc_ group
            // has no unit fields.
            get
            {
                return _fkjc_jcrq;
            }
            set
            {
                      _fkjc_jcrq=value;      
            }
        }
        /// <summary>
        /// hyjc_ysid
        /// </summary>
            [DataMember]      
        public string hyjc_ysid
        {
            // hyjc_ysid keeps its field spelling and, unlike its sibling groups, omits jc before
            // ysid.
            get
            {
                return _hyjc_ysid;
            }
            set
            {
                      _hyjc_ysid=value;      
            }
        }
        /// <summary>
        /// hyjc_jcys
        /// </summary>
            [DataMember]      
        public string hyjc_jcys
        {
            // hyjc_jcys keeps its field spelling, unlike the PascalCase *InspectorName members of
            // the other groups.
            get
            {
                return _hyjc_jcys;
            }
            set
            {
                      _hyjc_jcys=value;      
            }
        }
        /// <summary>
        /// hyjc_jcjgid
        /// </summary>
            [DataMember]      
        public string HyjcUnitId
        {
            // HyjcUnitId exposes _hyjc_jcjgid.
            get
            {
                return _hyjc_jcjgid;
            }
            set
            {
                      _hyjc_jcjgid=value;      
            }
        }
        /// <summary>
        /// hyjc_jcjgmc
        /// </summary>
            [DataMember]      
        public string HyjcUnitName
        {
            // HyjcUnitName exposes _hyjc_jcjgmc.
            get
            {
                return _hyjc_jcjgmc;
            }
            set
            {
                      _hyjc_jcjgmc=value;      
            }
        }
        /// <summary>
        /// hyjc_jcrq
        /// </summary>
            [DataMember]      
        public DateTime HyjcInspectionDate
        {
            // HyjcInspectionDate exposes the DateTime _hyjc_jcrq.
            get
            {
                return _hyjc_jcrq;
            }
            set
            {
                      _hyjc_jcrq=value;      
            }
        }
        /// <summary>
        /// bcjcjg
        /// </summary>
            [DataMember]      
        public string BcInspectionResult
        {
            // BcInspectionResult exposes _bcjcjg, which has no underscore after bc, unlike the
            // _bc_ fields below.
            get
            {
                return _bcjcjg;
            }
            set
            {
                      _bcjcjg=value;      
            }
        }
        /// <summary>
        /// jjyy
        /// </summary>
            [DataMember]      
        public string ReferralReason
        {
            // ReferralReason exposes _jjyy.
            get
            {
                return _jjyy;
            }
            set
            {
                      _jjyy=value;      
            }
        }
        /// <summary>
        /// ycms
        /// </summary>
            [DataMember]      
        public string AbnormalDescription
        {
            // AbnormalDescription exposes _ycms.
            get
            {
                return _ycms;
            }
            set
            {
                      _ycms=value;      
            }
        }
        /// <summary>
        /// bcbz
        /// </summary>
            [DataMember]      
        public string SupplementRemark
        {
            // SupplementRemark exposes _bcbz.
            get
            {
                return _bcbz;
            }
            set
            {
                      _bcbz=value;      
            }
        }
        /// <summary>
        /// bc_jcdh
        /// </summary>
            [DataMember]      
        public string BcInspectionNumber
        {
            // BcInspectionNumber exposes _bc_jcdh as a string, so any leading zeros are kept.
            get
            {
                return _bc_jcdh;
            }
            set
            {
                      _bc_jcdh=value;      
            }
        }
        /// <summary>
        /// bc_jcrq
        /// </summary>
            [DataMember]      
        public DateTime BcInspectionDate
        {
            // BcInspectionDate exposes the DateTime _bc_jcrq.
            get
            {
                return _bc_jcrq;
            }
            set
            {
                      _bc_jcrq=value;      
            }
        }
        /// <summary>
        /// bc_jcjgid
        /// </summary>
            [DataMember]      
        public string BcUnitId
        {
            // BcUnitId exposes _bc_jcjgid.
            get
            {
                return _bc_jcjgid;
            }
            set
            {
                      _bc_jcjgid=value;      
            }
        }
        /// <summary>
        /// bc_jcjmc
        /// </summary>
            [DataMember]      
        public string BcUnitName
        {
            // BcUnitName exposes _bc_jcjmc, spelled without the g that _jcjgmc has.
            get
            {
                return _bc_jcjmc;
            }
            set
            {
                      _bc_jcjmc=value;      
            }
        }
        /// <summary>
        /// bc_jcysid
        /// </summary>
            [DataMember]      
        public string bc_jcysid
        {
            // bc_jcysid keeps its field spelling as the contract name.
            get
            {
                return _bc_jcysid;
            }
            set
            {
                      _bc_jcysid=value;      
            }
        }
        /// <summary>
        /// bc_jcys
        /// </summary>
            [DataMember]      
        public string bc_jcys
        {
            // bc_jcys keeps its field spelling as the contract name.
            get
            {
                return _bc_jcys;
            }
            set
            {
                      _bc_jcys=value;      
            }
        }
        /// <summary>
        /// xygx
        /// </summary>
            [DataMember]      
        public string FamilyRelation
        {
            // FamilyRelation exposes _xygx.
            get
            {
                return _xygx;
            }
            set
            {
                      _xygx=value;      
            }
        }
        /// <summary>
        /// jws
        /// </summary>
            [DataMember]      
        public string PastSurgeries
        {
            // PastSurgeries exposes _jws, a field separate from Surgeries (_sss).
            get
            {
                return _jws;
            }
            set
            {
                      _jws=value;      
            }
        }
        /// <summary>
        /// xbs
        /// </summary>
            [DataMember]      
        public string ChiefComplaint
        {
            // ChiefComplaint exposes _xbs.
            get
            {
                return _xbs;
            }
            set
            {
                      _xbs=value;      
            }
        }
        /// <summary>
        /// qksm
        /// </summary>
            [DataMember]      
        public string OtherDescription
        {
            // OtherDescription exposes _qksm.
            get
            {
                return _qksm;
            }
            set
            {
                      _qksm=value;      
            }
        }
        /// <summary>
        /// sss
        /// </summary>
            [DataMember]      
        public string Surgeries
        {
            // Surgeries exposes _sss; SurgeriesDescription wraps _sss_sm.
            get
            {
                return _sss;
            }
            set
            {
                      _sss=value;      
            }
        }
        /// <summary>
        /// sss_sm
        /// </summary>
            [DataMember]      
        public string SurgeriesDescription
        {
            // SurgeriesDescription exposes _sss_sm.
            get
            {
                return _sss_sm;
            }
            set
            {
                      _sss_sm=value;      
            }
        }
        /// <summary>
        /// jzycs
        /// </summary>
            [DataMember]      
        public string FamilyMedicalHistory
        {
            // FamilyMedicalHistory exposes _jzycs.
            get
            {
                return _jzycs;
            }
            set
            {
                      _jzycs=value;      
            }
        }
        /// <summary>
        /// ycshzgx
        /// </summary>
            [DataMember]      
        public string ExposureRelation
        {
            // ExposureRelation exposes _ycshzgx.
            get
            {
                return _ycshzgx;
            }
            set
            {
                      _ycshzgx=value;      
            }
        }
        /// <summary>
        /// jqhps
        /// </summary>
            [DataMember]      
        public string PastFamilyDisease
        {
            // PastFamilyDisease exposes _jqhps, separate from FamilyMedicalHistory.
            get
            {
                return _jqhps;
            }
            set
            {
                      _jqhps=value;      
            }
        }
        /// <summary>
        /// xbts
        /// </summary>
            [DataMember]      
        public string ChronicDisease
        {
            // ChronicDisease exposes _xbts; ChronicDiseaseAbnormal wraps _xbts_yc.
            get
            {
                return _xbts;
            }
            set
            {
                      _xbts=value;      
            }
        }
        /// <summary>
        /// xbts_yc
        /// </summary>
            [DataMember]      
        public string ChronicDiseaseAbnormal
        {
            // ChronicDiseaseAbnormal exposes _xbts_yc.
            get
            {
                return _xbts_yc;
            }
            set
            {
                      _xbts_yc=value;      
            }
        }
        /// <summary>
        /// kyfjh
        /// </summary>
            [DataMember]      
        public string AllergicHistory
        {
            // AllergicHistory exposes _kyfjh, a field separate from Allergies (_qfyxzm).
            get
            {
                return _kyfjh;
            }
            set
            {
                      _kyfjh=value;      
            }
        }
        /// <summary>
        /// kyfjh_yc
        /// </summary>
            [DataMember]      
        public string AllergicHistoryAbnormal
        {
            // AllergicHistoryAbnormal exposes _kyfjh_yc.
            get
            {
                return _kyfjh_yc;
            }
            set
            {
                      _kyfjh_yc=value;      
            }
        }
        /// <summary>
        /// ncg
        /// </summary>
            [DataMember]      
        public string EarlyCancer
        {
            // EarlyCancer exposes _ncg; EarlyCancerAbnormal wraps _ncg_yc.
            get
            {
                return _ncg;
            }
            set
            {
                      _ncg=value;      
            }
        }
        /// <summary>
        /// ncg_yc
        /// </summary>
            [DataMember]      
        public string EarlyCancerAbnormal
        {
            // EarlyCancerAbnormal exposes _ncg_yc.
            get
            {
                return _ncg_yc;
            }
            set
            {
                      _ncg_yc=value;      
            }
        }
        /// <summary>
        /// xcg
        /// </summary>
            [DataMember]      
        public string SpecialCancer
        {
            // SpecialCancer exposes _xcg; SpecialCancerAbnormal wraps _xcg_yc.
            get
            {
                return _xcg;
            }
            set
            {
                      _xcg=value;      
            }
        }
        /// <summary>
        /// xcg_yc
        /// </summary>
            [DataMember]      
        public string SpecialCancerAbnormal
        {
            // SpecialCancerAbnormal exposes _xcg_yc.
            get
            {
                return _xcg_yc;
            }
            set
            {
                      _xcg_yc=value;      
            }
        }
        /// <summary>
        /// dzh_px
        /// </summary>
            [DataMember]      
        public string GlycemicRisk
        {
            // GlycemicRisk exposes _dzh_px, spelled with an underscore between dzh and px.
            get
            {
                return _dzh_px;
            }
            set
            {
                      _dzh_px=value;      
            }
        }
        /// <summary>
        /// dzhpx_yc
        /// </summary>
            [DataMember]      
        public string GlycemicRiskAbnormal
        {
            // GlycemicRiskAbnormal exposes _dzhpx_yc, spelled without that underscore.
            get
            {
                return _dzhpx_yc;
            }
            set
            {
                      _dzhpx_yc=value;      
            }
        }
        /// <summary>
        /// zam
        /// </summary>
            [DataMember]      
        public string CardiacStatus
        {
            // CardiacStatus exposes _zam; CardiacAbnormal wraps _zam_yc.
            get
            {
                return _zam;
            }
            set
            {
                      _zam=value;      
            }
        }
        /// <summary>
        /// zam_yc
        /// </summary>
            [DataMember]      
        public string CardiacAbnormal
        {
            // CardiacAbnormal exposes _zam_yc.
            get
            {
                return _zam_yc;
            }
            set
            {
                      _zam_yc=value;      
            }
        }
        /// <summary>
        /// lqjjc
        /// </summary>
            [DataMember]      
        public string StrokeStatus
        {
            // StrokeStatus exposes _lqjjc; StrokeAbnormal wraps _lqjjc_yc.
            get
            {
                return _lqjjc;
            }
            set
            {
                      _lqjjc=value;      
            }
        }
        /// <summary>
        /// lqjjc_yc
        /// </summary>
            [DataMember]      
        public string StrokeAbnormal
        {
            // StrokeAbnormal exposes _lqjjc_yc.
            get
            {
                return _lqjjc_yc;
            }
            set
            {
                      _lqjjc_yc=value;      
            }
        }
        /// <summary>
        /// jsjb
        /// </summary>
            [DataMember]      
        public string KidneyDisease
        {
            // KidneyDisease exposes _jsjb; KidneyDiseaseAbnormal wraps _jsjb_yc.
            get
            {
                return _jsjb;
            }
            set
            {
                      _jsjb=value;      
            }
        }
        /// <summary>
        /// jsjb_yc
        /// </summary>
            [DataMember]      
        public string KidneyDiseaseAbnormal
        {
            // KidneyDiseaseAbnormal exposes _jsjb_yc.
            get
            {
                return _jsjb_yc;
            }
            set
            {
                      _jsjb_yc=value;      
            }
        }
        /// <summary>
        /// mdzx
        /// </summary>
            [DataMember]      
        public string ManagementCategory
        {
            // ManagementCategory exposes _mdzx; ManagementResult wraps _mdscjg.
            get
            {
                return _mdzx;
            }
            set
            {
                      _mdzx=value;      
            }
        }
        /// <summary>
        /// mdscjg
        /// </summary>
            [DataMember]      
        public string ManagementResult
        {
            // ManagementResult exposes _mdscjg.
            get
            {
                return _mdscjg;
            }
            set
            {
                      _mdscjg=value;      
            }
        }
        /// <summary>
        /// hivzx
        /// </summary>
            [DataMember]      
        public string HivStatus
        {
            // HivStatus exposes _hivzx, separate from hivsc.
            get
            {
                return _hivzx;
            }
            set
            {
                      _hivzx=value;      
            }
        }
        /// <summary>
        /// hivscjg
        /// </summary>
            [DataMember]      
        public string HivResult
        {
            // HivResult exposes _hivscjg.
            get
            {
                return _hivscjg;
            }
            set
            {
                      _hivscjg=value;      
            }
        }
        /// <summary>
        /// ygbmky_zx
        /// </summary>
            [DataMember]      
        public string CountyHealthAdvice
        {
            // CountyHealthAdvice exposes _ygbmky_zx, the first of the _yg fields.
            get
            {
                return _ygbmky_zx;
            }
            set
            {
                      _ygbmky_zx=value;      
            }
        }
        /// <summary>
        /// ygbmky_jg
        /// </summary>
            [DataMember]      
        public string CountyHealthResult
        {
            // CountyHealthResult exposes _ygbmky_jg.
            get
            {
                return _ygbmky_jg;
            }
            set
            {
                      _ygbmky_jg=value;      
            }
        }
        /// <summary>
        /// ygbmkt_jg
        /// </summary>
            [DataMember]      
        public string CountyTreatmentResult
        {
            // CountyTreatmentResult exposes _ygbmkt_jg.
            get
            {
                return _ygbmkt_jg;
            }
            set
            {
                      _ygbmkt_jg=value;      
            }
        }
        /// <summary>
        /// ygeky_jg
        /// </summary>
            [DataMember]      
        public string EyeExamResult
        {
            // EyeExamResult exposes _ygeky_jg.
            get
            {
                return _ygeky_jg;
            }
            set
            {
                      _ygeky_jg=value;      
            }
        }
        /// <summary>
        /// ygykt_jg
        /// </summary>
            [DataMember]      
        public string DentalResult
        {
            // DentalResult exposes _ygykt_jg, not the _jzx field behind DentalStatus.
            get
            {
                return _ygykt_jg;
            }
            set
            {
                      _ygykt_jg=value;      
            }
        }
        /// <summary>
        /// yghxktjg
        /// </summary>
            [DataMember]      
        public string RespiratoryResult
        {
            // RespiratoryResult exposes _yghxktjg, which has no underscore before jg.
            get
            {
                return _yghxktjg;
            }
            set
            {
                      _yghxktjg=value;      
            }
        }
        /// <summary>
        /// ygbmxdz
        /// </summary>
            [DataMember]      
        public string ReferralDestination
        {
            // ReferralDestination exposes _ygbmxdz.
            get
            {
                return _ygbmxdz;
            }
            set
            {
                      _ygbmxdz=value;      
            }
        }
        /// <summary>
        /// ydfwm
        /// </summary>
            [DataMember]      
        public string SpecialistReferral
        {
            // SpecialistReferral exposes _ydfwm; SpecialistReferralAbnormal wraps _ydfwm_yc.
            get
            {
                return _ydfwm;
            }
            set
            {
                      _ydfwm=value;      
            }
        }
        /// <summary>
        /// ydfwm_yc
        /// </summary>
            [DataMember]      
        public string SpecialistReferralAbnormal
        {
            // SpecialistReferralAbnormal exposes _ydfwm_yc.
            get
            {
                return _ydfwm_yc;
            }
            set
            {
                      _ydfwm_yc=value;      
            }
        }
        /// <summary>
        /// kycxjb
        /// </summary>
            [DataMember]      
        public string GeneticDisease
        {
            // GeneticDisease exposes _kycxjb.
            get
            {
                return _kycxjb;
            }
            set
            {
                      _kycxjb=value;      
            }
        }
        /// <summary>
        /// qtjcyc
        /// </summary>
            [DataMember]      
        public string OtherInspectionAbnormal
        {
            // OtherInspectionAbnormal exposes _qtjcyc.
            get
            {
                return _qtjcyc;
            }
            set
            {
                      _qtjcyc=value;      
            }
        }
        /// <summary>
        /// chb
        /// </summary>
            [DataMember]      
        public string HepatitisB
        {
            // HepatitisB exposes _chb; HepatitisBOther wraps _chb_qt.
            get
            {
                return _chb;
            }
            set
            {
                      _chb=value;      
            }
        }
        /// <summary>
        /// chb_qt
        /// </summary>
            [DataMember]      
        public string HepatitisBOther
        {
            // HepatitisBOther exposes _chb_qt.
            get
            {
                return _chb_qt;
            }
            set
            {
                      _chb_qt=value;      
            }
        }
        /// <summary>
        /// cjrq
        /// </summary>
            [DataMember]      
        public DateTime CreationDate
        {
            // CreationDate exposes the DateTime _cjrq. Nothing stamps it on construction, so it
            // stays at DefaultValueForNullDate until assigned.
            get
            {
                return _cjrq;
            }
            set
            {
                      _cjrq=value;      
            }
        }
        /// <summary>
        /// cjczyxm
        /// </summary>
            [DataMember]      
        public string CreatorName
        {
            // CreatorName exposes _cjczyxm.
            get
            {
                return _cjczyxm;
            }
            set
            {
                      _cjczyxm=value;      
            }
        }
        /// <summary>
        /// cjczyid
        /// </summary>
            [DataMember]      
        public string CreatorId
        {
            // CreatorId exposes _cjczyid; it is not tied to OperatorId.
            get
            {
                return _cjczyid;
            }
            set
            {
                      _cjczyid=value;      
            }
        }
        /// <summary>
        /// gxrq
        /// </summary>
            [DataMember]      
        public DateTime UpdateDate
        {
            // UpdateDate exposes the DateTime _gxrq. It is not refreshed by other setters, so
            // changing a property does not move it.
            get
            {
                return _gxrq;
            }
            set
            {
                      _gxrq=value;      
            }
        }
        /// <summary>
        /// gxczyxm
        /// </summary>
            [DataMember]      
        public string UpdaterName
        {
            // UpdaterName exposes _gxczyxm.
            get
            {
                return _gxczyxm;
            }
            set
            {
                      _gxczyxm=value;      
            }
        }
        /// <summary>
        /// gxczyid
        /// </summary>
            [DataMember]      
        public string UpdaterId
        {
            // UpdaterId exposes _gxczyid.
            get
            {
                return _gxczyid;
            }
            set
            {
                      _gxczyid=value;      
            }
        }
        /// <summary>
        /// scrq
        /// </summary>
            [DataMember]      
        public DateTime DeletionDate
        {
            // DeletionDate exposes the DateTime _scrq. Setting it removes nothing; it is only a
            // stored value.
            get
            {
                return _scrq;
            }
            set
            {
                      _scrq=value;      
            }
        }
        /// <summary>
        /// scczyid
        /// </summary>
            [DataMember]      
        public string DeleterId
        {
            // DeleterId exposes _scczyid. Its order is id then name, the reverse of the Creator
            // and Updater triples.
            get
            {
                return _scczyid;
            }
            set
            {
                      _scczyid=value;      
            }
        }
        /// <summary>
        /// scczyxm
        /// </summary>
            [DataMember]      
        public string DeleterName
        {
            // DeleterName exposes _scczyxm.
            get
            {
                return _scczyxm;
            }
            set
            {
                      _scczyxm=value;      
            }
        }
        /// <summary>
        /// zt
        /// </summary>
            [DataMember]      
        public Byte RecordState
        {
            // RecordState exposes the Byte _zt, starting at DefaultValueForByte. No other member
            // reads it, and nothing limits it below 255.
            get
            {
                return _zt;
            }
            set
            {
                      _zt=value;      
            }
        }
        /// <summary>
        /// dwid
        /// </summary>
            [DataMember]      
        public string OrganizationId
        {
            // OrganizationId exposes _dwid.
            get
            {
                return _dwid;
            }
            set
            {
                      _dwid=value;      
            }
        }
        /// <summary>
        /// last_modified
        /// </summary>
            [DataMember]      
        public DateTime last_modified
        {
            // last_modified keeps its lowercase, underscored spelling as the contract name. No
            // other setter updates it.
            get
            {
                return _last_modified;
            }
            set
            {
                      _last_modified=value;      
            }
        }
        /// <summary>
        /// bsxw_hqbj
        /// </summary>
            [DataMember]      
        public Boolean BsxwRetrieved
        {
            // BsxwRetrieved exposes _bsxw_hqbj and starts false.
            get
            {
                return _bsxw_hqbj;
            }
            set
            {
                      _bsxw_hqbj=value;      
            }
        }
        /// <summary>
        /// tgjc_hqbj
        /// </summary>
            [DataMember]      
        public Boolean TgjcRetrieved
        {
            // TgjcRetrieved exposes _tgjc_hqbj and starts false.
            get
            {
                return _tgjc_hqbj;
            }
            set
            {
                      _tgjc_hqbj=value;      
            }
        }
        /// <summary>
        /// fkjc_hqbj
        /// </summary>
            [DataMember]      
        public Boolean FkjcRetrieved
        {
            // FkjcRetrieved exposes _fkjc_hqbj.
            get
            {
                return _fkjc_hqbj;
            }
            set
            {
                      _fkjc_hqbj=value;      
            }
        }
        /// <summary>
        /// sysjc_hqbj
        /// </summary>
            [DataMember]      
        public Boolean SysjcRetrieved
        {
            // SysjcRetrieved exposes _sysjc_hqbj.
            get
            {
                return _sysjc_hqbj;
            }
            set
            {
                      _sysjc_hqbj=value;      
            }
        }
        /// <summary>
        /// jcxx_hqbj
        /// </summary>
            [DataMember]      
        public Boolean JcxxRetrieved
        {
            // JcxxRetrieved exposes _jcxx_hqbj, which has no *PendingReview partner.
            get
            {
                return _jcxx_hqbj;
            }
            set
            {
                      _jcxx_hqbj=value;      
            }
        }
        /// <summary>
        /// bsxw_yqys
        /// </summary>
            [DataMember]      
        public Boolean BsxwPendingReview
        {
            // BsxwPendingReview exposes _bsxw_yqys. Setting it leaves BsxwRetrieved unchanged.
            get
            {
                return _bsxw_yqys;
            }
            set
            {
                      _bsxw_yqys=value;      
            }
        }
        /// <summary>
        /// tgjc_yqys
        /// </summary>
            [DataMember]      
        public Boolean TgjcPendingReview
        {
            // TgjcPendingReview exposes _tgjc_yqys.
            get
            {
                return _tgjc_yqys;
            }
            set
            {
                      _tgjc_yqys=value;      
            }
        }
        /// <summary>
        /// fkjc_yqys
        /// </summary>
            [DataMember]      
        public Boolean FkjcPendingReview
        {
            // FkjcPendingReview exposes _fkjc_yqys.
            get
            {
                return _fkjc_yqys;
            }
            set
            {
                      _fkjc_yqys=value;      
            }
        }
        /// <summary>
        /// fkbcjc_yqys
        /// </summary>
            [DataMember]      
        public Boolean FkbcjcPendingReview
        {
            // FkbcjcPendingReview exposes _fkbcjc_yqys, which has no *Retrieved partner.
            get
            {
                return _fkbcjc_yqys;
            }
            set
            {
                      _fkbcjc_yqys=value;      
            }
        }
        /// <summary>
        /// sysjc_yqys
        /// </summary>
            [DataMember]      
        public Boolean SysjcPendingReview
        {
            // SysjcPendingReview exposes _sysjc_yqys, the last member of the contract in file
            // order, though the serializer orders members alphabetically.
            get
            {
                return _sysjc_yqys;
            }
            set
            {
                      _sysjc_yqys=value;      
            }
        }

    }
}
