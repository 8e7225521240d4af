/*
 * Holds one record as a flat bag of values and exposes them for serialization. Private fields
 * store the values, and public properties read and write them. Every property is marked DataMember
 * inside a DataContract class, so a DataContractSerializer includes it. Every setter stores its
 * value exactly as given, with no checks, conversion or link to any other field. String fields
 * start as empty strings, bool fields start as false, and number and date fields start at values
 * taken from DefaultValue. Nothing here keeps related fields consistent, so callers must fill them
 * together.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Each property is serialized under its own property name; with no Name or Order on the
    /// attributes, renaming a property changes the contract. DataContractSerializer also writes
    /// these members in alphabetical order, not in the order they are declared.
    /// </summary>
    [DataContract]
    public class HealthRecordBasic
    {
        #region Model

        /// <summary>
        /// Instances made with new start with empty strings instead of null. DataContractSerializer
        /// does not run field initializers when it builds an object, so a string member missing
        /// from the incoming data comes back as null.
        /// </summary>
        private string _yhid = string.Empty;

        private string _ycfid = string.Empty;

        private string _srqk = string.Empty;

        private string _ckjc_nt_dyb = string.Empty;

        private string _ckjc_nt_dybid = string.Empty;

        /// <summary>
        /// This DefaultValue member is the starting value for every DateTime field in the class, so
        /// code can compare a date with it to tell whether the date was ever set.
        /// </summary>
        private DateTime _ckjc_nt_sj = DefaultValue.DefaultValueForNullDate;

        private string _ckjc_nt_yz = string.Empty;

        /// <summary>
        /// Holds a separate int next to the string ckjc_nt_yz. The two are stored independently, so
        /// a caller that updates one must update the other itself.
        /// </summary>
        private int _ckjc_nt_yz2 = DefaultValue.DefaultValueForInt;

        private string _ckjc_nt_nt = string.Empty;

        private string _ckjc_nt_sdj = string.Empty;

        private string _ckjc_nt_crl = string.Empty;

        private int _ckjc_ts = DefaultValue.DefaultValueForInt;

        /// <summary>
        /// The six gpcl_ decimal fields below each start at the decimal default from DefaultValue
        /// and are stored separately. No total or relationship between them is computed here.
        /// </summary>
        private decimal _gpcl_qjjj = DefaultValue.DefaultValueForDecimal;

        private decimal _gpcl_qiajijj = DefaultValue.DefaultValueForDecimal;

        private decimal _gpcl_dcwj = DefaultValue.DefaultValueForDecimal;

        private decimal _gpcl_ckhj = DefaultValue.DefaultValueForDecimal;

        private decimal _gpcl_dcnj = DefaultValue.DefaultValueForDecimal;

        private decimal _gpcl_hszj = DefaultValue.DefaultValueForDecimal;

        private string _gpcl_gpqx = string.Empty;

        private string _gpcl_gpjx = string.Empty;

        private DateTime _gpcl_sj = DefaultValue.DefaultValueForNullDate;

        private string _gpcl_ysid = string.Empty;

        private string _gpcl_ys = string.Empty;

        private decimal _ysww = DefaultValue.DefaultValueForDecimal;

        private string _lxr = string.Empty;

        private string _lxr_gx = string.Empty;

        private string _lxr_lxdh = string.Empty;

        private string _ar_xm = string.Empty;

        private string _ar_lxdh = string.Empty;

        /// <summary>
        /// On deserialization a missing date ends up as DateTime.MinValue rather than this
        /// DefaultValue value, so comparisons against DefaultValueForNullDate can miss dates that
        /// were never sent.
        /// </summary>
        private DateTime _ar_csrq = DefaultValue.DefaultValueForNullDate;

        private string _ar_sfzlx = string.Empty;

        private string _ar_sfzh = string.Empty;

        /// <summary>
        /// Age is kept as a short, separate from the birth date in _ar_csrq. Changing one does not
        /// recompute the other.
        /// </summary>
        private short _ar_nl = DefaultValue.DefaultValueForInt16;

        private string _ar_whcd = string.Empty;

        private string _ar_gj = string.Empty;

        private string _ar_zy = string.Empty;

        private string _ar_gz = string.Empty;

        private string _ar_gzdw = string.Empty;

        private string _ar_mz = string.Empty;

        /// <summary>
        /// A bool starts as false, the same as the runtime default. Unlike the
        /// DefaultValue-initialized fields, it therefore has the same value whether it was left
        /// unset or was simply not present when deserialized.
        /// </summary>
        private bool _ar_cqbzj = false;

        private string _ar_hk_dqid = string.Empty;

        private string _ar_hk_arrdqid = string.Empty;

        private string _ar_hk_dqfhmc = string.Empty;

        private string _ar_hk_mx = string.Empty;

        private string _ar_xy = string.Empty;

        private string _ar_yj = string.Empty;

        private string _ar_stqk = string.Empty;

        private string _ar_aboxx = string.Empty;

        private string _ar_rhxx = string.Empty;

        private string _ycs_rshbz = string.Empty;

        private string _ycs_rsbfz = string.Empty;

        /// <summary>
        /// The byte fields use DefaultValue.DefaultValueForByte as their starting value, and _zt,
        /// _sw_yz2 and _zzrc_yz2 share it.
        /// </summary>
        private byte _ycs_xsesw = DefaultValue.DefaultValueForByte;

        private string _ycs_qt = string.Empty;

        private string _ysfy_kssj = string.Empty;

        private string _ysfy_gl = string.Empty;

        private string _bs_jdqyc = string.Empty;

        private string _bs_yqbj = string.Empty;

        private string _bs_yqfy = string.Empty;

        private string _bs_rsbfz = string.Empty;

        private string _bs_rshbz = string.Empty;

        /// <summary>
        /// The height, pre-pregnancy weight, BMI and target weight fields below are stored as plain
        /// decimals with no units enforced.
        /// </summary>
        private decimal _tgjc_sc = DefaultValue.DefaultValueForDecimal;

        private decimal _tgjc_yqtz = DefaultValue.DefaultValueForDecimal;

        private decimal _tgjc_bmi = DefaultValue.DefaultValueForDecimal;

        private decimal _tgjc_mbtz = DefaultValue.DefaultValueForDecimal;

        private bool _mzjksc = false;

        private bool _hivgzs = false;

        private bool _cqscgzs = false;

        private bool _ckmzjkjy = false;

        private string _sw_yz = string.Empty;

        private byte _sw_yz2 = DefaultValue.DefaultValueForByte;

        private string _zzrc_yz = string.Empty;

        private byte _zzrc_yz2 = DefaultValue.DefaultValueForByte;

        private string _zzrc_dd = string.Empty;

        private string _zzrc_ddfl = string.Empty;

        private string _zzrc_yy = string.Empty;

        private string _zzrc_fs = string.Empty;

        private string _zzrc_djdwid = string.Empty;

        private string _zzrc_djdwmc = string.Empty;

        private string _zzrc_djczyid = string.Empty;

        private string _zcrc_djczyxm = string.Empty;

        private string _ja_yy = string.Empty;

        private string _ja_sm = string.Empty;

        private string _ja_djdwid = string.Empty;

        private string _ja_djdwmc = string.Empty;

        private string _ja_djczyid = string.Empty;

        private string _ja_djczyxm = string.Empty;

        /// <summary>
        /// The status byte is set only through its property. No method in this class moves a record
        /// from one status to another.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;

        private string _dwid = string.Empty;

        /// <summary>
        /// The version stamp is stored as a DateTime rather than a number, so ordering versions
        /// means comparing dates.
        /// </summary>
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// No setter in this class updates this field, so a caller must assign it when a record
        /// changes.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// DataContractSerializer needs both get and set on a DataMember property. Removing a
        /// setter from any property in this class makes deserialization fail.
        /// </summary>
        [DataMember]
        public string yhid
        {
            // Null is accepted here too, so the empty-string starting value does not guarantee a
            // non-null identifier later on.
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string ycfid
        {
            set { _ycfid = value; }
            get { return _ycfid; }
        }
        /// <summary>
        /// 受孕情况
        /// </summary>
        [DataMember]
        public string srqk
        {
            set { _srqk = value; }
            get { return _srqk; }
        }
        [DataMember]
        public string ckjc_nt_dyb
        {
            set { _ckjc_nt_dyb = value; }
            get { return _ckjc_nt_dyb; }
        }
        [DataMember]
        public string ckjc_nt_dybid
        {
            set { _ckjc_nt_dybid = value; }
            get { return _ckjc_nt_dybid; }
        }
        /// <summary>
        /// A date that was never set keeps the DefaultValue date, not the current time.
        /// </summary>
        [DataMember]
        public DateTime ckjc_nt_sj
        {
            set { _ckjc_nt_sj = value; }
            get { return _ckjc_nt_sj; }
        }
        [DataMember]
        public string ckjc_nt_yz
        {
            set { _ckjc_nt_yz = value; }
            get { return _ckjc_nt_yz; }
        }
        /// <summary>
        /// Values outside any expected range are stored unchanged, since int accepts any 32-bit
        /// value.
        /// </summary>
        [DataMember]
        public int ckjc_nt_yz2
        {
            set { _ckjc_nt_yz2 = value; }
            get { return _ckjc_nt_yz2; }
        }
        [DataMember]
        public string ckjc_nt_nt
        {
            set { _ckjc_nt_nt = value; }
            get { return _ckjc_nt_nt; }
        }
        [DataMember]
        public string ckjc_nt_sdj
        {
            set { _ckjc_nt_sdj = value; }
            get { return _ckjc_nt_sdj; }
        }
        [DataMember]
        public string ckjc_nt_crl
        {
            set { _ckjc_nt_crl = value; }
            get { return _ckjc_nt_crl; }
        }
        /// <summary>
        /// Like the other int fields, this starts at DefaultValue.DefaultValueForInt, so callers
        /// can tell "not entered" from a real count only if that default differs from every real
        /// count.
        /// </summary>
        [DataMember]
        public int ckjc_ts
        {
            set { _ckjc_ts = value; }
            get { return _ckjc_ts; }
        }
        /// <summary>
        /// With IsRequired left at false, a client may omit this member. The field then
        /// deserializes to 0m, not the DefaultValue decimal.
        /// </summary>
        [DataMember]
        public decimal gpcl_qjjj
        {
            set { _gpcl_qjjj = value; }
            get { return _gpcl_qjjj; }
        }
        [DataMember]
        public decimal gpcl_qiajijj
        {
            set { _gpcl_qiajijj = value; }
            get { return _gpcl_qiajijj; }
        }
        [DataMember]
        public decimal gpcl_dcwj
        {
            set { _gpcl_dcwj = value; }
            get { return _gpcl_dcwj; }
        }
        [DataMember]
        public decimal gpcl_ckhj
        {
            set { _gpcl_ckhj = value; }
            get { return _gpcl_ckhj; }
        }
        [DataMember]
        public decimal gpcl_dcnj
        {
            set { _gpcl_dcnj = value; }
            get { return _gpcl_dcnj; }
        }
        [DataMember]
        public decimal gpcl_hszj
        {
            set { _gpcl_hszj = value; }
            get { return _gpcl_hszj; }
        }
        [DataMember]
        public string gpcl_gpqx
        {
            set { _gpcl_gpqx = value; }
            get { return _gpcl_gpqx; }
        }
        [DataMember]
        public string gpcl_gpjx
        {
            set { _gpcl_gpjx = value; }
            get { return _gpcl_gpjx; }
        }
        /// <summary>
        /// This date is stored alongside gpcl_ysid and gpcl_ys with no check that a doctor is set
        /// when a date is.
        /// </summary>
        [DataMember]
        public DateTime gpcl_sj
        {
            set { _gpcl_sj = value; }
            get { return _gpcl_sj; }
        }
        /// <summary>
        /// 医生
        /// </summary>
        [DataMember]
        public string gpcl_ysid
        {
            set { _gpcl_ysid = value; }
            get { return _gpcl_ysid; }
        }
        [DataMember]
        public string gpcl_ys
        {
            set { _gpcl_ys = value; }
            get { return _gpcl_ys; }
        }
        /// <summary>
        /// Stored on its own decimal field, with nothing tying it to the other measurements.
        /// </summary>
        [DataMember]
        public decimal ysww
        {
            set { _ysww = value; }
            get { return _ysww; }
        }
        [DataMember]
        public string lxr
        {
            set { _lxr = value; }
            get { return _lxr; }
        }
        [DataMember]
        public string lxr_gx
        {
            set { _lxr_gx = value; }
            get { return _lxr_gx; }
        }
        [DataMember]
        public string lxr_lxdh
        {
            set { _lxr_lxdh = value; }
            get { return _lxr_lxdh; }
        }
        /// <summary>
        /// 姓名
        /// </summary>
        [DataMember]
        public string ar_xm
        {
            set { _ar_xm = value; }
            get { return _ar_xm; }
        }
        /// <summary>
        /// 联系电话
        /// </summary>
        [DataMember]
        public string ar_lxdh
        {
            set { _ar_lxdh = value; }
            get { return _ar_lxdh; }
        }
        /// <summary>
        /// 出生日期
        /// </summary>
        [DataMember]
        public DateTime ar_csrq
        {
            // The birth date and ar_nl are not derived from one another. For example, setting
            // ar_csrq leaves ar_nl at whatever it held before.
            set { _ar_csrq = value; }
            get { return _ar_csrq; }
        }
        /// <summary>
        /// 身份证类型
        /// </summary>
        [DataMember]
        public string ar_sfzlx
        {
            set { _ar_sfzlx = value; }
            get { return _ar_sfzlx; }
        }
        /// <summary>
        /// 身份证号
        /// </summary>
        [DataMember]
        public string ar_sfzh
        {
            set { _ar_sfzh = value; }
            get { return _ar_sfzh; }
        }
        /// <summary>
        /// 年龄
        /// </summary>
        [DataMember]
        public short ar_nl
        {
            // Because short tops out at 32767, a larger age cannot be stored; values are kept as
            // given within that range.
            set { _ar_nl = value; }
            get { return _ar_nl; }
        }
        /// <summary>
        /// 文化程度
        /// </summary>
        [DataMember]
        public string ar_whcd
        {
            set { _ar_whcd = value; }
            get { return _ar_whcd; }
        }
        /// <summary>
        /// 国籍
        /// </summary>
        [DataMember]
        public string ar_gj
        {
            set { _ar_gj = value; }
            get { return _ar_gj; }
        }
        /// <summary>
        /// 职业
        /// </summary>
        [DataMember]
        public string ar_zy
        {
            set { _ar_zy = value; }
            get { return _ar_zy; }
        }
        /// <summary>
        /// 工种
        /// </summary>
        [DataMember]
        public string ar_gz
        {
            set { _ar_gz = value; }
            get { return _ar_gz; }
        }
        [DataMember]
        public string ar_gzdw
        {
            set { _ar_gzdw = value; }
            get { return _ar_gzdw; }
        }
        /// <summary>
        /// 民族
        /// </summary>
        [DataMember]
        public string ar_mz
        {
            set { _ar_mz = value; }
            get { return _ar_mz; }
        }
        /// <summary>
        /// Defaults to false, both for new instances and when the member is missing from serialized
        /// data.
        /// </summary>
        [DataMember]
        public bool ar_cqbzj
        {
            set { _ar_cqbzj = value; }
            get { return _ar_cqbzj; }
        }
        /// <summary>
        /// 户口地区id
        /// </summary>
        [DataMember]
        public string ar_hk_dqid
        {
            // This region id and ar_hk_arrdqid are separate strings. Updating one leaves the other
            // unchanged, so callers keep the pair in step.
            set { _ar_hk_dqid = value; }
            get { return _ar_hk_dqid; }
        }
        /// <summary>
        /// 行政全地区id
        /// </summary>
        [DataMember]
        public string ar_hk_arrdqid
        {
            // Held as one string. This class does not split or parse it into parts.
            set { _ar_hk_arrdqid = value; }
            get { return _ar_hk_arrdqid; }
        }
        [DataMember]
        public string ar_hk_dqfhmc
        {
            set { _ar_hk_dqfhmc = value; }
            get { return _ar_hk_dqfhmc; }
        }
        /// <summary>
        /// 地区明细
        /// </summary>
        [DataMember]
        public string ar_hk_mx
        {
            set { _ar_hk_mx = value; }
            get { return _ar_hk_mx; }
        }
        [DataMember]
        public string ar_xy
        {
            set { _ar_xy = value; }
            get { return _ar_xy; }
        }
        [DataMember]
        public string ar_yj
        {
            set { _ar_yj = value; }
            get { return _ar_yj; }
        }
        [DataMember]
        public string ar_stqk
        {
            set { _ar_stqk = value; }
            get { return _ar_stqk; }
        }
        /// <summary>
        /// abo血型
        /// </summary>
        [DataMember]
        public string ar_aboxx
        {
            set { _ar_aboxx = value; }
            get { return _ar_aboxx; }
        }
        /// <summary>
        /// rh血型
        /// </summary>
        [DataMember]
        public string ar_rhxx
        {
            set { _ar_rhxx = value; }
            get { return _ar_rhxx; }
        }
        [DataMember]
        public string ycs_rshbz
        {
            set { _ycs_rshbz = value; }
            get { return _ycs_rshbz; }
        }
        [DataMember]
        public string ycs_rsbfz
        {
            set { _ycs_rsbfz = value; }
            get { return _ycs_rsbfz; }
        }
        /// <summary>
        /// This byte can hold 0 through 255 and is stored without range checks.
        /// </summary>
        [DataMember]
        public byte ycs_xsesw
        {
            set { _ycs_xsesw = value; }
            get { return _ycs_xsesw; }
        }
        [DataMember]
        public string ycs_qt
        {
            set { _ycs_qt = value; }
            get { return _ycs_qt; }
        }
        /// <summary>
        /// 开始时间
        /// </summary>
        [DataMember]
        public string ysfy_kssj
        {
            // Although its description is a start time, it is a string, so no date parsing or
            // validation happens when it is set.
            set { _ysfy_kssj = value; }
            get { return _ysfy_kssj; }
        }
        [DataMember]
        public string ysfy_gl
        {
            set { _ysfy_gl = value; }
            get { return _ysfy_gl; }
        }
        [DataMember]
        public string bs_jdqyc
        {
            set { _bs_jdqyc = value; }
            get { return _bs_jdqyc; }
        }
        [DataMember]
        public string bs_yqbj
        {
            set { _bs_yqbj = value; }
            get { return _bs_yqbj; }
        }
        [DataMember]
        public string bs_yqfy
        {
            set { _bs_yqfy = value; }
            get { return _bs_yqfy; }
        }
        [DataMember]
        public string bs_rsbfz
        {
            set { _bs_rsbfz = value; }
            get { return _bs_rsbfz; }
        }
        [DataMember]
        public string bs_rshbz
        {
            set { _bs_rshbz = value; }
            get { return _bs_rshbz; }
        }
        /// <summary>
        /// 身高
        /// </summary>
        [DataMember]
        public decimal tgjc_sc
        {
            set { _tgjc_sc = value; }
            get { return _tgjc_sc; }
        }
        /// <summary>
        /// 孕前体重
        /// </summary>
        [DataMember]
        public decimal tgjc_yqtz
        {
            set { _tgjc_yqtz = value; }
            get { return _tgjc_yqtz; }
        }
        /// <summary>
        /// BMI
        /// </summary>
        [DataMember]
        public decimal tgjc_bmi
        {
            // BMI is stored, not calculated. Setting tgjc_sc or tgjc_yqtz does not update it, and
            // setting it does not change them.
            set { _tgjc_bmi = value; }
            get { return _tgjc_bmi; }
        }
        /// <summary>
        /// 目标体重
        /// </summary>
        [DataMember]
        public decimal tgjc_mbtz
        {
            // Stored independently of BMI and the pre-pregnancy weight, so nothing here derives
            // the target from them.
            set { _tgjc_mbtz = value; }
            get { return _tgjc_mbtz; }
        }
        /// <summary>
        /// The four bool flags below start as false and are each set independently.
        /// </summary>
        [DataMember]
        public bool mzjksc
        {
            set { _mzjksc = value; }
            get { return _mzjksc; }
        }
        [DataMember]
        public bool hivgzs
        {
            set { _hivgzs = value; }
            get { return _hivgzs; }
        }
        [DataMember]
        public bool cqscgzs
        {
            set { _cqscgzs = value; }
            get { return _cqscgzs; }
        }
        [DataMember]
        public bool ckmzjkjy
        {
            set { _ckmzjkjy = value; }
            get { return _ckmzjkjy; }
        }
        [DataMember]
        public string sw_yz
        {
            set { _sw_yz = value; }
            get { return _sw_yz; }
        }
        /// <summary>
        /// Paired with the string sw_yz. As with the other string and number pairs, the two are not
        /// kept in sync here.
        /// </summary>
        [DataMember]
        public byte sw_yz2
        {
            set { _sw_yz2 = value; }
            get { return _sw_yz2; }
        }
        [DataMember]
        public string zzrc_yz
        {
            set { _zzrc_yz = value; }
            get { return _zzrc_yz; }
        }
        /// <summary>
        /// Paired with the string zzrc_yz in the same way as sw_yz and sw_yz2.
        /// </summary>
        [DataMember]
        public byte zzrc_yz2
        {
            set { _zzrc_yz2 = value; }
            get { return _zzrc_yz2; }
        }
        /// <summary>
        /// 地点
        /// </summary>
        [DataMember]
        public string zzrc_dd
        {
            set { _zzrc_dd = value; }
            get { return _zzrc_dd; }
        }
        /// <summary>
        /// 地点分类
        /// </summary>
        [DataMember]
        public string zzrc_ddfl
        {
            set { _zzrc_ddfl = value; }
            get { return _zzrc_ddfl; }
        }
        [DataMember]
        public string zzrc_yy
        {
            set { _zzrc_yy = value; }
            get { return _zzrc_yy; }
        }
        [DataMember]
        public string zzrc_fs
        {
            set { _zzrc_fs = value; }
            get { return _zzrc_fs; }
        }
        /// <summary>
        /// 登记单位ID
        /// </summary>
        [DataMember]
        public string zzrc_djdwid
        {
            // The zzrc_ registration unit and operator fields and the ja_ ones further down are
            // parallel groups. Each holds its own copies of the id and name, so setting an id
            // never fills in the matching name.
            set { _zzrc_djdwid = value; }
            get { return _zzrc_djdwid; }
        }
        /// <summary>
        /// 登记单位名称
        /// </summary>
        [DataMember]
        public string zzrc_djdwmc
        {
            set { _zzrc_djdwmc = value; }
            get { return _zzrc_djdwmc; }
        }
        /// <summary>
        /// 登记操作员ID
        /// </summary>
        [DataMember]
        public string zzrc_djczyid
        {
            set { _zzrc_djczyid = value; }
            get { return _zzrc_djczyid; }
        }
        /// <summary>
        /// 登记操作员姓名
        /// </summary>
        [DataMember]
        public string zcrc_djczyxm
        {
            // Serialized under exactly this property name, so clients must match its spelling to
            // get the value across.
            set { _zcrc_djczyxm = value; }
            get { return _zcrc_djczyxm; }
        }
        /// <summary>
        /// The ja_ group starts empty and stays empty unless a caller sets it. Nothing here
        /// requires it to be filled when zt changes.
        /// </summary>
        [DataMember]
        public string ja_yy
        {
            set { _ja_yy = value; }
            get { return _ja_yy; }
        }
        /// <summary>
        /// 说明
        /// </summary>
        [DataMember]
        public string ja_sm
        {
            set { _ja_sm = value; }
            get { return _ja_sm; }
        }
        /// <summary>
        /// 登记单位ID
        /// </summary>
        [DataMember]
        public string ja_djdwid
        {
            set { _ja_djdwid = value; }
            get { return _ja_djdwid; }
        }
        /// <summary>
        /// 登记单位名称
        /// </summary>
        [DataMember]
        public string ja_djdwmc
        {
            set { _ja_djdwmc = value; }
            get { return _ja_djdwmc; }
        }
        /// <summary>
        /// 登记操作员ID
        /// </summary>
        [DataMember]
        public string ja_djczyid
        {
            set { _ja_djczyid = value; }
            get { return _ja_djczyid; }
        }
        /// <summary>
        /// 登记操作员姓名
        /// </summary>
        [DataMember]
        public string ja_djczyxm
        {
            set { _ja_djczyxm = value; }
            get { return _ja_djczyxm; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte zt
        {
            // Any byte value is accepted, and the class defines no named states for it.
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 登记单位id
        /// </summary>
        [DataMember]
        public string dwid
        {
            // Separate from zzrc_djdwid and ja_djdwid. All three unit ids are stored
            // independently.
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 版本
        /// </summary>
        [DataMember]
        public DateTime bbh
        {
            // Assigning a new value simply replaces the old one. Nothing in this class compares
            // versions or rejects an older stamp.
            set { _bbh = value; }
            get { return _bbh; }
        }

        [DataMember]
        public DateTime last_modified
        {
            // Takes whatever time the caller supplies. No current-time value is filled in
            // automatically.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
