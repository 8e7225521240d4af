/*
 * Carries a flat record of identity and region strings, many integer counts and decimal rates
 * grouped by the prefixes Tz, Sc, Sgtz, Hb and Qd, and submission, audit and date fields. Every
 * property is a plain setter and getter over one private field, with no validation, no computed
 * values and no link between members, so whatever a caller assigns is exactly what is read back or
 * serialized. Every property carries [DataMember], so DataContractSerializer or
 * DataContractJsonSerializer reads and writes each one under its public name. The field
 * initializers give strings an empty value and numbers, bytes and dates the
 * eroStandComm.DefaultValue constants, but they run only when the object is built with new.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
using System.Runtime.Serialization.Json;
namespace Database
{
    /// <summary>
    /// Serialization is opt-in here: only members marked [DataMember] are written, so the private
    /// fields are never emitted themselves, only the properties over them. With no Name or
    /// Namespace given, the contract name is the class name and its namespace comes from the CLR
    /// namespace Database, so renaming either changes what peers must match.
    /// </summary>
    [DataContract]
    public class BirthSubsidyReport
    {
        /// <summary>
        /// DataContractSerializer creates the object without running constructors or field
        /// initializers, so if a payload omits UserId this field is null after deserialization
        /// rather than string.Empty.
        /// </summary>
        private string _yhid = string.Empty;
        /// <summary>
        /// With no Name or Order set, the member is written as UserId and placed by ordinal name
        /// order, not declaration order; for example ActualHeadcount and ActualRate go before
        /// AdminRegionId even though they are declared after it.
        /// </summary>
        [DataMember]
        public string UserId
        {
            // The setter accepts anything, including null, which replaces the empty-string
            // default, so readers of this or any other string property cannot assume a non-null
            // value.
            set { _yhid = value; }
            get { return _yhid; }
        }

        private string _sjid = string.Empty;
        [DataMember]
        public string ParentId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }

        /// <summary>
        /// ReportType is free text; nothing in the class limits it to a set of values or ties it to
        /// BusinessType or HukouType.
        /// </summary>
        private string _bblx = string.Empty;
        /// <summary>
        /// 报表类型
        /// </summary>
        [DataMember]
        public string ReportType
        {
            set { _bblx = value; }
            get { return _bblx; }
        }

        private string _ywlb = string.Empty;
        /// <summary>
        /// 业务类别
        /// </summary>
        [DataMember]
        public string BusinessType
        {
            set { _ywlb = value; }
            get { return _ywlb; }
        }

        private string _hklb = string.Empty;
        /// <summary>
        /// 户口类别
        /// </summary>
        [DataMember]
        public string HukouType
        {
            set { _hklb = value; }
            get { return _hklb; }
        }

        /// <summary>
        /// The year is kept as text with no format or range check, so a value such as "2a" or "" is
        /// accepted, and any numeric comparison has to parse it first.
        /// </summary>
        private string _nf = string.Empty;
        /// <summary>
        /// 年份
        /// </summary>
        [DataMember]
        public string Year
        {
            set { _nf = value; }
            get { return _nf; }
        }

        /// <summary>
        /// As text, months do not sort by number: ordinally "10" comes before "9" because '1'
        /// precedes '9', and "13" is accepted as readily as "12".
        /// </summary>
        private string _yf = string.Empty;
        /// <summary>
        /// 月份
        /// </summary>
        [DataMember]
        public string Month
        {
            set { _yf = value; }
            get { return _yf; }
        }

        /// <summary>
        /// AdminRegionId and RegionId are separate strings, and setting one does not change or
        /// check the other.
        /// </summary>
        private string _xzdqid = string.Empty;
        [DataMember]
        public string AdminRegionId
        {
            set { _xzdqid = value; }
            get { return _xzdqid; }
        }

        private string _dqid = string.Empty;
        /// <summary>
        /// 地区ID
        /// </summary>
        [DataMember]
        public string RegionId
        {
            set { _dqid = value; }
            get { return _dqid; }
        }

        /// <summary>
        /// RegionName, RegionShortName and RegionFullName are filled independently; none is derived
        /// from RegionId or from another name.
        /// </summary>
        private string _dqmc = string.Empty;
        /// <summary>
        /// 地区名称
        /// </summary>
        [DataMember]
        public string RegionName
        {
            set { _dqmc = value; }
            get { return _dqmc; }
        }

        private string _dqfhjc = string.Empty;
        [DataMember]
        public string RegionShortName
        {
            set { _dqfhjc = value; }
            get { return _dqfhjc; }
        }

        private string _dqfhmc = string.Empty;
        [DataMember]
        public string RegionFullName
        {
            set { _dqfhmc = value; }
            get { return _dqfhmc; }
        }

        /// <summary>
        /// Jurisdiction is one more free-text field with no check against the region fields.
        /// </summary>
        private string _ss = string.Empty;
        [DataMember]
        public string Jurisdiction
        {
            set { _ss = value; }
            get { return _ss; }
        }

        /// <summary>
        /// A constructed object starts this count at DefaultValueForInt, while a deserialized
        /// object whose payload lacks the member holds 0, so an unset count can read differently
        /// depending on how the object was made.
        /// </summary>
        private int _yjrs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int PlannedHeadcount
        {
            set { _yjrs = value; }
            get { return _yjrs; }
        }

        private int _sjrs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ActualHeadcount
        {
            set { _sjrs = value; }
            get { return _sjrs; }
        }

        /// <summary>
        /// No member here computes this rate from PlannedHeadcount, ActualHeadcount or anything
        /// else; it holds only what was last assigned, so keeping it consistent with the counts is
        /// up to the caller.
        /// </summary>
        private decimal _sjl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal ActualRate
        {
            set { _sjl = value; }
            get { return _sjl; }
        }

        /// <summary>
        /// The Tz group has a base count, a base rate, seven Avg fields and a TzAvgTotal declared
        /// near the end of the class. In ordinal wire order they run TzAvgBase, TzAvgOneSd,
        /// TzAvgOneSdAlt, TzAvgThreeSd, TzAvgThreeSdAlt, TzAvgTotal, TzAvgTwoSd, TzAvgTwoSdAlt,
        /// TzBaseCount, TzBaseRate, whatever their order in the file.
        /// </summary>
        private int _tz_jzs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TzBaseCount
        {
            set { _tz_jzs = value; }
            get { return _tz_jzs; }
        }

        private decimal _tz_jzs_l = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal TzBaseRate
        {
            set { _tz_jzs_l = value; }
            get { return _tz_jzs_l; }
        }

        /// <summary>
        /// The pairs with and without the Alt suffix, such as TzAvgThreeSd and TzAvgThreeSdAlt, are
        /// separate fields, and nothing copies or compares one against the other.
        /// </summary>
        private int _tz_pj_3sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TzAvgThreeSd
        {
            set { _tz_pj_3sd = value; }
            get { return _tz_pj_3sd; }
        }

        private int _tz_pj_2sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TzAvgTwoSd
        {
            set { _tz_pj_2sd = value; }
            get { return _tz_pj_2sd; }
        }

        private int _tz_pj_1sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TzAvgOneSd
        {
            set { _tz_pj_1sd = value; }
            get { return _tz_pj_1sd; }
        }

        private int _tz_pj_jz = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TzAvgBase
        {
            set { _tz_pj_jz = value; }
            get { return _tz_pj_jz; }
        }

        private int _tz_pj1sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TzAvgOneSdAlt
        {
            set { _tz_pj1sd = value; }
            get { return _tz_pj1sd; }
        }

        private int _tz_pj2sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TzAvgTwoSdAlt
        {
            set { _tz_pj2sd = value; }
            get { return _tz_pj2sd; }
        }

        private int _tz_pj3sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TzAvgThreeSdAlt
        {
            set { _tz_pj3sd = value; }
            get { return _tz_pj3sd; }
        }

        /// <summary>
        /// The Sc group repeats the Tz layout field for field, and since "Sc" sorts before "Sgtz"
        /// and "Tz", its members are written before both of those groups.
        /// </summary>
        private int _sc_jzs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ScBaseCount
        {
            set { _sc_jzs = value; }
            get { return _sc_jzs; }
        }

        private decimal _sc_jzs_l = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal ScBaseRate
        {
            set { _sc_jzs_l = value; }
            get { return _sc_jzs_l; }
        }

        private int _sc_pj_3sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ScAvgThreeSd
        {
            set { _sc_pj_3sd = value; }
            get { return _sc_pj_3sd; }
        }

        private int _sc_pj_2sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ScAvgTwoSd
        {
            set { _sc_pj_2sd = value; }
            get { return _sc_pj_2sd; }
        }

        private int _sc_pj_1sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ScAvgOneSd
        {
            set { _sc_pj_1sd = value; }
            get { return _sc_pj_1sd; }
        }

        private int _sc_pj_jz = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ScAvgBase
        {
            set { _sc_pj_jz = value; }
            get { return _sc_pj_jz; }
        }

        private int _sc_pj1sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ScAvgOneSdAlt
        {
            set { _sc_pj1sd = value; }
            get { return _sc_pj1sd; }
        }

        private int _sc_pj2sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ScAvgTwoSdAlt
        {
            set { _sc_pj2sd = value; }
            get { return _sc_pj2sd; }
        }

        private int _sc_pj3sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ScAvgThreeSdAlt
        {
            set { _sc_pj3sd = value; }
            get { return _sc_pj3sd; }
        }

        /// <summary>
        /// The Sgtz group follows the same layout again, with SgtzAvgTotal declared near the end of
        /// the class.
        /// </summary>
        private int _sgtz_jzs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzBaseCount
        {
            set { _sgtz_jzs = value; }
            get { return _sgtz_jzs; }
        }

        private int _sgtz_jzs_l = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzBaseRate
        {
            set { _sgtz_jzs_l = value; }
            get { return _sgtz_jzs_l; }
        }

        private int _sgtz_pj_3sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzAvgThreeSd
        {
            set { _sgtz_pj_3sd = value; }
            get { return _sgtz_pj_3sd; }
        }

        private int _sgtz_pj_2sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzAvgTwoSd
        {
            set { _sgtz_pj_2sd = value; }
            get { return _sgtz_pj_2sd; }
        }

        private int _sgtz_pj_1sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzAvgOneSd
        {
            set { _sgtz_pj_1sd = value; }
            get { return _sgtz_pj_1sd; }
        }

        private int _sgtz_pj_jz = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzAvgBase
        {
            set { _sgtz_pj_jz = value; }
            get { return _sgtz_pj_jz; }
        }

        private int _sgtz_pj1sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzAvgOneSdAlt
        {
            set { _sgtz_pj1sd = value; }
            get { return _sgtz_pj1sd; }
        }

        private int _sgtz_pj2sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzAvgTwoSdAlt
        {
            set { _sgtz_pj2sd = value; }
            get { return _sgtz_pj2sd; }
        }

        private int _sgtz_pj3sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzAvgThreeSdAlt
        {
            set { _sgtz_pj3sd = value; }
            get { return _sgtz_pj3sd; }
        }

        /// <summary>
        /// JketCount, HbetCount and HblsCount are independent counters; none is summed from the Hb
        /// fields that follow.
        /// </summary>
        private int _jket = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int JketCount
        {
            set { _jket = value; }
            get { return _jket; }
        }

        private int _hbet = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbetCount
        {
            set { _hbet = value; }
            get { return _hbet; }
        }

        private int _hbls = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HblsCount
        {
            set { _hbls = value; }
            get { return _hbls; }
        }

        /// <summary>
        /// The Hb fields are separate int counters with no totals computed among them, so HbPxQd,
        /// HbPxZd and HbPxZhd, for example, do not add up to any stored value unless a caller sets
        /// one that way.
        /// </summary>
        private int _hb_glbhdq = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbGlbhdq
        {
            set { _hb_glbhdq = value; }
            get { return _hb_glbhdq; }
        }

        private int _hb_glbhfq = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbGlbhfq
        {
            set { _hb_glbhfq = value; }
            get { return _hb_glbhfq; }
        }

        private int _hb_px_qd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbPxQd
        {
            set { _hb_px_qd = value; }
            get { return _hb_px_qd; }
        }

        private int _hb_px_zd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbPxZd
        {
            set { _hb_px_zd = value; }
            get { return _hb_px_zd; }
        }

        private int _hb_px_zhd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbPxZhd
        {
            set { _hb_px_zhd = value; }
            get { return _hb_px_zhd; }
        }

        private int _hb_hxd_fy = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbHxdFy
        {
            set { _hb_hxd_fy = value; }
            get { return _hb_hxd_fy; }
        }

        private int _hb_hxd_zy = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbHxdZy
        {
            set { _hb_hxd_zy = value; }
            get { return _hb_hxd_zy; }
        }

        private int _hb_hxd_sg = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbHxdSg
        {
            set { _hb_hxd_sg = value; }
            get { return _hb_hxd_sg; }
        }

        private int _hb_xhd_fx = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbXhdFx
        {
            set { _hb_xhd_fx = value; }
            get { return _hb_xhd_fx; }
        }

        private int _hb_xhd_qt = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbXhdQt
        {
            set { _hb_xhd_qt = value; }
            get { return _hb_xhd_qt; }
        }

        /// <summary>
        /// HbPfb through HbQt are also plain counters; a negative value or any int is accepted,
        /// since no setter checks its range.
        /// </summary>
        private int _hb_pfb = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbPfb
        {
            set { _hb_pfb = value; }
            get { return _hb_pfb; }
        }

        private int _hb_wssqf = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbWssqf
        {
            set { _hb_wssqf = value; }
            get { return _hb_wssqf; }
        }

        private int _hb_yb_sy = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbYbSy
        {
            set { _hb_yb_sy = value; }
            get { return _hb_yb_sy; }
        }

        private int _hb_yb_qt = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbYbQt
        {
            set { _hb_yb_qt = value; }
            get { return _hb_yb_qt; }
        }

        private int _hb_fp_qd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbFpQd
        {
            set { _hb_fp_qd = value; }
            get { return _hb_fp_qd; }
        }

        private int _hb_fp_zd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbFpZd
        {
            set { _hb_fp_zd = value; }
            get { return _hb_fp_zd; }
        }

        private int _hb_fp_zhd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbFpZhd
        {
            set { _hb_fp_zhd = value; }
            get { return _hb_fp_zhd; }
        }

        private int _hb_xxg = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbXxg
        {
            set { _hb_xxg = value; }
            get { return _hb_xxg; }
        }

        private int _hb_bc = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbBc
        {
            set { _hb_bc = value; }
            get { return _hb_bc; }
        }

        private int _hb_jx = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbJx
        {
            set { _hb_jx = value; }
            get { return _hb_jx; }
        }

        private int _hb_xs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbXs
        {
            set { _hb_xs = value; }
            get { return _hb_xs; }
        }

        private int _hb_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbRs
        {
            set { _hb_rs = value; }
            get { return _hb_rs; }
        }

        private int _hb_ybkyyx = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbYbkyyx
        {
            set { _hb_ybkyyx = value; }
            get { return _hb_ybkyyx; }
        }

        private int _hb_qt = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbQt
        {
            set { _hb_qt = value; }
            get { return _hb_qt; }
        }

        /// <summary>
        /// HbYybl sits beside five HbYybl-prefixed fields, and nothing checks that the five relate
        /// to it or to each other.
        /// </summary>
        private int _hb_yybl = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbYybl
        {
            set { _hb_yybl = value; }
            get { return _hb_yybl; }
        }

        private int _hb_yybl_dtz = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbYyblDtz
        {
            set { _hb_yybl_dtz = value; }
            get { return _hb_yybl_dtz; }
        }

        private int _hb_yybl_szch = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbYyblSzch
        {
            set { _hb_yybl_szch = value; }
            get { return _hb_yybl_szch; }
        }

        private int _hb_yybl_xs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbYyblXs
        {
            set { _hb_yybl_xs = value; }
            get { return _hb_yybl_xs; }
        }

        private int _hb_yybl_yzyybl = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbYyblYzyybl
        {
            set { _hb_yybl_yzyybl = value; }
            get { return _hb_yybl_yzyybl; }
        }

        private int _hb_yybl_hjls = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int HbYyblHjls
        {
            set { _hb_yybl_hjls = value; }
            get { return _hb_yybl_hjls; }
        }

        /// <summary>
        /// HbRemark is a separate string from Remark, and writing one leaves the other untouched.
        /// </summary>
        private string _hb_bz = string.Empty;
        [DataMember]
        public string HbRemark
        {
            set { _hb_bz = value; }
            get { return _hb_bz; }
        }

        /// <summary>
        /// The Qd fields are another run of independent int counters, each with the same
        /// DefaultValueForInt start as the counts above.
        /// </summary>
        private int _qd_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdRs
        {
            set { _qd_rs = value; }
            get { return _qd_rs; }
        }

        private int _qd_ls = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdLs
        {
            set { _qd_ls = value; }
            get { return _qd_ls; }
        }

        private int _qd_glbhyz = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdGlbhyz
        {
            set { _qd_glbhyz = value; }
            get { return _qd_glbhyz; }
        }

        private int _qd_qc = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdQc
        {
            set { _qd_qc = value; }
            get { return _qd_qc; }
        }

        private int _qd_bf = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdBf
        {
            set { _qd_bf = value; }
            get { return _qd_bf; }
        }

        private int _qd_bqty = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdBqty
        {
            set { _qd_bqty = value; }
            get { return _qd_bqty; }
        }

        private int _qd_sq = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdSq
        {
            set { _qd_sq = value; }
            get { return _qd_sq; }
        }

        private int _qd_dts = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdDts
        {
            set { _qd_dts = value; }
            get { return _qd_dts; }
        }

        private int _qd_jmy = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdJmy
        {
            set { _qd_jmy = value; }
            get { return _qd_jmy; }
        }

        private int _qd_dzz = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdDzz
        {
            set { _qd_dzz = value; }
            get { return _qd_dzz; }
        }

        private int _qd_dep = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdDep
        {
            set { _qd_dep = value; }
            get { return _qd_dep; }
        }

        private int _qd_fh = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdFh
        {
            set { _qd_fh = value; }
            get { return _qd_fh; }
        }

        private int _qd_gwwj = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdGwwj
        {
            set { _qd_gwwj = value; }
            get { return _qd_gwwj; }
        }

        private int _qd_bj = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdBj
        {
            set { _qd_bj = value; }
            get { return _qd_bj; }
        }

        private int _qd_qt = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QdQt
        {
            set { _qd_qt = value; }
            get { return _qd_qt; }
        }

        /// <summary>
        /// QcCount and CxCount are stored directly and are not derived from the Qd fields or from
        /// QcRate.
        /// </summary>
        private int _qcrs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int QcCount
        {
            set { _qcrs = value; }
            get { return _qcrs; }
        }

        private int _cxrs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int CxCount
        {
            set { _cxrs = value; }
            get { return _cxrs; }
        }

        /// <summary>
        /// These rates are decimal, which keeps base-10 fractions exact, so 0.1m + 0.2m equals
        /// 0.3m, unlike double. No scale or percent convention is enforced, so the same rate could
        /// be stored as 0.5 or as 50.
        /// </summary>
        private decimal _hbl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal HbRate
        {
            set { _hbl = value; }
            get { return _hbl; }
        }

        private decimal _pxl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal PxRate
        {
            set { _pxl = value; }
            get { return _pxl; }
        }

        private decimal _qcl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal QcRate
        {
            set { _qcl = value; }
            get { return _qcl; }
        }

        private decimal _fpl = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal FpRate
        {
            set { _fpl = value; }
            get { return _fpl; }
        }

        private decimal _gll = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal GlRate
        {
            set { _gll = value; }
            get { return _gll; }
        }

        private decimal _yybll = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal YyblRate
        {
            set { _yybll = value; }
            get { return _yybll; }
        }

        private string _bz = string.Empty;
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string Remark
        {
            set { _bz = value; }
            get { return _bz; }
        }

        /// <summary>
        /// A byte holds 0 to 255; assigning from an int needs an explicit cast, which in an
        /// unchecked context wraps, so (byte)300 stores 44.
        /// </summary>
        private byte _sjjb = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 数据级别
        /// </summary>
        [DataMember]
        public byte DataLevel
        {
            set { _sjjb = value; }
            get { return _sjjb; }
        }

        /// <summary>
        /// DataLevelName is set on its own and is not looked up from DataLevel, so the two can
        /// disagree.
        /// </summary>
        private string _sjjbmc = string.Empty;
        /// <summary>
        /// 数据级别名称
        /// </summary>
        [DataMember]
        public string DataLevelName
        {
            set { _sjjbmc = value; }
            get { return _sjjbmc; }
        }

        /// <summary>
        /// Here the initializer matches the CLR default, so IsSubmitted reads false both on a new
        /// object and on one deserialized without this member, unlike the fields seeded from the
        /// DefaultValue constants.
        /// </summary>
        private bool _sd = false ;
        [DataMember]
        public bool IsSubmitted
        {
            set { _sd = value; }
            get { return _sd; }
        }

        /// <summary>
        /// Setting IsSubmitted does not fill in SubmitOperatorName or any date; each submission
        /// field is assigned separately.
        /// </summary>
        private string _sd_czyxm = string.Empty;
        [DataMember]
        public string SubmitOperatorName
        {
            set { _sd_czyxm = value; }
            get { return _sd_czyxm; }
        }

        /// <summary>
        /// Status accepts any byte value, since no list of allowed codes is checked here.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }

        private string _dwid = string.Empty;
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }

        /// <summary>
        /// Dates start at DefaultValueForNullDate on construction but hold default(DateTime) when
        /// deserialized without the member, so a check for a missing date has to allow for both.
        /// </summary>
        private DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 报表号
        /// </summary>
        [DataMember]
        public DateTime ReportNumber
        {
            // The JSON serializer writes DateTime in its /Date(...)/ form and adds an offset
            // depending on the value's Kind, so mixing Utc and Local values can shift times across
            // a round trip.
            set { _bbh = value; }
            get { return _bbh; }
        }

        private string _cjczyid = string.Empty;
        /// <summary>
        /// 创建操作员ID
        /// </summary>
        [DataMember]
        public string CreatorId
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }

        private string _cjczyxm = string.Empty;
        /// <summary>
        /// 创建操作员姓名
        /// </summary>
        [DataMember]
        public string CreatorName
        {
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }

        /// <summary>
        /// Nothing in the class stamps UpdateDate or UpdaterName when another property changes;
        /// they move only when assigned directly.
        /// </summary>
        private DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 修改日期
        /// </summary>
        [DataMember]
        public DateTime UpdateDate
        {
            set { _gxrq = value; }
            get { return _gxrq; }
        }

        private string _gxczyxm = string.Empty;
        /// <summary>
        /// 修改操作员姓名
        /// </summary>
        [DataMember]
        public string UpdaterName
        {
            set { _gxczyxm = value; }
            get { return _gxczyxm; }
        }

        /// <summary>
        /// DeleteDate, DeleterId and DeleterName are independent, and no flag ties them together or
        /// marks the record in any other way.
        /// </summary>
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime DeleteDate
        {
            set { _scrq = value; }
            get { return _scrq; }
        }

        private string _scczyid = string.Empty;
        [DataMember]
        public string DeleterId
        {
            set { _scczyid = value; }
            get { return _scczyid; }
        }

        private string _scczyxm = string.Empty;
        [DataMember]
        public string DeleterName
        {
            set { _scczyxm = value; }
            get { return _scczyxm; }
        }

        /// <summary>
        /// PeriodId is a plain string with no link to Year, Month, StartDate or EndDate.
        /// </summary>
        private string _jqid = string.Empty;
        [DataMember]
        public string PeriodId
        {
            set { _jqid = value; }
            get { return _jqid; }
        }

        /// <summary>
        /// The wire key is exactly last_modified. In ordinal order lowercase letters follow every
        /// uppercase one, so this member and only_cun are written after all the capitalized names,
        /// and renaming either to PascalCase changes both its key and its position.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 最后更新时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }

        /// <summary>
        /// only_cun defaults to false on construction and after deserialization alike, because
        /// false is also the CLR default for bool.
        /// </summary>
        private bool _only_cun = false ;
        [DataMember]
        public bool only_cun
        {
            set { _only_cun = value; }
            get { return _only_cun; }
        }

        /// <summary>
        /// TzAvgTotal is not computed from the seven Tz Avg fields; a caller must set it, and on
        /// the wire it lands between TzAvgThreeSdAlt and TzAvgTwoSd.
        /// </summary>
        private int _tz_pj_zj = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TzAvgTotal
        {
            set { _tz_pj_zj = value; }
            get { return _tz_pj_zj; }
        }

        /// <summary>
        /// ScAvgTotal likewise holds only what is assigned, with no summing of the Sc Avg fields.
        /// </summary>
        private int _sc_pj_zj = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ScAvgTotal
        {
            set { _sc_pj_zj = value; }
            get { return _sc_pj_zj; }
        }

        /// <summary>
        /// SgtzAvgTotal follows the same rule: a stored value, not a derived one.
        /// </summary>
        private int _sgtz_pj_zj = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SgtzAvgTotal
        {
            set { _sgtz_pj_zj = value; }
            get { return _sgtz_pj_zj; }
        }

        /// <summary>
        /// Neither setter checks that StartDate comes before EndDate, so a reversed or one-sided
        /// range is stored as given.
        /// </summary>
        private DateTime _qsrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 起始日期
        /// </summary>
        [DataMember]
        public DateTime StartDate
        {
            set { _qsrq = value; }
            get { return _qsrq; }
        }

        private DateTime _zzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 终止日期
        /// </summary>
        [DataMember]
        public DateTime EndDate
        {
            set { _zzrq = value; }
            get { return _zzrq; }
        }

		/// <summary>
		/// Category is free text, and nothing here relates it to ItemCode or ItemName.
		/// </summary>
		private string _dl = string.Empty;
        /// <summary>
        /// 大类
        /// </summary>
        [DataMember]
        public string Category
        {
            set { _dl = value; }
            get { return _dl; }
        }

		/// <summary>
		/// ItemCode is a byte, so it has the same 0 to 255 range and wrapping cast as DataLevel,
		/// and ItemName is not derived from it.
		/// </summary>
		private byte _ja_dm = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte ItemCode
		{
			set { _ja_dm = value; }
			get { return _ja_dm; }
		}

        private string _ja_mc = string.Empty;
        [DataMember]
        public string ItemName
        {
            set { _ja_mc = value; }
            get { return _ja_mc; }
        }
    }
}
