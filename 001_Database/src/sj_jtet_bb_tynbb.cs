namespace Database
{
    using System.Runtime.Serialization;
    using eroStandComm;
    /// <summary>
    /// Exchanged through DataContractSerializer. Each wire name is the property name, so renaming a
    /// property breaks existing clients even if the database column stays the same. No member sets
    /// an Order, so members go out in alphabetical order; the declaration order below does not
    /// affect the wire format. On deserialization the serializer does not run constructors or field
    /// initializers, so the defaults below hold only for objects created with new.
    /// </summary>
    [DataContract]
    public class sj_jtet_bb_tynbb
    {
        /// <summary>
        /// A string left at Empty by new can still arrive as null after deserialization if the
        /// sender left the member out. Callers that read these strings should handle both empty and
        /// null.
        /// </summary>
        string _yhid = string.Empty;
        string _sjid = string.Empty;
        /// <summary>
        /// The year is kept as text, so comparing or sorting years is ordinal unless the caller
        /// parses it first.
        /// </summary>
        string _nf = string.Empty;
        string _xiang_dqid = string.Empty;
        string _xiang_dqfhmc = string.Empty;
        string _xian_dqid = string.Empty;
        /// <summary>
        /// tinyint maps to byte, range 0 to 255. Assigning a larger int needs a cast, and in an
        /// unchecked context it wraps without error. For example, 300 becomes 44.
        /// </summary>
        byte _xian_sx = DefaultValue.DefaultValueForByte;
        string _yeyid = string.Empty;
        string _yey_gsd_dqid = string.Empty;
        string _yey_gsd_dqfhmc = string.Empty;
        string _yey_mc = string.Empty;
        /// <summary>
        /// These are child counts as int. Nothing here checks that the age bands add up to the
        /// total. Whoever fills the record must keep jbqk_ets_zs consistent with the bands.
        /// </summary>
        int _jbqk_ets_zs = DefaultValue.DefaultValueForInt;
        int _jbqk_ets_02 = DefaultValue.DefaultValueForInt;
        int _jbqk_ets_34 = DefaultValue.DefaultValueForInt;
        int _jbqk_ets_56 = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// County-wide staff totals are stored in byte, so each one is capped at 255. A larger
        /// figure cannot be represented without changing the type on both sides.
        /// </summary>
        byte _jbqk_bs = DefaultValue.DefaultValueForByte;
        byte _jbqk_zgzs = DefaultValue.DefaultValueForByte;
        byte _jbqk_yz = DefaultValue.DefaultValueForByte;
        byte _jbqk_bjry_js = DefaultValue.DefaultValueForByte;
        byte _jbqk_bjry_byy = DefaultValue.DefaultValueForByte;
        byte _jbqk_bjry_bjys = DefaultValue.DefaultValueForByte;
        byte _jbqk_bjry_bjy = DefaultValue.DefaultValueForByte;
        byte _jbqk_csy = DefaultValue.DefaultValueForByte;
        byte _jbqk_qt = DefaultValue.DefaultValueForByte;
        byte _jbqk_pjnl = DefaultValue.DefaultValueForByte;
        byte _jbqk_bk = DefaultValue.DefaultValueForByte;
        byte _jbqk_dz = DefaultValue.DefaultValueForByte;
        byte _jbqk_gz = DefaultValue.DefaultValueForByte;
        byte _jbqk_cz = DefaultValue.DefaultValueForByte;
        int _jbqk_ybjrs = DefaultValue.DefaultValueForInt;
        int _jbqk_tlbjrs = DefaultValue.DefaultValueForInt;
        int _jbqk_kqbjrs = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// This is the review flag for the jbqk section. It pairs with _jbqk_sd_czyxm, which holds
        /// the reviewer's name. The class does not link the two, so setting one leaves the other
        /// unchanged.
        /// </summary>
        bool _jbqk_sd = false;
        string _jbqk_sd_czyxm = string.Empty;
        
        /// <summary>
        /// The b1 section holds a mix of byte yes/no or count answers and free-text strings. String
        /// lengths follow the column sizes in the property comments, and nothing here truncates, so
        /// overlong text fails at the database rather than here.
        /// </summary>
        byte _b1_xz_gl = DefaultValue.DefaultValueForByte;
        byte _b1_xz_sl = DefaultValue.DefaultValueForByte;
        string _b1_jb = string.Empty;
        byte _b1_wsbjhgdw = DefaultValue.DefaultValueForByte;
        string _b1_xxdz = string.Empty;
        string _b1_frdb = string.Empty;
        string _b1_lxdh = string.Empty;
        byte _b1_bjys_zz = DefaultValue.DefaultValueForByte;
        byte _b1_bjys_jz = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The area is kept as text, while the three byte fields _b1_bjsmj_hg, _bjsmj_bhg and
        /// _bjsmj_w hold its pass, fail and none answers separately. Nothing here keeps the text
        /// and those answers consistent.
        /// </summary>
        string _b1_bjsmj = string.Empty;
        byte _b1_bjssbqq = DefaultValue.DefaultValueForByte;
        byte _b1_wsbjtzs = DefaultValue.DefaultValueForByte;
        byte _b1_sqtb = DefaultValue.DefaultValueForByte;
        byte _b1_wsbjzdjq = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// This flag and its operator name are the review state for section b1 only. Each section
        /// has its own pair, so one record can be partly reviewed.
        /// </summary>
        bool _b1_sd = false;
        string _b1_sd_czyxm = string.Empty;

        /// <summary>
        /// In section b2, names, genders, years of service and training times are all strings.
        /// Values are stored exactly as entered and are not parsed or validated here.
        /// </summary>
        string _b2_bjys_xm = string.Empty;
        string _b2_bjys_xb = string.Empty;
        string _b2_bjys_gznx = string.Empty;
        string _b2_bjys_pxsj = string.Empty;
        string _b2_bjys_zc = string.Empty;
        string _b2_bjy_xm = string.Empty;
        string _b2_bjy_gznx = string.Empty;
        string _b2_bjy_pxsj = string.Empty;
        byte _b2_byy_sgzs = DefaultValue.DefaultValueForByte;
        byte _b2_csy_sgzs = DefaultValue.DefaultValueForByte;
        byte _b2_dlss = DefaultValue.DefaultValueForByte;
        byte _b2_ssdc = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// This is the review flag for section b2, paired with _b2_sd_czyxm.
        /// </summary>
        bool _b2_sd = false;
        string _b2_sd_czyxm = string.Empty;
        
        /// <summary>
        /// Section b3 pairs counts (int) with rates (decimal). The rates are stored values and are
        /// not computed here, so changing a count never updates its rate. The caller must recompute
        /// the rate and handle a zero denominator itself.
        /// </summary>
        int _b3_xrys = DefaultValue.DefaultValueForInt;
        int _b3_rytjs = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The rate is described as (2/1), that is b3_rytjs over b3_xrys. For example, if kept as a
        /// percentage, 180 screened of 200 gives 90.00. The column is decimal(10,2), so any extra
        /// decimal places are rounded or rejected at the database.
        /// </summary>
        decimal _b3_rytjl = DefaultValue.DefaultValueForDecimal;
        int _b3_dqtj_yjrs = DefaultValue.DefaultValueForInt;
        int _b3_dqtj_sjrs = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The rate is described as (6/5), that is b3_dqtj_sjrs over b3_dqtj_yjrs. For example, 95
        /// of 100 gives 95.00 as a percentage. b3_dqtj_sjrs_all is also described as the numerator
        /// of this rate, so callers must agree on which count they divide.
        /// </summary>
        decimal _b3_dqtj_tjl = DefaultValue.DefaultValueForDecimal;
        int _b3_jkrs = DefaultValue.DefaultValueForInt;
        decimal _b3_jkl = DefaultValue.DefaultValueForDecimal;
        int _b3_tz_js = DefaultValue.DefaultValueForInt;
        decimal _b3_tz_jsl = DefaultValue.DefaultValueForDecimal;
        int _b3_tz_2sd = DefaultValue.DefaultValueForInt;
        int _b3_sc_js = DefaultValue.DefaultValueForInt;
        decimal _b3_sc_jsl = DefaultValue.DefaultValueForDecimal;
        int _b3_sc_2sd = DefaultValue.DefaultValueForInt;
        int _b3_sgtz_js = DefaultValue.DefaultValueForInt;
        decimal _b3_sgtz_jsl = DefaultValue.DefaultValueForDecimal;
        int _b3_sgtz_2sd = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The only difference between _b3_sgtz2sd and _b3_sgtz_2sd is the underscore, and they are
        /// separate members with separate meanings. Mixing them up compiles without complaint.
        /// </summary>
        int _b3_sgtz2sd = DefaultValue.DefaultValueForInt;
        int _b3_hbzrs = DefaultValue.DefaultValueForInt;
        decimal _b3_hbl = DefaultValue.DefaultValueForDecimal;
        int _b3_hbhfrs = DefaultValue.DefaultValueForInt;
        decimal _b3_hbhfjzl = DefaultValue.DefaultValueForDecimal;
        int _b3_yybl_rs = DefaultValue.DefaultValueForInt;
        decimal _b3_yybl_hbl = DefaultValue.DefaultValueForDecimal;
        int _b3_fpe_rs = DefaultValue.DefaultValueForInt;
        decimal _b3_fpe_hbl = DefaultValue.DefaultValueForDecimal;
        int _b3_glb_rs = DefaultValue.DefaultValueForInt;
        decimal _b3_glb_hbl = DefaultValue.DefaultValueForDecimal;
        int _b3_px_rs = DefaultValue.DefaultValueForInt;
        decimal _b3_pxe_hbl = DefaultValue.DefaultValueForDecimal;
        int _b3_qc_rs = DefaultValue.DefaultValueForInt;
        decimal _b3_qc_hbl = DefaultValue.DefaultValueForDecimal;
        int _b3_clrs = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// This is the review flag for section b3, paired with _b3_sd_czyxm.
        /// </summary>
        bool _b3_sd = false;
        string _b3_sd_czyxm = string.Empty;

        /// <summary>
        /// The data level is described as 1 for being entered and 2 for submitted. _sjjbmc is a
        /// separate display name that is not derived from it, so both must be set together.
        /// </summary>
        byte _sjjb = DefaultValue.DefaultValueForByte;
        string _sjjbmc = string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot be null here. An unset time holds
        /// DefaultValue.DefaultValueForNullDate, so "not submitted yet" has to be tested against
        /// that constant rather than against null.
        /// </summary>
        System.DateTime _tjsj = DefaultValue.DefaultValueForNullDate;
        string _tjdwmc = string.Empty;
        string _tjczy = string.Empty;
        /// <summary>
        /// The status is described as 0 for deleted and 1 for normal, which makes deletion a flag
        /// rather than removal. Its starting value comes from DefaultValue.DefaultValueForByte, so
        /// a new object's status depends on that constant.
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        string _dwid = string.Empty;
        string _jqid = string.Empty;
        /// <summary>
        /// This holds the time of the last change for synchronisation. The class never updates it
        /// on its own, so whoever saves or syncs the record must set it.
        /// </summary>
        System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// These counts were added after the b3 block above and live only here. Older senders that
        /// do not include them deliver 0 after deserialization, not the field default.
        /// </summary>
        int _b3_px_cxrs = DefaultValue.DefaultValueForInt;
        int _b3_px_11g = DefaultValue.DefaultValueForInt;
        int _b3_px_9g = DefaultValue.DefaultValueForInt;
        int _b3_glb_02 = DefaultValue.DefaultValueForInt;
        int _b3_yybl_dtz = DefaultValue.DefaultValueForInt;
        int _b3_yybl_szch = DefaultValue.DefaultValueForInt;
        int _b3_yybl_xs = DefaultValue.DefaultValueForInt;
        int _b3_fpe_qd = DefaultValue.DefaultValueForInt;
        int _b3_fpe_zzd = DefaultValue.DefaultValueForInt;

        string _jbqk_bjry_bjys_pxzwgq = string.Empty;
        string _jbqk_bjry_bjys_pxzgq = string.Empty;
        string _jbqk_bjry_bjys_wpx = string.Empty;
        string _jbqk_bjry_bjy_pxzwgq = string.Empty;
        string _jbqk_bjry_bjy_pxzgq = string.Empty;
        string _jbqk_bjry_bjy_wpx = string.Empty;

        /// <summary>
        /// jbqk_lb is exchanged as a string. The client and service must both treat it as text,
        /// because the member type is what the serializer uses.
        /// </summary>
        string _jbqk_lb = string.Empty;
        int _jbqk_ets_36 = DefaultValue.DefaultValueForInt;

        string _b2_bjy_xb = string.Empty;
        int _b3_dqtj_sjrs_all = DefaultValue.DefaultValueForInt;

        byte _b1_bjsmj_hg = DefaultValue.DefaultValueForByte;
        byte _b1_bjsmj_bhg = DefaultValue.DefaultValueForByte;
        byte _b1_bjsmj_w = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// These b3 figures, counts and rates alike, are byte. They are whole numbers from 0 to
        /// 255, with no fractional part.
        /// </summary>
        byte _b3_tzjc_rs = DefaultValue.DefaultValueForByte;
        byte _b3_tzjc_yx = DefaultValue.DefaultValueForByte;
        byte _b3_tzjc_lh = DefaultValue.DefaultValueForByte;
        byte _b3_tzjc_hg = DefaultValue.DefaultValueForByte;
        byte _b3_tzjc_bhg = DefaultValue.DefaultValueForByte;
        byte _bxxkz = DefaultValue.DefaultValueForByte;

        /// <summary>
        /// The reporting period is given by a start date and an end date. Nothing here checks that
        /// the start is not after the end. Unset dates hold DefaultValue.DefaultValueForNullDate.
        /// </summary>
        System.DateTime _qsrq = DefaultValue.DefaultValueForNullDate;
        System.DateTime _zzrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// `yhid`	（字段名）<br/>
        /// nvarchar(64)	（字段类型及长度）<br/>
        ///	指定用户ID	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string yhid
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        /// <summary>
        /// `sjid`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        /// 市级ID	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string sjid
        {
            get { return _sjid; }
            set { _sjid = value; }
        }

        /// <summary>
        /// `nf`	（字段名）<br/>
        /// nvarchar(10)	（字段类型及长度）<br/>
        /// 年份	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string nf
        {
            get { return _nf; }
            set { _nf = value; }
        }

        /// <summary>
        /// `xiang_dqid`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        /// 乡级区划id	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string xiang_dqid
        {
            get { return _xiang_dqid; }
            set { _xiang_dqid = value; }
        }

        /// <summary>
        /// `xiang_dqfhmc`	（字段名）<br/>
        /// nvarchar(64)	（字段类型及长度）<br/>
        /// 乡级区划名称	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string xiang_dqfhmc
        {
            get { return _xiang_dqfhmc; }
            set { _xiang_dqfhmc = value; }
        }

        /// <summary>
        /// `xian_dqid`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        /// 乡级行政村ID	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string xian_dqid
        {
            get { return _xian_dqid; }
            set { _xian_dqid = value; }
        }

        /// <summary>
        /// `xian_sx`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	行政村排序	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte xian_sx
        {
            get { return _xian_sx; }
            set { _xian_sx = value; }
        }

        /// <summary>
        /// `yeyid`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        /// 营业ID	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string yeyid
        {
            get { return _yeyid; }
            set { _yeyid = value; }
        }

        /// <summary>
        /// `yey_gsd_dqid`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        /// 基层理发店营业场所地	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string yey_gsd_dqid
        {
            get { return _yey_gsd_dqid; }
            set { _yey_gsd_dqid = value; }
        }

        /// <summary>
        /// `yey_gsd_dqfhmc`	（字段名）<br/>
        /// nvarchar(64)	（字段类型及长度）<br/>
        ///	基层理发店营业场所地	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string yey_gsd_dqfhmc
        {
            get { return _yey_gsd_dqfhmc; }
            set { _yey_gsd_dqfhmc = value; }
        }

        /// <summary>
        /// `yey_mc`	（字段名）<br/>
        /// nvarchar(64)	（字段类型及长度）<br/>
        ///	营业名称	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string yey_mc
        {
            get { return _yey_mc; }
            set { _yey_mc = value; }
        }

        /// <summary>
        /// `jbqk_ets_zs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	合计儿童数：全县总数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int jbqk_ets_zs
        {
            get { return _jbqk_ets_zs; }
            set { _jbqk_ets_zs = value; }
        }

        /// <summary>
        /// `jbqk_ets_02`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	0—2	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int jbqk_ets_02
        {
            get { return _jbqk_ets_02; }
            set { _jbqk_ets_02 = value; }
        }

        /// <summary>
        /// `jbqk_ets_34`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	3—4	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int jbqk_ets_34
        {
            get { return _jbqk_ets_34; }
            set { _jbqk_ets_34 = value; }
        }

        /// <summary>
        /// `jbqk_ets_56`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	5—6	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int jbqk_ets_56
        {
            get { return _jbqk_ets_56; }
            set { _jbqk_ets_56 = value; }
        }

        /// <summary>
        /// `jbqk_bs`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	   合计理发师人数：全县总数(人)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_bs
        {
            get { return _jbqk_bs; }
            set { _jbqk_bs = value; }
        }

        /// <summary>
        /// `jbqk_zgzs`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	其中：执证数：全县总数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_zgzs
        {
            get { return _jbqk_zgzs; }
            set { _jbqk_zgzs = value; }
        }

        /// <summary>
        /// `jbqk_yz`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	    已执证数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_yz
        {
            get { return _jbqk_yz; }
            set { _jbqk_yz = value; }
        }

        /// <summary>
        /// `jbqk_bjry_js`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		接生	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_bjry_js
        {
            get { return _jbqk_bjry_js; }
            set { _jbqk_bjry_js = value; }
        }

        /// <summary>
        /// `jbqk_bjry_byy`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		保健员	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_bjry_byy
        {
            get { return _jbqk_bjry_byy; }
            set { _jbqk_bjry_byy = value; }
        }

        /// <summary>
        /// `jbqk_bjry_bjys`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		保健医生	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_bjry_bjys
        {
            get { return _jbqk_bjry_bjys; }
            set { _jbqk_bjry_bjys = value; }
        }

        /// <summary>
        /// `jbqk_bjry_bjy`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	保健员	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_bjry_bjy
        {
            get { return _jbqk_bjry_bjy; }
            set { _jbqk_bjry_bjy = value; }
        }

        /// <summary>
        /// `jbqk_csy`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		超生游动人口信息管理人员	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_csy
        {
            get { return _jbqk_csy; }
            set { _jbqk_csy = value; }
        }

        /// <summary>
        /// `jbqk_qt`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		其他	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_qt
        {
            get { return _jbqk_qt; }
            set { _jbqk_qt = value; }
        }

        /// <summary>
        /// `jbqk_pjnl`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	 接受岗位培训取得《婴幼儿健康指导员证书》人员	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_pjnl
        {
            get { return _jbqk_pjnl; }
            set { _jbqk_pjnl = value; }
        }

        /// <summary>
        /// `jbqk_bk`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	  钡餐	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_bk
        {
            get { return _jbqk_bk; }
            set { _jbqk_bk = value; }
        }

        /// <summary>
        /// `jbqk_dz`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		胆造影	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_dz
        {
            get { return _jbqk_dz; }
            set { _jbqk_dz = value; }
        }

        /// <summary>
        /// `jbqk_gz`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		肛造影	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_gz
        {
            get { return _jbqk_gz; }
            set { _jbqk_gz = value; }
        }

        /// <summary>
        /// `jbqk_cz`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	肠造影	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte jbqk_cz
        {
            get { return _jbqk_cz; }
            set { _jbqk_cz = value; }
        }

        /// <summary>
        /// `jbqk_ybjrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	一般0—14岁以下儿童筛查人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int jbqk_ybjrs
        {
            get { return _jbqk_ybjrs; }
            set { _jbqk_ybjrs = value; }
        }

        /// <summary>
        /// `jbqk_tlbjrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	条理不良儿童筛查人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int jbqk_tlbjrs
        {
            get { return _jbqk_tlbjrs; }
            set { _jbqk_tlbjrs = value; }
        }

        /// <summary>
        /// `jbqk_kqbjrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///		口齿不清儿童筛查人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int jbqk_kqbjrs
        {
            get { return _jbqk_kqbjrs; }
            set { _jbqk_kqbjrs = value; }
        }

        /// <summary>
        /// `jbqk_sd`	（字段名）<br/>
        /// bit	（字段类型及长度）<br/>
        /// 	数据审核（0：未审核 1：已审核') ON [PRIMARY]	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public bool jbqk_sd
        {
            get { return _jbqk_sd; }
            set { _jbqk_sd = value; }
        }

        /// <summary>
        /// `jbqk_sd_czyxm`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	数据审核操作员姓名	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string jbqk_sd_czyxm
        {
            get { return _jbqk_sd_czyxm; }
            set { _jbqk_sd_czyxm = value; }
        }


        /// <summary>
        /// `b1_xz_gl`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	修正规律	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b1_xz_gl
        {
            get { return _b1_xz_gl; }
            set { _b1_xz_gl = value; }
        }

        /// <summary>
        /// `b1_xz_sl`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	修正零散	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b1_xz_sl
        {
            get { return _b1_xz_sl; }
            set { _b1_xz_sl = value; }
        }

        /// <summary>
        /// `b1_jb`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        /// 级别	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b1_jb
        {
            get { return _b1_jb; }
            set { _b1_jb = value; }
        }

        /// <summary>
        /// `b1_wsbjhgdw`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	是否完成婴幼儿健康管理工作档案	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b1_wsbjhgdw
        {
            get { return _b1_wsbjhgdw; }
            set { _b1_wsbjhgdw = value; }
        }

        /// <summary>
        /// `b1_xxdz`	（字段名）<br/>
        /// nvarchar(64)	（字段类型及长度）<br/>
        /// 机构详细地址	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b1_xxdz
        {
            get { return _b1_xxdz; }
            set { _b1_xxdz = value; }
        }

        /// <summary>
        /// `b1_frdb`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        ///	法人代表	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b1_frdb
        {
            get { return _b1_frdb; }
            set { _b1_frdb = value; }
        }

        /// <summary>
        /// `b1_lxdh`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        /// 联系电话	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b1_lxdh
        {
            get { return _b1_lxdh; }
            set { _b1_lxdh = value; }
        }

        /// <summary>
        /// `b1_bjys_zz`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	妇幼保健医师（中级）	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b1_bjys_zz
        {
            get { return _b1_bjys_zz; }
            set { _b1_bjys_zz = value; }
        }

        /// <summary>
        /// `b1_bjys_jz`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	妇幼保健医师（初级）	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b1_bjys_jz
        {
            get { return _b1_bjys_jz; }
            set { _b1_bjys_jz = value; }
        }

        /// <summary>
        /// `b1_bjsmj`	（字段名）<br/>
        /// nvarchar(64)	（字段类型及长度）<br/>
        ///	保健室面积	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b1_bjsmj
        {
            get { return _b1_bjsmj; }
            set { _b1_bjsmj = value; }
        }

        /// <summary>
        /// `b1_bjssbqq`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	保健室设备齐全	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b1_bjssbqq
        {
            get { return _b1_bjssbqq; }
            set { _b1_bjssbqq = value; }
        }

        /// <summary>
        /// `b1_wsbjtzs`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	有无0—6岁儿童保健台帐	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b1_wsbjtzs
        {
            get { return _b1_wsbjtzs; }
            set { _b1_wsbjtzs = value; }
        }

        /// <summary>
        /// `b1_sqtb`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	编号是否上墙挂牌	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b1_sqtb
        {
            get { return _b1_sqtb; }
            set { _b1_sqtb = value; }
        }

        /// <summary>
        /// `b1_wsbjzdjq`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	是否建立保健制度及健全	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b1_wsbjzdjq
        {
            get { return _b1_wsbjzdjq; }
            set { _b1_wsbjzdjq = value; }
        }

        /// <summary>
        /// `b1_sd`	（字段名）<br/>
        /// bit	（字段类型及长度）<br/>
        /// 	数据审核（0：未审核 1：已审核') ON [PRIMARY]	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public bool b1_sd
        {
            get { return _b1_sd; }
            set { _b1_sd = value; }
        }

        /// <summary>
        /// `b1_sd_czyxm`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	数据审核操作员姓名	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b1_sd_czyxm
        {
            get { return _b1_sd_czyxm; }
            set { _b1_sd_czyxm = value; }
        }

        /// <summary>
        /// `b2_bjys_xm`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        /// 	保健医生姓名	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_bjys_xm
        {
            get { return _b2_bjys_xm; }
            set { _b2_bjys_xm = value; }
        }

        /// <summary>
        /// `b2_bjys_xb`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        ///		保健医生性别	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_bjys_xb
        {
            get { return _b2_bjys_xb; }
            set { _b2_bjys_xb = value; }
        }

        /// <summary>
        /// `b2_bjys_gznx`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        ///	保健医生工作年限	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_bjys_gznx
        {
            get { return _b2_bjys_gznx; }
            set { _b2_bjys_gznx = value; }
        }

        /// <summary>
        /// `b2_bjys_pxsj`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        ///	保健医生岗前培训时间	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_bjys_pxsj
        {
            get { return _b2_bjys_pxsj; }
            set { _b2_bjys_pxsj = value; }
        }

        /// <summary>
        /// `b2_bjys_zc`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        ///	保健医生专长	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_bjys_zc
        {
            get { return _b2_bjys_zc; }
            set { _b2_bjys_zc = value; }
        }

        /// <summary>
        /// `b2_bjy_xm`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        /// 	保健员姓名	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_bjy_xm
        {
            get { return _b2_bjy_xm; }
            set { _b2_bjy_xm = value; }
        }

        /// <summary>
        /// `b2_bjy_gznx`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        ///	保健员工作年限	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_bjy_gznx
        {
            get { return _b2_bjy_gznx; }
            set { _b2_bjy_gznx = value; }
        }

        /// <summary>
        /// `b2_bjy_pxsj`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        ///	保健员岗前培训时间	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_bjy_pxsj
        {
            get { return _b2_bjy_pxsj; }
            set { _b2_bjy_pxsj = value; }
        }

        /// <summary>
        /// `b2_byy_sgzs`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	 保健医生四国证数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b2_byy_sgzs
        {
            get { return _b2_byy_sgzs; }
            set { _b2_byy_sgzs = value; }
        }

        /// <summary>
        /// `b2_csy_sgzs`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		超生游动人口信息管理人员四国证数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b2_csy_sgzs
        {
            get { return _b2_csy_sgzs; }
            set { _b2_csy_sgzs = value; }
        }

        /// <summary>
        /// `b2_dlss`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		兼职授课人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b2_dlss
        {
            get { return _b2_dlss; }
            set { _b2_dlss = value; }
        }

        /// <summary>
        /// `b2_ssdc`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	 培训学员人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte b2_ssdc
        {
            get { return _b2_ssdc; }
            set { _b2_ssdc = value; }
        }

        /// <summary>
        /// `b2_sd`	（字段名）<br/>
        /// bit	（字段类型及长度）<br/>
        /// 	数据审核（0：未审核 1：已审核') ON [PRIMARY]	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public bool b2_sd
        {
            get { return _b2_sd; }
            set { _b2_sd = value; }
        }

        /// <summary>
        /// `b2_sd_czyxm`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	数据审核操作员姓名	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_sd_czyxm
        {
            get { return _b2_sd_czyxm; }
            set { _b2_sd_czyxm = value; }
        }


        /// <summary>
        /// `b3_xrys`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	新生儿应筛数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_xrys
        {
            get { return _b3_xrys; }
            set { _b3_xrys = value; }
        }

        /// <summary>
        /// `b3_rytjs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	   筛查人数(2)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_rytjs
        {
            get { return _b3_rytjs; }
            set { _b3_rytjs = value; }
        }

        /// <summary>
        /// `b3_rytjl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///	新筛查率(2/1)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_rytjl
        {
            get { return _b3_rytjl; }
            set { _b3_rytjl = value; }
        }

        /// <summary>
        /// `b3_dqtj_yjrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        /// 	新生儿应筛数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_dqtj_yjrs
        {
            get { return _b3_dqtj_yjrs; }
            set { _b3_dqtj_yjrs = value; }
        }

        /// <summary>
        /// `b3_dqtj_sjrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	筛查人数(6)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_dqtj_sjrs
        {
            get { return _b3_dqtj_sjrs; }
            set { _b3_dqtj_sjrs = value; }
        }

        /// <summary>
        /// `b3_dqtj_tjl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///	区域筛查率（6/5）	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_dqtj_tjl
        {
            get { return _b3_dqtj_tjl; }
            set { _b3_dqtj_tjl = value; }
        }

        /// <summary>
        /// `b3_jkrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        /// 	筛查未通过人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_jkrs
        {
            get { return _b3_jkrs; }
            set { _b3_jkrs = value; }
        }

        /// <summary>
        /// `b3_jkl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///	未通过率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_jkl
        {
            get { return _b3_jkl; }
            set { _b3_jkl = value; }
        }

        /// <summary>
        /// `b3_tz_js`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///		筛查率（纯音测听法）-筛查阳性人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_tz_js
        {
            get { return _b3_tz_js; }
            set { _b3_tz_js = value; }
        }

        /// <summary>
        /// `b3_tz_jsl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///		筛查阳性率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_tz_jsl
        {
            get { return _b3_tz_jsl; }
            set { _b3_tz_jsl = value; }
        }

        /// <summary>
        /// `b3_tz_2sd`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	筛查率（纯音测听法）-2个月未送检	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_tz_2sd
        {
            get { return _b3_tz_2sd; }
            set { _b3_tz_2sd = value; }
        }

        /// <summary>
        /// `b3_sc_js`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///		筛查率（耳声发射法）-筛查阳性人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_sc_js
        {
            get { return _b3_sc_js; }
            set { _b3_sc_js = value; }
        }

        /// <summary>
        /// `b3_sc_jsl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///		筛查阳性率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_sc_jsl
        {
            get { return _b3_sc_jsl; }
            set { _b3_sc_jsl = value; }
        }

        /// <summary>
        /// `b3_sc_2sd`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	筛查率（耳声发射法）-2个月未送检	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_sc_2sd
        {
            get { return _b3_sc_2sd; }
            set { _b3_sc_2sd = value; }
        }

        /// <summary>
        /// `b3_sgtz_js`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///		筛查率（自动听性脑干反应法）-筛查阳性人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_sgtz_js
        {
            get { return _b3_sgtz_js; }
            set { _b3_sgtz_js = value; }
        }

        /// <summary>
        /// `b3_sgtz_jsl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///		筛查阳性率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_sgtz_jsl
        {
            get { return _b3_sgtz_jsl; }
            set { _b3_sgtz_jsl = value; }
        }

        /// <summary>
        /// `b3_sgtz_2sd`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	筛查率（自动听性脑干反应）-2个月未送检	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_sgtz_2sd
        {
            get { return _b3_sgtz_2sd; }
            set { _b3_sgtz_2sd = value; }
        }

        /// <summary>
        /// `b3_sgtz2sd`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        /// 	新生儿听力障碍未筛出数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_sgtz2sd
        {
            get { return _b3_sgtz2sd; }
            set { _b3_sgtz2sd = value; }
        }

        /// <summary>
        /// `b3_hbzrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	诊断或随访应诊断人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_hbzrs
        {
            get { return _b3_hbzrs; }
            set { _b3_hbzrs = value; }
        }

        /// <summary>
        /// `b3_hbl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///	漏检率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_hbl
        {
            get { return _b3_hbl; }
            set { _b3_hbl = value; }
        }

        /// <summary>
        /// `b3_hbhfrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	诊断或随访已诊断人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_hbhfrs
        {
            get { return _b3_hbhfrs; }
            set { _b3_hbhfrs = value; }
        }

        /// <summary>
        /// `b3_hbhfjzl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///	转诊率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_hbhfjzl
        {
            get { return _b3_hbhfjzl; }
            set { _b3_hbhfjzl = value; }
        }

        /// <summary>
        /// `b3_yybl_rs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	疑似双侧应诊断人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_yybl_rs
        {
            get { return _b3_yybl_rs; }
            set { _b3_yybl_rs = value; }
        }

        /// <summary>
        /// `b3_yybl_hbl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///	转诊率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_yybl_hbl
        {
            get { return _b3_yybl_hbl; }
            set { _b3_yybl_hbl = value; }
        }

        /// <summary>
        /// `b3_fpe_rs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	疑似单侧应诊断人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_fpe_rs
        {
            get { return _b3_fpe_rs; }
            set { _b3_fpe_rs = value; }
        }

        /// <summary>
        /// `b3_fpe_hbl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///	转诊率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_fpe_hbl
        {
            get { return _b3_fpe_hbl; }
            set { _b3_fpe_hbl = value; }
        }

        /// <summary>
        /// `b3_glb_rs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///		听力残疾人数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_glb_rs
        {
            get { return _b3_glb_rs; }
            set { _b3_glb_rs = value; }
        }

        /// <summary>
        /// `b3_glb_hbl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        /// 	听力障碍发生率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_glb_hbl
        {
            get { return _b3_glb_hbl; }
            set { _b3_glb_hbl = value; }
        }

        /// <summary>
        /// `b3_px_rs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///胚胎致聋疑似数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_px_rs
        {
            get { return _b3_px_rs; }
            set { _b3_px_rs = value; }
        }

        /// <summary>
        /// `b3_pxe_hbl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///	先天性疑似率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_pxe_hbl
        {
            get { return _b3_pxe_hbl; }
            set { _b3_pxe_hbl = value; }
        }

        /// <summary>
        /// `b3_qc_rs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///		组内单耳筛查未通过复筛数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_qc_rs
        {
            get { return _b3_qc_rs; }
            set { _b3_qc_rs = value; }
        }

        /// <summary>
        /// `b3_qc_hbl`	（字段名）<br/>
        /// decimal(10, 2)	（字段类型及长度）<br/>
        ///	组内单耳筛查未通过复筛率	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public decimal b3_qc_hbl
        {
            get { return _b3_qc_hbl; }
            set { _b3_qc_hbl = value; }
        }

        /// <summary>
        /// `b3_clrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///		第一诊断明确数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_clrs
        {
            get { return _b3_clrs; }
            set { _b3_clrs = value; }
        }

        /// <summary>
        /// `b3_sd`	（字段名）<br/>
        /// bit	（字段类型及长度）<br/>
        /// 	数据审核（0：未审核 1：已审核') ON [PRIMARY]	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public bool b3_sd
        {
            get { return _b3_sd; }
            set { _b3_sd = value; }
        }

        /// <summary>
        /// `b3_sd_czyxm`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	数据审核操作员姓名	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b3_sd_czyxm
        {
            get { return _b3_sd_czyxm; }
            set { _b3_sd_czyxm = value; }
        }

        /// <summary>
        /// `sjjb`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///	数据级别 1:记录输入中2：已提交	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte sjjb
        {
            get { return _sjjb; }
            set { _sjjb = value; }
        }

        /// <summary>
        /// `sjjbmc`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        ///		数据级别名称	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string sjjbmc
        {
            get { return _sjjbmc; }
            set { _sjjbmc = value; }
        }

        /// <summary>
        /// `tjsj`	（字段名）<br/>
        /// datetime	（字段类型及长度）<br/>
        ///	提交时间	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public System.DateTime tjsj
        {
            get { return _tjsj; }
            set { _tjsj = value; }
        }

        /// <summary>
        /// `tjdwmc`	（字段名）<br/>
        /// nvarchar(64)	（字段类型及长度）<br/>
        ///	提交单位名称	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string tjdwmc
        {
            get { return _tjdwmc; }
            set { _tjdwmc = value; }
        }

        /// <summary>
        /// `tjczy`	（字段名）<br/>
        /// nvarchar(16)	（字段类型及长度）<br/>
        ///	提交操作员	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string tjczy
        {
            get { return _tjczy; }
            set { _tjczy = value; }
        }

        /// <summary>
        /// `zt`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        ///		状态（0：删除 1：正常）	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public byte zt
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// `dwid`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///		单位id(统计单位)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string dwid
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// `jqid`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	计划id	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string jqid
        {
            get { return _jqid; }
            set { _jqid = value; }
        }

        /// <summary>
        /// `last_modified`	（字段名）<br/>
        /// datetime	（字段类型及长度）<br/>
        ///	同步修改时间	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        
        /// <summary>
        /// `b3_px_cxrs`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	第二诊断明确数	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_px_cxrs
        {
            get { return _b3_px_cxrs; }
            set { _b3_px_cxrs = value; }
        }

        /// <summary>
        /// `b3_px_11g`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	先天性传音性耳聋	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_px_11g
        {
            get { return _b3_px_11g; }
            set { _b3_px_11g = value; }
        }

        /// <summary>
        /// `b3_px_9g`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	先天性感音性耳聋	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_px_9g
        {
            get { return _b3_px_9g; }
            set { _b3_px_9g = value; }
        }

        /// <summary>
        /// `b3_glb_02`	（字段名）<br/>
        /// int	（新添加。2019年2月27日)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_glb_02
        {
            get { return _b3_glb_02; }
            set { _b3_glb_02 = value; }
        }

        /// <summary>
        /// `b3_yybl_dtz`	（字段名）<br/>
        /// int	（新添加。2019年2月27日)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_yybl_dtz
        {
            get { return _b3_yybl_dtz; }
            set { _b3_yybl_dtz = value; }
        }

        /// <summary>
        /// `b3_yybl_szch`	（字段名）<br/>
        /// int	（新添加。2019年2月27日)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_yybl_szch
        {
            get { return _b3_yybl_szch; }
            set { _b3_yybl_szch = value; }
        }

        /// <summary>
        /// `b3_yybl_xs`	（字段名）<br/>
        /// int	（新添加。2019年2月27日)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_yybl_xs
        {
            get { return _b3_yybl_xs; }
            set { _b3_yybl_xs = value; }
        }

        /// <summary>
        /// `b3_fpe_qd`	（字段名）<br/>
        /// int	（新添加。2019年2月27日)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_fpe_qd
        {
            get { return _b3_fpe_qd; }
            set { _b3_fpe_qd = value; }
        }

        /// <summary>
        /// `b3_fpe_zzd`	（字段名）<br/>
        /// int	（新添加。2019年2月27日)	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_fpe_zzd
        {
            get { return _b3_fpe_zzd; }
            set { _b3_fpe_zzd = value; }
        }

        ///<summary>
        /// `jbqk_bjry_bjys_pxzwgq`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	保健医生：培训合格、证书未过期	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string jbqk_bjry_bjys_pxzwgq
        {
            get { return _jbqk_bjry_bjys_pxzwgq; }
            set { _jbqk_bjry_bjys_pxzwgq = value; }
        }

        /// <summary>
        /// `jbqk_bjry_bjys_pxzgq`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	保健医生：培训合格、证书已过期	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string jbqk_bjry_bjys_pxzgq
        {
            get { return _jbqk_bjry_bjys_pxzgq; }
            set { _jbqk_bjry_bjys_pxzgq = value; }
        }

        /// <summary>
        /// `jbqk_bjry_bjys_wpx`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	保健医生：未培训	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string jbqk_bjry_bjys_wpx
        {
            get { return _jbqk_bjry_bjys_wpx; }
            set { _jbqk_bjry_bjys_wpx = value; }
        }

        /// <summary>
        /// `jbqk_bjry_bjy_pxzwgq`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	保健员：培训合格、证书未过期	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string jbqk_bjry_bjy_pxzwgq
        {
            get { return _jbqk_bjry_bjy_pxzwgq; }
            set { _jbqk_bjry_bjy_pxzwgq = value; }
        }

        /// <summary>
        /// `jbqk_bjry_bjy_pxzgq`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	保健员：培训合格、证书已过期	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string jbqk_bjry_bjy_pxzgq
        {
            get { return _jbqk_bjry_bjy_pxzgq; }
            set { _jbqk_bjry_bjy_pxzgq = value; }
        }

        /// <summary>
        /// `jbqk_bjry_bjy_wpx`	（字段名）<br/>
        /// nvarchar(32)	（字段类型及长度）<br/>
        ///	保健员：未培训	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string jbqk_bjry_bjy_wpx
        {
            get { return _jbqk_bjry_bjy_wpx; }
            set { _jbqk_bjry_bjy_wpx = value; }
        }

        /// <summary>
        /// `jbqk_lb`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	营业类别	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string jbqk_lb
        {
            get { return _jbqk_lb; }
            set { _jbqk_lb = value; }
        }

        

        /// <summary>
        /// `jbqk_ets_36`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	6岁以上	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int jbqk_ets_36
        {
            get { return _jbqk_ets_36; }
            set { _jbqk_ets_36 = value; }
        }

        /// <summary>
        /// `b2_bjy_xb`	（字段名）<br/>
        /// nvarchar(24)	（字段类型及长度）<br/>
        ///	保健员性别	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public string b2_bjy_xb
        {
            get { return _b2_bjy_xb; }
            set { _b2_bjy_xb = value; }
        }

        /// <summary>
        /// `b3_dqtj_sjrs_all`	（字段名）<br/>
        /// int	（字段类型及长度）<br/>
        ///	筛查率（6/5）分子	（字段说明）<br/>
        /// </summary>
        [DataMember]
        public int b3_dqtj_sjrs_all {
            get { return _b3_dqtj_sjrs_all; }
            set { _b3_dqtj_sjrs_all = value; }
        }

        /// <summary>
        /// The attribute is what puts the property on the wire. It applies to the property below
        /// whether or not a doc comment sits between them.
        /// </summary>
        [DataMember]
        /// <summary>
        /// `b1_bjsmj_hg`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	   面积是否合格：合格	（字段说明）<br/>
        /// </summary>
        public byte b1_bjsmj_hg { get { return _b1_bjsmj_hg; } set { _b1_bjsmj_hg = value; } }

        [DataMember]
        /// <summary>
        /// `b1_bjsmj_bhg`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	   面积是否合格：不合格	（字段说明）<br/>
        /// </summary>
        public byte b1_bjsmj_bhg { get { return _b1_bjsmj_bhg; } set { _b1_bjsmj_bhg = value; } }

        [DataMember]
        /// <summary>
        /// `b1_bjsmj_w`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	   面积是否合格：无	（字段说明）<br/>
        /// </summary>
        public byte b1_bjsmj_w { get { return _b1_bjsmj_w; } set { _b1_bjsmj_w = value; } }

        [DataMember]
        /// <summary>
        /// `b3_tzjc_rs`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	   听阻抗计数（人）	（字段说明）<br/>
        /// </summary>
        public byte b3_tzjc_rs { get { return _b3_tzjc_rs; } set { _b3_tzjc_rs = value; } }

        /// <summary>
        /// A rate stored as byte holds only whole numbers, so for example 12.5 cannot be kept. This
        /// differs from the decimal(10,2) rates elsewhere in b3.
        /// </summary>
        [DataMember]
        /// <summary>
        /// `b3_tzjc_yx`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	   阳性率	（字段说明）<br/>
        /// </summary>
        public byte b3_tzjc_yx { get { return _b3_tzjc_yx; } set { _b3_tzjc_yx = value; } }

        [DataMember]
        /// <summary>
        /// `b3_tzjc_lh`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	   漏诊率	（字段说明）<br/>
        /// </summary>
        public byte b3_tzjc_lh { get { return _b3_tzjc_lh; } set { _b3_tzjc_lh = value; } }

        [DataMember]
        /// <summary>
        /// `b3_tzjc_hg`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	   合格率	（字段说明）<br/>
        /// </summary>
        public byte b3_tzjc_hg { get { return _b3_tzjc_hg; } set { _b3_tzjc_hg = value; } }

        [DataMember]
        /// <summary>
        /// `b3_tzjc_bhg`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	   不合格率	（字段说明）<br/>
        /// </summary>
        public byte b3_tzjc_bhg { get { return _b3_tzjc_bhg; } set { _b3_tzjc_bhg = value; } }

        [DataMember]
        /// <summary>
        /// `bxxkz`	（字段名）<br/>
        /// tinyint	（字段类型及长度）<br/>
        /// 	   不详	（字段说明）<br/>
        /// </summary>
        public byte bxxkz { get { return _bxxkz; } set { _bxxkz = value; } }

        /// <summary>
        /// Start of the reporting period. An unset value keeps the DefaultValue sentinel rather
        /// than a real date.
        /// </summary>
        [DataMember]
        /// <summary>
        /// `qsrq`	（字段名）<br/>
        /// datetime	（字段类型及长度）<br/>
        /// 	   起始日期	（字段说明）<br/>
        /// </summary>
        public System.DateTime qsrq { get { return _qsrq; } set { _qsrq = value; } }

        /// <summary>
        /// End of the reporting period, set independently of the start date.
        /// </summary>
        [DataMember]
        /// <summary>
        /// `zzrq`	（字段名）<br/>
        /// datetime	（字段类型及长度）<br/>
        /// 	   终止日期	（字段说明）<br/>
        /// </summary>
        public System.DateTime zzrq { get { return _zzrq; } set { _zzrq = value; } }
    }
}
