/*
 * Holds one record of the dm_yyfx_yyxq data contract as a plain mutable object. It starts with a
 * header of string IDs, a category, an age range, a unit, a version, a byte status and creation
 * and update details. These are followed by many double measures, most in triples of a base value
 * with _n and _v variants, then a few single doubles and one decimal. Every public property reads
 * and writes its own private backing field and nothing else, so a value set by a caller or a
 * serializer is exactly what is read back. The fields start from string.Empty or the DefaultValue
 * members of eroStandComm, and the DataMember names decide how each value appears when serialized.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// The contract name and namespace are set explicitly, so serialized instances are named
    /// dm_yyfx_yyxq in that contract namespace rather than after the CLR class DemandAnalysis or
    /// the namespace Database. Renaming the class leaves the wire format as it is, while changing
    /// either string breaks exchange with any peer that expects the current names.
    /// </summary>
    [DataContract(Name = "dm_yyfx_yyxq", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class DemandAnalysis
    {
        /// <summary>
        /// The body is empty, but the field initializers run before it, so an instance made with
        /// new starts with empty strings and the DefaultValue members. DataContractSerializer
        /// creates objects without calling a constructor or running field initializers, so a member
        /// missing from incoming data ends up as null, zero or DateTime.MinValue rather than those
        /// defaults.
        /// </summary>
        public DemandAnalysis()
        {

        }
        #region Model
        /// <summary>
        /// String fields start as string.Empty, yet every setter stores what it is given, null
        /// included, so code reading UserId or the other string properties cannot rely on a
        /// non-null value. DataContractSerializer keeps the difference, writing null as a nil
        /// element and an empty string as an empty one.
        /// </summary>
        string _yhid=string.Empty;
        /// <summary>
        /// Nothing here checks that the demand ID is unique, non-empty or well formed; any such
        /// rule belongs to the code that stores or looks up these records.
        /// </summary>
        string _yyxqid=string.Empty;
        string _lb=string.Empty;
        string _ry=string.Empty;
        /// <summary>
        /// Both age bounds start from DefaultValue.DefaultValueForDouble, whose value is defined in
        /// eroStandComm. Code that must tell an unset bound from a real one should compare with
        /// that member rather than with a literal number.
        /// </summary>
        double _qsnl= DefaultValue.DefaultValueForDouble;
        double _zznl= DefaultValue.DefaultValueForDouble;
        string _dwid=string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot hold null, so an unset version or date holds
        /// DefaultValue.DefaultValueForNullDate instead. A check for a missing date must compare
        /// with that member.
        /// </summary>
        DateTime _bbh= DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Status is a byte, so only 0 through 255 fit. An int must be cast explicitly, and in an
        /// unchecked context a larger value wraps; for example, 300 becomes 300 minus 256, which is
        /// 44.
        /// </summary>
        byte _zt= DefaultValue.DefaultValueForByte;
        /// <summary>
        /// CreatedDate and UpdatedDate are independent fields, and the class never stamps either
        /// one itself, so whoever saves a record has to set them.
        /// </summary>
        DateTime _cjrq=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The creator's ID and name live in separate fields, so nothing keeps CreatorName in step
        /// with CreatorId when one of them is changed.
        /// </summary>
        string _cjczyid=string.Empty;
        string _cjczyxm=string.Empty;
        DateTime _gxrq=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// From here the measures mostly come in triples of a base field, an _n field and a _v
        /// field, each behind its own property and data member. The class keeps no link between the
        /// three: none is computed from another, and nothing checks that they agree.
        /// </summary>
        double _nl=DefaultValue.DefaultValueForDouble;
        double _nl_n=DefaultValue.DefaultValueForDouble;
        double _nl_v=DefaultValue.DefaultValueForDouble;
        double _sf=DefaultValue.DefaultValueForDouble;
        double _sf_n=DefaultValue.DefaultValueForDouble;
        double _sf_v=DefaultValue.DefaultValueForDouble;
        double _dbz=DefaultValue.DefaultValueForDouble;
        double _dbz_n=DefaultValue.DefaultValueForDouble;
        double _dbz_v=DefaultValue.DefaultValueForDouble;
        double _zf=DefaultValue.DefaultValueForDouble;
        double _zf_n=DefaultValue.DefaultValueForDouble;
        double _zf_v=DefaultValue.DefaultValueForDouble;
        double _ssxw=DefaultValue.DefaultValueForDouble;
        double _ssxw_n=DefaultValue.DefaultValueForDouble;
        double _ssxw_v=DefaultValue.DefaultValueForDouble;
        double _tshhw=DefaultValue.DefaultValueForDouble;
        double _tshhw_n=DefaultValue.DefaultValueForDouble;
        double _tshhw_v=DefaultValue.DefaultValueForDouble;
        double _hf=DefaultValue.DefaultValueForDouble;
        double _hf_n=DefaultValue.DefaultValueForDouble;
        double _hf_v=DefaultValue.DefaultValueForDouble;
        double _hlbs=DefaultValue.DefaultValueForDouble;
        double _hlbs_n=DefaultValue.DefaultValueForDouble;
        double _hlbs_v=DefaultValue.DefaultValueForDouble;
        double _va=DefaultValue.DefaultValueForDouble;
        double _va_n=DefaultValue.DefaultValueForDouble;
        double _va_v=DefaultValue.DefaultValueForDouble;
        double _vb1=DefaultValue.DefaultValueForDouble;
        double _vb1_n=DefaultValue.DefaultValueForDouble;
        double _vb1_v=DefaultValue.DefaultValueForDouble;
        double _vb2=DefaultValue.DefaultValueForDouble;
        double _vb2_n=DefaultValue.DefaultValueForDouble;
        double _vb2_v=DefaultValue.DefaultValueForDouble;
        double _nks=DefaultValue.DefaultValueForDouble;
        double _nks_n=DefaultValue.DefaultValueForDouble;
        double _nks_v=DefaultValue.DefaultValueForDouble;
        double _vb6=DefaultValue.DefaultValueForDouble;
        double _vb6_n=DefaultValue.DefaultValueForDouble;
        double _vb6_v=DefaultValue.DefaultValueForDouble;
        double _vb12=DefaultValue.DefaultValueForDouble;
        double _vb12_n=DefaultValue.DefaultValueForDouble;
        double _vb12_v=DefaultValue.DefaultValueForDouble;
        double _ys=DefaultValue.DefaultValueForDouble;
        double _ys_n=DefaultValue.DefaultValueForDouble;
        double _ys_v=DefaultValue.DefaultValueForDouble;
        double _vc=DefaultValue.DefaultValueForDouble;
        double _vc_n=DefaultValue.DefaultValueForDouble;
        double _vc_v=DefaultValue.DefaultValueForDouble;
        double _vd=DefaultValue.DefaultValueForDouble;
        double _vd_n=DefaultValue.DefaultValueForDouble;
        double _vd_v=DefaultValue.DefaultValueForDouble;
        double _ve=DefaultValue.DefaultValueForDouble;
        double _ve_n=DefaultValue.DefaultValueForDouble;
        double _ve_v=DefaultValue.DefaultValueForDouble;
        double _jia=DefaultValue.DefaultValueForDouble;
        double _jia_n=DefaultValue.DefaultValueForDouble;
        double _jia_v=DefaultValue.DefaultValueForDouble;
        double _na=DefaultValue.DefaultValueForDouble;
        double _na_n=DefaultValue.DefaultValueForDouble;
        double _na_v=DefaultValue.DefaultValueForDouble;
        double _gai=DefaultValue.DefaultValueForDouble;
        double _gai_n=DefaultValue.DefaultValueForDouble;
        double _gai_v=DefaultValue.DefaultValueForDouble;
        double _mei=DefaultValue.DefaultValueForDouble;
        double _mei_n=DefaultValue.DefaultValueForDouble;
        double _mei_v=DefaultValue.DefaultValueForDouble;
        double _tie=DefaultValue.DefaultValueForDouble;
        double _tie_n=DefaultValue.DefaultValueForDouble;
        double _tie_v=DefaultValue.DefaultValueForDouble;
        double _meng=DefaultValue.DefaultValueForDouble;
        double _meng_n=DefaultValue.DefaultValueForDouble;
        double _meng_v=DefaultValue.DefaultValueForDouble;
        double _xin=DefaultValue.DefaultValueForDouble;
        double _xin_n=DefaultValue.DefaultValueForDouble;
        double _xin_v=DefaultValue.DefaultValueForDouble;
        double _tong=DefaultValue.DefaultValueForDouble;
        double _tong_n=DefaultValue.DefaultValueForDouble;
        double _tong_v=DefaultValue.DefaultValueForDouble;
        double _lin=DefaultValue.DefaultValueForDouble;
        double _lin_n=DefaultValue.DefaultValueForDouble;
        double _lin_v=DefaultValue.DefaultValueForDouble;
        double _xi=DefaultValue.DefaultValueForDouble;
        double _xi_n=DefaultValue.DefaultValueForDouble;
        double _xi_v=DefaultValue.DefaultValueForDouble;
        double _zfs=DefaultValue.DefaultValueForDouble;
        double _zfs_n=DefaultValue.DefaultValueForDouble;
        double _zfs_v=DefaultValue.DefaultValueForDouble;
        double _dgc=DefaultValue.DefaultValueForDouble;
        double _dgc_n=DefaultValue.DefaultValueForDouble;
        double _dgc_v=DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// The ajs_ fields keep the same triple layout with a two-part prefix. Their properties
        /// capitalise each part and drop the underscores, so _ajs_zl_n is read through AjsZlNominal
        /// while its data member is still named ajs_zl_n.
        /// </summary>
        double _ajs_zl=DefaultValue.DefaultValueForDouble;
        double _ajs_zl_n=DefaultValue.DefaultValueForDouble;
        double _ajs_zl_v=DefaultValue.DefaultValueForDouble;
        double _ajs_yl=DefaultValue.DefaultValueForDouble;
        double _ajs_yl_n=DefaultValue.DefaultValueForDouble;
        double _ajs_yl_v=DefaultValue.DefaultValueForDouble;
        double _ajs_liang=DefaultValue.DefaultValueForDouble;
        double _ajs_liang_n=DefaultValue.DefaultValueForDouble;
        double _ajs_liang_v=DefaultValue.DefaultValueForDouble;
        double _ajs_lai=DefaultValue.DefaultValueForDouble;
        double _ajs_lai_n=DefaultValue.DefaultValueForDouble;
        double _ajs_lai_v=DefaultValue.DefaultValueForDouble;
        double _ajs_dan=DefaultValue.DefaultValueForDouble;
        double _ajs_dan_n=DefaultValue.DefaultValueForDouble;
        double _ajs_dan_v=DefaultValue.DefaultValueForDouble;
        double _ajs_guang=DefaultValue.DefaultValueForDouble;
        double _ajs_guang_n=DefaultValue.DefaultValueForDouble;
        double _ajs_guang_v=DefaultValue.DefaultValueForDouble;
        double _ajs_bb=DefaultValue.DefaultValueForDouble;
        double _ajs_bb_n=DefaultValue.DefaultValueForDouble;
        double _ajs_bb_v=DefaultValue.DefaultValueForDouble;
        double _ajs_luo=DefaultValue.DefaultValueForDouble;
        double _ajs_luo_n=DefaultValue.DefaultValueForDouble;
        double _ajs_luo_v=DefaultValue.DefaultValueForDouble;
        double _ajs_su=DefaultValue.DefaultValueForDouble;
        double _ajs_su_n=DefaultValue.DefaultValueForDouble;
        double _ajs_su_v=DefaultValue.DefaultValueForDouble;
        double _ajs_se=DefaultValue.DefaultValueForDouble;
        double _ajs_se_n=DefaultValue.DefaultValueForDouble;
        double _ajs_se_v=DefaultValue.DefaultValueForDouble;
        double _ajs_jie=DefaultValue.DefaultValueForDouble;
        double _ajs_jie_n=DefaultValue.DefaultValueForDouble;
        double _ajs_jie_v=DefaultValue.DefaultValueForDouble;
        double _ajs_jing=DefaultValue.DefaultValueForDouble;
        double _ajs_jing_n=DefaultValue.DefaultValueForDouble;
        double _ajs_jing_v=DefaultValue.DefaultValueForDouble;
        double _ajs_zu=DefaultValue.DefaultValueForDouble;
        double _ajs_zu_n=DefaultValue.DefaultValueForDouble;
        double _ajs_zu_v=DefaultValue.DefaultValueForDouble;
        double _ajs_bin=DefaultValue.DefaultValueForDouble;
        double _ajs_bin_n=DefaultValue.DefaultValueForDouble;
        double _ajs_bin_v=DefaultValue.DefaultValueForDouble;
        double _ajs_td=DefaultValue.DefaultValueForDouble;
        double _ajs_td_n=DefaultValue.DefaultValueForDouble;
        double _ajs_td_v=DefaultValue.DefaultValueForDouble;
        double _ajs_gu=DefaultValue.DefaultValueForDouble;
        double _ajs_gu_n=DefaultValue.DefaultValueForDouble;
        double _ajs_gu_v=DefaultValue.DefaultValueForDouble;
        double _ajs_gan=DefaultValue.DefaultValueForDouble;
        double _ajs_gan_n=DefaultValue.DefaultValueForDouble;
        double _ajs_gan_v=DefaultValue.DefaultValueForDouble;
        double _ajs_pu=DefaultValue.DefaultValueForDouble;
        double _ajs_pu_n=DefaultValue.DefaultValueForDouble;
        double _ajs_pu_v=DefaultValue.DefaultValueForDouble;
        double _ajs_si=DefaultValue.DefaultValueForDouble;
        double _ajs_si_n=DefaultValue.DefaultValueForDouble;
        double _ajs_si_v=DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// dw and zw are the last complete triples before the sc group, which departs from the
        /// pattern.
        /// </summary>
        double _dw=DefaultValue.DefaultValueForDouble;
        double _dw_n=DefaultValue.DefaultValueForDouble;
        double _dw_v=DefaultValue.DefaultValueForDouble;
        double _zw=DefaultValue.DefaultValueForDouble;
        double _zw_n=DefaultValue.DefaultValueForDouble;
        double _zw_v=DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// Only the _n and _v doubles of sc are declared here; its base value is the decimal field
        /// declared last, so the three sc values do not share one numeric type.
        /// </summary>
        double _sc_n=DefaultValue.DefaultValueForDouble;
        double _sc_v=DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// yssc is a full triple again, declared between the split parts of the sc group, so
        /// related fields are not always adjacent in declaration order.
        /// </summary>
        double _yssc=DefaultValue.DefaultValueForDouble;
        double _yssc_n=DefaultValue.DefaultValueForDouble;
        double _yssc_v=DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// qsn, qsy, zzn and zzy are single doubles with no _n or _v companions; each is serialized
        /// under its own name only.
        /// </summary>
        double _qsn=DefaultValue.DefaultValueForDouble;
        double _qsy=DefaultValue.DefaultValueForDouble;
        double _zzn=DefaultValue.DefaultValueForDouble;
        double _zzy=DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// The only decimal in the class. C# has no implicit conversion between decimal and double,
        /// so comparing Sc with ScNominal or ScVerified needs an explicit cast. Casting a double
        /// that is NaN, infinite or beyond about 7.9e28 to decimal throws an OverflowException.
        /// </summary>
        decimal _sc=DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember(Name = "yhid")]
        public string UserId
        {
            // The value is stored as is, with no trimming, validation or change notification, and
            // the getter returns the same reference that was set.
            set{ _yhid=value;}
            get{return _yhid;}
        }
        /// <summary>
        /// 因人分析需求ID
        /// </summary>
        [DataMember(Name = "yyxqid")]
        public string DemandId
        {
            // Every property pairs a set and a get accessor. DataContractSerializer needs the set
            // accessor to fill a property data member, so removing a setter makes serializing or
            // deserializing this type fail with an InvalidDataContractException.
            set{ _yyxqid=value;}
            get{return _yyxqid;}
        }
        /// <summary>
        /// 类别
        /// </summary>
        [DataMember(Name = "lb")]
        public string Category
        {
            // As far as this class goes, Category is free text; no list of allowed values is
            // checked when it is set.
            set{ _lb=value;}
            get{return _lb;}
        }
        /// <summary>
        /// 人员
        /// </summary>
        [DataMember(Name = "ry")]
        public string Staff
        {
            set{ _ry=value;}
            get{return _ry;}
        }
        /// <summary>
        /// 起始年龄
        /// </summary>
        [DataMember(Name = "qsnl")]
        public double StartAge
        {
            // StartAge and EndAge are stored separately, and nothing keeps StartAge at or below
            // EndAge. A reversed pair such as 60 and 18 is accepted and passed on unchanged, and
            // negative ages are accepted too.
            set{ _qsnl=value;}
            get{return _qsnl;}
        }
        /// <summary>
        /// 终止年龄
        /// </summary>
        [DataMember(Name = "zznl")]
        public double EndAge
        {
            // EndAge is a double, so a fractional bound such as 6.5 is kept as given rather than
            // rounded to a whole number.
            set{ _zznl=value;}
            get{return _zznl;}
        }
        /// <summary>
        /// 单位
        /// </summary>
        [DataMember(Name = "dwid")]
        public string UnitId
        {
            // UnitId is a plain string with no check against any list of units; an unknown or
            // empty ID is stored like any other.
            set{ _dwid=value;}
            get{return _dwid;}
        }
        /// <summary>
        /// 版本号
        /// </summary>
        [DataMember(Name = "bbh")]
        public DateTime VersionNo
        {
            // The version is held as a DateTime, so two versions compare by DateTime ordering.
            // DataContractSerializer writes the value's Kind with it, a UTC value with a Z suffix
            // and a local one with an offset, so the same moment can serialize differently
            // depending on Kind.
            set{ _bbh=value;}
            get{return _bbh;}
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember(Name = "zt")]
        public byte Status
        {
            // DataContractSerializer writes this member as an unsigned byte, so incoming data with
            // a status outside 0 to 255 fails to deserialize instead of wrapping.
            set{ _zt=value;}
            get{return _zt;}
        }
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember(Name = "cjrq")]
        public DateTime CreatedDate
        {
            // The setter does no time zone conversion; whatever DateTime Kind the caller supplies
            // is what is stored and later serialized.
            set{ _cjrq=value;}
            get{return _cjrq;}
        }
        /// <summary>
        /// 创建操作员Id
        /// </summary>
        [DataMember(Name = "cjczyid")]
        public string CreatorId
        {
            // Strings are immutable, so a caller cannot change the stored creator ID afterwards
            // through the reference it passed in; only another call to the setter replaces it.
            set{ _cjczyid=value;}
            get{return _cjczyid;}
        }
        /// <summary>
        /// 创建操作员姓名
        /// </summary>
        [DataMember(Name = "cjczyxm")]
        public string CreatorName
        {
            set{ _cjczyxm=value;}
            get{return _cjczyxm;}
        }
        /// <summary>
        /// 更新日期
        /// </summary>
        [DataMember(Name = "gxrq")]
        public DateTime UpdatedDate
        {
            // UpdatedDate is not refreshed when other properties change, because each setter
            // assigns only its own field.
            set{ _gxrq=value;}
            get{return _gxrq;}
        }
        /// <summary>
        /// No data member sets Order, so DataContractSerializer writes members in ordinal order of
        /// their data member names rather than in this declaration order; for example, all ajs_
        /// members come first and bbh only follows them. Incoming XML must follow the same
        /// sequence, because elements that arrive out of order are not read into their properties.
        /// </summary>
        [DataMember(Name = "nl")]
        public double Nl
        {
            set{ _nl=value;}
            get{return _nl;}
        }
        /// <summary>
        /// The properties for the _n and _v members end in Nominal and Verified, while the wire
        /// names keep the short suffixes, so a text search for one spelling will not find the
        /// other.
        /// </summary>
        [DataMember(Name = "nl_n")]
        public double NlNominal
        {
            set{ _nl_n=value;}
            get{return _nl_n;}
        }
        [DataMember(Name = "nl_v")]
        public double NlVerified
        {
            set{ _nl_v=value;}
            get{return _nl_v;}
        }
        /// <summary>
        /// Every property here is a direct pass-through, so reading one has no side effect, and the
        /// same value comes back until its setter is called again.
        /// </summary>
        [DataMember(Name = "sf")]
        public double Sf
        {
            set{ _sf=value;}
            get{return _sf;}
        }
        [DataMember(Name = "sf_n")]
        public double SfNominal
        {
            set{ _sf_n=value;}
            get{return _sf_n;}
        }
        [DataMember(Name = "sf_v")]
        public double SfVerified
        {
            set{ _sf_v=value;}
            get{return _sf_v;}
        }
        /// <summary>
        /// These members are doubles, so a value such as 0.1 is held as the nearest binary
        /// fraction. Adding members can show small rounding differences; for example, 0.1 plus 0.2
        /// gives 0.30000000000000004.
        /// </summary>
        [DataMember(Name = "dbz")]
        public double Dbz
        {
            set{ _dbz=value;}
            get{return _dbz;}
        }
        [DataMember(Name = "dbz_n")]
        public double DbzNominal
        {
            set{ _dbz_n=value;}
            get{return _dbz_n;}
        }
        [DataMember(Name = "dbz_v")]
        public double DbzVerified
        {
            set{ _dbz_v=value;}
            get{return _dbz_v;}
        }
        [DataMember(Name = "zf")]
        public double Zf
        {
            set{ _zf=value;}
            get{return _zf;}
        }
        [DataMember(Name = "zf_n")]
        public double ZfNominal
        {
            set{ _zf_n=value;}
            get{return _zf_n;}
        }
        [DataMember(Name = "zf_v")]
        public double ZfVerified
        {
            set{ _zf_v=value;}
            get{return _zf_v;}
        }
        /// <summary>
        /// IsRequired is left false on every data member, so data lacking ssxw or any other member
        /// still deserializes, and the property keeps whatever the serializer left in its field.
        /// </summary>
        [DataMember(Name = "ssxw")]
        public double Ssxw
        {
            set{ _ssxw=value;}
            get{return _ssxw;}
        }
        [DataMember(Name = "ssxw_n")]
        public double SsxwNominal
        {
            set{ _ssxw_n=value;}
            get{return _ssxw_n;}
        }
        [DataMember(Name = "ssxw_v")]
        public double SsxwVerified
        {
            set{ _ssxw_v=value;}
            get{return _ssxw_v;}
        }
        /// <summary>
        /// EmitDefaultValue stays at its true default, so each member is written even when it holds
        /// zero or the DefaultValue member it started from.
        /// </summary>
        [DataMember(Name = "tshhw")]
        public double Tshhw
        {
            set{ _tshhw=value;}
            get{return _tshhw;}
        }
        [DataMember(Name = "tshhw_n")]
        public double TshhwNominal
        {
            set{ _tshhw_n=value;}
            get{return _tshhw_n;}
        }
        [DataMember(Name = "tshhw_v")]
        public double TshhwVerified
        {
            set{ _tshhw_v=value;}
            get{return _tshhw_v;}
        }
        /// <summary>
        /// The double setters accept negatives, NaN and infinities; nothing in the class limits the
        /// range of any measure.
        /// </summary>
        [DataMember(Name = "hf")]
        public double Hf
        {
            set{ _hf=value;}
            get{return _hf;}
        }
        [DataMember(Name = "hf_n")]
        public double HfNominal
        {
            set{ _hf_n=value;}
            get{return _hf_n;}
        }
        [DataMember(Name = "hf_v")]
        public double HfVerified
        {
            set{ _hf_v=value;}
            get{return _hf_v;}
        }
        [DataMember(Name = "hlbs")]
        public double Hlbs
        {
            set{ _hlbs=value;}
            get{return _hlbs;}
        }
        [DataMember(Name = "hlbs_n")]
        public double HlbsNominal
        {
            set{ _hlbs_n=value;}
            get{return _hlbs_n;}
        }
        [DataMember(Name = "hlbs_v")]
        public double HlbsVerified
        {
            set{ _hlbs_v=value;}
            get{return _hlbs_v;}
        }
        /// <summary>
        /// Data member names are matched exactly, including case, so an incoming element named Va
        /// or VA is not read into this property; only va is.
        /// </summary>
        [DataMember(Name = "va")]
        public double Va
        {
            set{ _va=value;}
            get{return _va;}
        }
        [DataMember(Name = "va_n")]
        public double VaNominal
        {
            set{ _va_n=value;}
            get{return _va_n;}
        }
        [DataMember(Name = "va_v")]
        public double VaVerified
        {
            set{ _va_v=value;}
            get{return _va_v;}
        }
        /// <summary>
        /// Under ordinal ordering the vb names sort as vb1, vb12, vb12_n, vb12_v, vb1_n, vb1_v,
        /// then vb2 and vb6 with their variants. This happens because the digit 2 sorts before the
        /// underscore, so the serialized order differs from the numeric order of the names.
        /// </summary>
        [DataMember(Name = "vb1")]
        public double Vb1
        {
            set{ _vb1=value;}
            get{return _vb1;}
        }
        [DataMember(Name = "vb1_n")]
        public double Vb1Nominal
        {
            set{ _vb1_n=value;}
            get{return _vb1_n;}
        }
        [DataMember(Name = "vb1_v")]
        public double Vb1Verified
        {
            set{ _vb1_v=value;}
            get{return _vb1_v;}
        }
        [DataMember(Name = "vb2")]
        public double Vb2
        {
            set{ _vb2=value;}
            get{return _vb2;}
        }
        [DataMember(Name = "vb2_n")]
        public double Vb2Nominal
        {
            set{ _vb2_n=value;}
            get{return _vb2_n;}
        }
        [DataMember(Name = "vb2_v")]
        public double Vb2Verified
        {
            set{ _vb2_v=value;}
            get{return _vb2_v;}
        }
        [DataMember(Name = "nks")]
        public double Nks
        {
            set{ _nks=value;}
            get{return _nks;}
        }
        [DataMember(Name = "nks_n")]
        public double NksNominal
        {
            set{ _nks_n=value;}
            get{return _nks_n;}
        }
        [DataMember(Name = "nks_v")]
        public double NksVerified
        {
            set{ _nks_v=value;}
            get{return _nks_v;}
        }
        [DataMember(Name = "vb6")]
        public double Vb6
        {
            set{ _vb6=value;}
            get{return _vb6;}
        }
        [DataMember(Name = "vb6_n")]
        public double Vb6Nominal
        {
            set{ _vb6_n=value;}
            get{return _vb6_n;}
        }
        [DataMember(Name = "vb6_v")]
        public double Vb6Verified
        {
            set{ _vb6_v=value;}
            get{return _vb6_v;}
        }
        [DataMember(Name = "vb12")]
        public double Vb12
        {
            set{ _vb12=value;}
            get{return _vb12;}
        }
        [DataMember(Name = "vb12_n")]
        public double Vb12Nominal
        {
            set{ _vb12_n=value;}
            get{return _vb12_n;}
        }
        [DataMember(Name = "vb12_v")]
        public double Vb12Verified
        {
            set{ _vb12_v=value;}
            get{return _vb12_v;}
        }
        /// <summary>
        /// Ys and its variants are independent doubles like the rest; changing YsVerified has no
        /// effect on Ys or YsNominal.
        /// </summary>
        [DataMember(Name = "ys")]
        public double Ys
        {
            set{ _ys=value;}
            get{return _ys;}
        }
        [DataMember(Name = "ys_n")]
        public double YsNominal
        {
            set{ _ys_n=value;}
            get{return _ys_n;}
        }
        [DataMember(Name = "ys_v")]
        public double YsVerified
        {
            set{ _ys_v=value;}
            get{return _ys_v;}
        }
        [DataMember(Name = "vc")]
        public double Vc
        {
            set{ _vc=value;}
            get{return _vc;}
        }
        [DataMember(Name = "vc_n")]
        public double VcNominal
        {
            set{ _vc_n=value;}
            get{return _vc_n;}
        }
        [DataMember(Name = "vc_v")]
        public double VcVerified
        {
            set{ _vc_v=value;}
            get{return _vc_v;}
        }
        [DataMember(Name = "vd")]
        public double Vd
        {
            set{ _vd=value;}
            get{return _vd;}
        }
        [DataMember(Name = "vd_n")]
        public double VdNominal
        {
            set{ _vd_n=value;}
            get{return _vd_n;}
        }
        [DataMember(Name = "vd_v")]
        public double VdVerified
        {
            set{ _vd_v=value;}
            get{return _vd_v;}
        }
        [DataMember(Name = "ve")]
        public double Ve
        {
            set{ _ve=value;}
            get{return _ve;}
        }
        [DataMember(Name = "ve_n")]
        public double VeNominal
        {
            set{ _ve_n=value;}
            get{return _ve_n;}
        }
        [DataMember(Name = "ve_v")]
        public double VeVerified
        {
            set{ _ve_v=value;}
            get{return _ve_v;}
        }
        /// <summary>
        /// The class overrides neither Equals nor GetHashCode, so two instances holding identical
        /// measures are still unequal unless they are the same object.
        /// </summary>
        [DataMember(Name = "jia")]
        public double Jia
        {
            set{ _jia=value;}
            get{return _jia;}
        }
        [DataMember(Name = "jia_n")]
        public double JiaNominal
        {
            set{ _jia_n=value;}
            get{return _jia_n;}
        }
        [DataMember(Name = "jia_v")]
        public double JiaVerified
        {
            set{ _jia_v=value;}
            get{return _jia_v;}
        }
        /// <summary>
        /// Adding a measure in this layout means adding three fields, three properties and three
        /// data member names. The names must not clash with existing ones, since duplicate data
        /// member names make the contract invalid and the serializer rejects the type.
        /// </summary>
        [DataMember(Name = "na")]
        public double Na
        {
            set{ _na=value;}
            get{return _na;}
        }
        [DataMember(Name = "na_n")]
        public double NaNominal
        {
            set{ _na_n=value;}
            get{return _na_n;}
        }
        [DataMember(Name = "na_v")]
        public double NaVerified
        {
            set{ _na_v=value;}
            get{return _na_v;}
        }
        [DataMember(Name = "gai")]
        public double Gai
        {
            set{ _gai=value;}
            get{return _gai;}
        }
        [DataMember(Name = "gai_n")]
        public double GaiNominal
        {
            set{ _gai_n=value;}
            get{return _gai_n;}
        }
        [DataMember(Name = "gai_v")]
        public double GaiVerified
        {
            set{ _gai_v=value;}
            get{return _gai_v;}
        }
        [DataMember(Name = "mei")]
        public double Mei
        {
            set{ _mei=value;}
            get{return _mei;}
        }
        [DataMember(Name = "mei_n")]
        public double MeiNominal
        {
            set{ _mei_n=value;}
            get{return _mei_n;}
        }
        [DataMember(Name = "mei_v")]
        public double MeiVerified
        {
            set{ _mei_v=value;}
            get{return _mei_v;}
        }
        /// <summary>
        /// DemandAnalysis is a reference type, so assigning an instance to another variable shares
        /// it; setting TieVerified through either variable changes the value both see.
        /// </summary>
        [DataMember(Name = "tie")]
        public double Tie
        {
            set{ _tie=value;}
            get{return _tie;}
        }
        [DataMember(Name = "tie_n")]
        public double TieNominal
        {
            set{ _tie_n=value;}
            get{return _tie_n;}
        }
        [DataMember(Name = "tie_v")]
        public double TieVerified
        {
            set{ _tie_v=value;}
            get{return _tie_v;}
        }
        [DataMember(Name = "meng")]
        public double Meng
        {
            set{ _meng=value;}
            get{return _meng;}
        }
        [DataMember(Name = "meng_n")]
        public double MengNominal
        {
            set{ _meng_n=value;}
            get{return _meng_n;}
        }
        [DataMember(Name = "meng_v")]
        public double MengVerified
        {
            set{ _meng_v=value;}
            get{return _meng_v;}
        }
        [DataMember(Name = "xin")]
        public double Xin
        {
            set{ _xin=value;}
            get{return _xin;}
        }
        [DataMember(Name = "xin_n")]
        public double XinNominal
        {
            set{ _xin_n=value;}
            get{return _xin_n;}
        }
        [DataMember(Name = "xin_v")]
        public double XinVerified
        {
            set{ _xin_v=value;}
            get{return _xin_v;}
        }
        [DataMember(Name = "tong")]
        public double Tong
        {
            set{ _tong=value;}
            get{return _tong;}
        }
        [DataMember(Name = "tong_n")]
        public double TongNominal
        {
            set{ _tong_n=value;}
            get{return _tong_n;}
        }
        [DataMember(Name = "tong_v")]
        public double TongVerified
        {
            set{ _tong_v=value;}
            get{return _tong_v;}
        }
        [DataMember(Name = "lin")]
        public double Lin
        {
            set{ _lin=value;}
            get{return _lin;}
        }
        [DataMember(Name = "lin_n")]
        public double LinNominal
        {
            set{ _lin_n=value;}
            get{return _lin_n;}
        }
        [DataMember(Name = "lin_v")]
        public double LinVerified
        {
            set{ _lin_v=value;}
            get{return _lin_v;}
        }
        [DataMember(Name = "xi")]
        public double Xi
        {
            set{ _xi=value;}
            get{return _xi;}
        }
        [DataMember(Name = "xi_n")]
        public double XiNominal
        {
            set{ _xi_n=value;}
            get{return _xi_n;}
        }
        [DataMember(Name = "xi_v")]
        public double XiVerified
        {
            set{ _xi_v=value;}
            get{return _xi_v;}
        }
        /// <summary>
        /// zf, zf_n and zf_v are written before zfs and its variants, because the underscore sorts
        /// before the letter s.
        /// </summary>
        [DataMember(Name = "zfs")]
        public double Zfs
        {
            set{ _zfs=value;}
            get{return _zfs;}
        }
        [DataMember(Name = "zfs_n")]
        public double ZfsNominal
        {
            set{ _zfs_n=value;}
            get{return _zfs_n;}
        }
        [DataMember(Name = "zfs_v")]
        public double ZfsVerified
        {
            set{ _zfs_v=value;}
            get{return _zfs_v;}
        }
        /// <summary>
        /// Each private field is touched only by its own property; no other member reads or writes
        /// it, so one property can be changed without affecting any other.
        /// </summary>
        [DataMember(Name = "dgc")]
        public double Dgc
        {
            set{ _dgc=value;}
            get{return _dgc;}
        }
        [DataMember(Name = "dgc_n")]
        public double DgcNominal
        {
            set{ _dgc_n=value;}
            get{return _dgc_n;}
        }
        [DataMember(Name = "dgc_v")]
        public double DgcVerified
        {
            set{ _dgc_v=value;}
            get{return _dgc_v;}
        }
        /// <summary>
        /// In serialized output the ajs_ data members come before every other member, since no
        /// other data member name starts with a.
        /// </summary>
        [DataMember(Name = "ajs_zl")]
        public double AjsZl
        {
            set{ _ajs_zl=value;}
            get{return _ajs_zl;}
        }
        [DataMember(Name = "ajs_zl_n")]
        public double AjsZlNominal
        {
            set{ _ajs_zl_n=value;}
            get{return _ajs_zl_n;}
        }
        [DataMember(Name = "ajs_zl_v")]
        public double AjsZlVerified
        {
            set{ _ajs_zl_v=value;}
            get{return _ajs_zl_v;}
        }
        [DataMember(Name = "ajs_yl")]
        public double AjsYl
        {
            set{ _ajs_yl=value;}
            get{return _ajs_yl;}
        }
        [DataMember(Name = "ajs_yl_n")]
        public double AjsYlNominal
        {
            set{ _ajs_yl_n=value;}
            get{return _ajs_yl_n;}
        }
        [DataMember(Name = "ajs_yl_v")]
        public double AjsYlVerified
        {
            set{ _ajs_yl_v=value;}
            get{return _ajs_yl_v;}
        }
        [DataMember(Name = "ajs_liang")]
        public double AjsLiang
        {
            set{ _ajs_liang=value;}
            get{return _ajs_liang;}
        }
        [DataMember(Name = "ajs_liang_n")]
        public double AjsLiangNominal
        {
            set{ _ajs_liang_n=value;}
            get{return _ajs_liang_n;}
        }
        [DataMember(Name = "ajs_liang_v")]
        public double AjsLiangVerified
        {
            set{ _ajs_liang_v=value;}
            get{return _ajs_liang_v;}
        }
        [DataMember(Name = "ajs_lai")]
        public double AjsLai
        {
            set{ _ajs_lai=value;}
            get{return _ajs_lai;}
        }
        [DataMember(Name = "ajs_lai_n")]
        public double AjsLaiNominal
        {
            set{ _ajs_lai_n=value;}
            get{return _ajs_lai_n;}
        }
        [DataMember(Name = "ajs_lai_v")]
        public double AjsLaiVerified
        {
            set{ _ajs_lai_v=value;}
            get{return _ajs_lai_v;}
        }
        [DataMember(Name = "ajs_dan")]
        public double AjsDan
        {
            set{ _ajs_dan=value;}
            get{return _ajs_dan;}
        }
        [DataMember(Name = "ajs_dan_n")]
        public double AjsDanNominal
        {
            set{ _ajs_dan_n=value;}
            get{return _ajs_dan_n;}
        }
        [DataMember(Name = "ajs_dan_v")]
        public double AjsDanVerified
        {
            set{ _ajs_dan_v=value;}
            get{return _ajs_dan_v;}
        }
        [DataMember(Name = "ajs_guang")]
        public double AjsGuang
        {
            set{ _ajs_guang=value;}
            get{return _ajs_guang;}
        }
        [DataMember(Name = "ajs_guang_n")]
        public double AjsGuangNominal
        {
            set{ _ajs_guang_n=value;}
            get{return _ajs_guang_n;}
        }
        [DataMember(Name = "ajs_guang_v")]
        public double AjsGuangVerified
        {
            set{ _ajs_guang_v=value;}
            get{return _ajs_guang_v;}
        }
        [DataMember(Name = "ajs_bb")]
        public double AjsBb
        {
            set{ _ajs_bb=value;}
            get{return _ajs_bb;}
        }
        [DataMember(Name = "ajs_bb_n")]
        public double AjsBbNominal
        {
            set{ _ajs_bb_n=value;}
            get{return _ajs_bb_n;}
        }
        [DataMember(Name = "ajs_bb_v")]
        public double AjsBbVerified
        {
            set{ _ajs_bb_v=value;}
            get{return _ajs_bb_v;}
        }
        [DataMember(Name = "ajs_luo")]
        public double AjsLuo
        {
            set{ _ajs_luo=value;}
            get{return _ajs_luo;}
        }
        [DataMember(Name = "ajs_luo_n")]
        public double AjsLuoNominal
        {
            set{ _ajs_luo_n=value;}
            get{return _ajs_luo_n;}
        }
        [DataMember(Name = "ajs_luo_v")]
        public double AjsLuoVerified
        {
            set{ _ajs_luo_v=value;}
            get{return _ajs_luo_v;}
        }
        [DataMember(Name = "ajs_su")]
        public double AjsSu
        {
            set{ _ajs_su=value;}
            get{return _ajs_su;}
        }
        [DataMember(Name = "ajs_su_n")]
        public double AjsSuNominal
        {
            set{ _ajs_su_n=value;}
            get{return _ajs_su_n;}
        }
        [DataMember(Name = "ajs_su_v")]
        public double AjsSuVerified
        {
            set{ _ajs_su_v=value;}
            get{return _ajs_su_v;}
        }
        [DataMember(Name = "ajs_se")]
        public double AjsSe
        {
            set{ _ajs_se=value;}
            get{return _ajs_se;}
        }
        [DataMember(Name = "ajs_se_n")]
        public double AjsSeNominal
        {
            set{ _ajs_se_n=value;}
            get{return _ajs_se_n;}
        }
        [DataMember(Name = "ajs_se_v")]
        public double AjsSeVerified
        {
            set{ _ajs_se_v=value;}
            get{return _ajs_se_v;}
        }
        [DataMember(Name = "ajs_jie")]
        public double AjsJie
        {
            set{ _ajs_jie=value;}
            get{return _ajs_jie;}
        }
        [DataMember(Name = "ajs_jie_n")]
        public double AjsJieNominal
        {
            set{ _ajs_jie_n=value;}
            get{return _ajs_jie_n;}
        }
        [DataMember(Name = "ajs_jie_v")]
        public double AjsJieVerified
        {
            set{ _ajs_jie_v=value;}
            get{return _ajs_jie_v;}
        }
        [DataMember(Name = "ajs_jing")]
        public double AjsJing
        {
            set{ _ajs_jing=value;}
            get{return _ajs_jing;}
        }
        [DataMember(Name = "ajs_jing_n")]
        public double AjsJingNominal
        {
            set{ _ajs_jing_n=value;}
            get{return _ajs_jing_n;}
        }
        [DataMember(Name = "ajs_jing_v")]
        public double AjsJingVerified
        {
            set{ _ajs_jing_v=value;}
            get{return _ajs_jing_v;}
        }
        [DataMember(Name = "ajs_zu")]
        public double AjsZu
        {
            set{ _ajs_zu=value;}
            get{return _ajs_zu;}
        }
        [DataMember(Name = "ajs_zu_n")]
        public double AjsZuNominal
        {
            set{ _ajs_zu_n=value;}
            get{return _ajs_zu_n;}
        }
        [DataMember(Name = "ajs_zu_v")]
        public double AjsZuVerified
        {
            set{ _ajs_zu_v=value;}
            get{return _ajs_zu_v;}
        }
        [DataMember(Name = "ajs_bin")]
        public double AjsBin
        {
            set{ _ajs_bin=value;}
            get{return _ajs_bin;}
        }
        [DataMember(Name = "ajs_bin_n")]
        public double AjsBinNominal
        {
            set{ _ajs_bin_n=value;}
            get{return _ajs_bin_n;}
        }
        [DataMember(Name = "ajs_bin_v")]
        public double AjsBinVerified
        {
            set{ _ajs_bin_v=value;}
            get{return _ajs_bin_v;}
        }
        [DataMember(Name = "ajs_td")]
        public double AjsTd
        {
            set{ _ajs_td=value;}
            get{return _ajs_td;}
        }
        [DataMember(Name = "ajs_td_n")]
        public double AjsTdNominal
        {
            set{ _ajs_td_n=value;}
            get{return _ajs_td_n;}
        }
        [DataMember(Name = "ajs_td_v")]
        public double AjsTdVerified
        {
            set{ _ajs_td_v=value;}
            get{return _ajs_td_v;}
        }
        [DataMember(Name = "ajs_gu")]
        public double AjsGu
        {
            set{ _ajs_gu=value;}
            get{return _ajs_gu;}
        }
        [DataMember(Name = "ajs_gu_n")]
        public double AjsGuNominal
        {
            set{ _ajs_gu_n=value;}
            get{return _ajs_gu_n;}
        }
        [DataMember(Name = "ajs_gu_v")]
        public double AjsGuVerified
        {
            set{ _ajs_gu_v=value;}
            get{return _ajs_gu_v;}
        }
        [DataMember(Name = "ajs_gan")]
        public double AjsGan
        {
            set{ _ajs_gan=value;}
            get{return _ajs_gan;}
        }
        [DataMember(Name = "ajs_gan_n")]
        public double AjsGanNominal
        {
            set{ _ajs_gan_n=value;}
            get{return _ajs_gan_n;}
        }
        [DataMember(Name = "ajs_gan_v")]
        public double AjsGanVerified
        {
            set{ _ajs_gan_v=value;}
            get{return _ajs_gan_v;}
        }
        [DataMember(Name = "ajs_pu")]
        public double AjsPu
        {
            set{ _ajs_pu=value;}
            get{return _ajs_pu;}
        }
        [DataMember(Name = "ajs_pu_n")]
        public double AjsPuNominal
        {
            set{ _ajs_pu_n=value;}
            get{return _ajs_pu_n;}
        }
        [DataMember(Name = "ajs_pu_v")]
        public double AjsPuVerified
        {
            set{ _ajs_pu_v=value;}
            get{return _ajs_pu_v;}
        }
        /// <summary>
        /// ajs_si closes the ajs_ block in declaration order, but in serialized output that block
        /// ends with ajs_zu, which sorts after ajs_zl.
        /// </summary>
        [DataMember(Name = "ajs_si")]
        public double AjsSi
        {
            set{ _ajs_si=value;}
            get{return _ajs_si;}
        }
        [DataMember(Name = "ajs_si_n")]
        public double AjsSiNominal
        {
            set{ _ajs_si_n=value;}
            get{return _ajs_si_n;}
        }
        [DataMember(Name = "ajs_si_v")]
        public double AjsSiVerified
        {
            set{ _ajs_si_v=value;}
            get{return _ajs_si_v;}
        }
        /// <summary>
        /// dw, dw_n and dw_v sort just before dwid, so the UnitId element is written right after
        /// dw_v, in the middle of the measures.
        /// </summary>
        [DataMember(Name = "dw")]
        public double Dw
        {
            set{ _dw=value;}
            get{return _dw;}
        }
        [DataMember(Name = "dw_n")]
        public double DwNominal
        {
            set{ _dw_n=value;}
            get{return _dw_n;}
        }
        [DataMember(Name = "dw_v")]
        public double DwVerified
        {
            set{ _dw_v=value;}
            get{return _dw_v;}
        }
        /// <summary>
        /// zw and its variants are written after zfs_v and before zzn, since w sorts between f and
        /// z.
        /// </summary>
        [DataMember(Name = "zw")]
        public double Zw
        {
            set{ _zw=value;}
            get{return _zw;}
        }
        [DataMember(Name = "zw_n")]
        public double ZwNominal
        {
            set{ _zw_n=value;}
            get{return _zw_n;}
        }
        [DataMember(Name = "zw_v")]
        public double ZwVerified
        {
            set{ _zw_v=value;}
            get{return _zw_v;}
        }
        /// <summary>
        /// sc_n and sc_v are doubles while sc is a decimal, so in serialized output the three carry
        /// different schema types.
        /// </summary>
        [DataMember(Name = "sc_n")]
        public double ScNominal
        {
            set{ _sc_n=value;}
            get{return _sc_n;}
        }
        [DataMember(Name = "sc_v")]
        public double ScVerified
        {
            set{ _sc_v=value;}
            get{return _sc_v;}
        }
        /// <summary>
        /// yssc, yssc_n and yssc_v are written after ys and its variants, as the underscore sorts
        /// before s.
        /// </summary>
        [DataMember(Name = "yssc")]
        public double Yssc
        {
            set{ _yssc=value;}
            get{return _yssc;}
        }
        [DataMember(Name = "yssc_n")]
        public double YsscNominal
        {
            set{ _yssc_n=value;}
            get{return _yssc_n;}
        }
        [DataMember(Name = "yssc_v")]
        public double YsscVerified
        {
            set{ _yssc_v=value;}
            get{return _yssc_v;}
        }
        /// <summary>
        /// Under ordinal ordering, qsn, qsnl and qsy are written in that order, so the StartAge
        /// element sits between these two single values.
        /// </summary>
        [DataMember(Name = "qsn")]
        public double Qsn
        {
            set{ _qsn=value;}
            get{return _qsn;}
        }
        [DataMember(Name = "qsy")]
        public double Qsy
        {
            set{ _qsy=value;}
            get{return _qsy;}
        }
        /// <summary>
        /// zzn, zznl and zzy are the last three members written, in that order, so EndAge lands
        /// between the two zz values.
        /// </summary>
        [DataMember(Name = "zzn")]
        public double Zzn
        {
            set{ _zzn=value;}
            get{return _zzn;}
        }
        [DataMember(Name = "zzy")]
        public double Zzy
        {
            set{ _zzy=value;}
            get{return _zzy;}
        }
        /// <summary>
        /// Decimal keeps up to 28 or 29 significant digits in base ten, so a value such as 0.1 is
        /// held exactly here, unlike in the double members.
        /// </summary>
        [DataMember(Name = "sc")]
        public decimal Sc
        {
            // The setter accepts any decimal, negatives included, and stores it without rounding
            // or rescaling.
            set{ _sc=value;}
            get{return _sc;}
        }
        #endregion Model

    }
}
