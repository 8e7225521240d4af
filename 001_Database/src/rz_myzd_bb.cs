/*
 * Defines four independent data-contract record classes, each a flat set of get/set properties
 * over private fields with no logic, validation or links between them. Every class has the same
 * header (Year, Month, ReportCategory, ReportType, Name, id) and the same bookkeeping tail
 * (UnitId, Status, CreatedDate, CreatedById, CreatedByName, last_modified, IsDeleted), with a run
 * of integer counts specific to each report in between. Callers create an instance, set properties
 * in any order, and read them back or pass the object to a data-contract serializer, which reads
 * and writes every property marked DataMember. Fields take their eroStandComm.DefaultValue
 * constants or string.Empty only when an instance is built with new, not when one is deserialized.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
     #region 艾滋病报表
    /// <summary>
    /// With no Name or Namespace argument, the contract name is the class name and the namespace is
    /// derived from the CLR namespace Database, so renaming or moving the class changes which
    /// serialized data it can read back.
    /// </summary>
    [DataContract]
    public class MtctHivReport
    {
        /// <summary>
        /// The empty constructor only lets the field initializers run. DataContractSerializer
        /// creates instances without calling it or the initializers, so a deserialized record whose
        /// payload lacks a member holds 0, null, false or DateTime.MinValue instead of the defaults
        /// below.
        /// </summary>
        public MtctHivReport()
        { }
        #region Model
        /// <summary>
        /// Starts at eroStandComm.DefaultValue.DefaultValueForInt, so a Year that was never set
        /// cannot be told apart from one set explicitly to that same value.
        /// </summary>
        private int _nf = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Stored as a byte, so the setter takes any value from 0 to 255 and does no month-range
        /// check; keeping Month within real months is up to the caller.
        /// </summary>
        private byte _yf = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The header strings start as string.Empty rather than null, but the setters accept null,
        /// so readers should not assume a non-null value.
        /// </summary>
        private string _bblb = string.Empty;
        private string _bblx = string.Empty;
        private string _mc = string.Empty;
        private string _id = string.Empty;
        /// <summary>
        /// The integers from here to _zyfm_hiv_hcs each back one property below and are stored
        /// independently; no total is computed from the others, so PreventionHivPositiveTotal, for
        /// example, holds whatever the caller set rather than a sum.
        /// </summary>
        private int _yq_hqbj_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _yq_hiv_zx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _yq_hiv_jc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _yq_hiv_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_hiv_zx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_hiv_jc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_hiv_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_hiv_cs_zx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_hiv_cs_jc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_hiv_cs_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_hiv_yx_zs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_hcs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_hiv_hcs = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Like the other strings, UnitId starts empty and is never checked for format or
        /// existence.
        /// </summary>
        private string _dwid = string.Empty;
        /// <summary>
        /// A record flagged as deleted is still an ordinary object whose other properties stay
        /// readable and writable, since no accessor here looks at this flag.
        /// </summary>
        private bool _sd = false;
        /// <summary>
        /// Status is kept as a raw byte with no list of allowed values in this class, so any value
        /// from 0 to 255 is stored and serialized as given.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset CreatedDate is represented by
        /// DefaultValueForNullDate. Code that tests for "not set" must compare against that
        /// constant, and a deserialized record that lacks the member holds DateTime.MinValue
        /// instead.
        /// </summary>
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        /// <summary>
        /// No setter in this class updates last_modified, so keeping it current is up to the code
        /// that changes and saves the record.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 年份
        /// </summary>
        [DataMember()]
        public int Year
        {
            // Each setter stores the value as given and each getter returns it unchanged, so every
            // property in these classes is a plain field wrapper with no side effects.
            set { _nf = value; }
            get { return _nf; }
        }
        /// <summary>
        /// 月份
        /// </summary>
        [DataMember()]
        public byte Month
        {
            set { _yf = value; }
            get { return _yf; }
        }
        /// <summary>
        /// 报表类别
        /// </summary>
        [DataMember()]
        public string ReportCategory
        {
            set { _bblb = value; }
            get { return _bblb; }
        }
        /// <summary>
        /// 报表类型
        /// </summary>
        [DataMember()]
        public string ReportType
        {
            set { _bblx = value; }
            get { return _bblx; }
        }
        /// <summary>
        /// 名称
        /// </summary>
        [DataMember()]
        public string Name
        {
            set { _mc = value; }
            get { return _mc; }
        }
        /// <summary>
        /// 编号
        /// </summary>
        [DataMember()]
        public string id
        {
            // The lowercase name id is also the serialized member name, and XML member names are
            // case-sensitive, so a reader that expects Id will not match it.
            set { _id = value; }
            get { return _id; }
        }
        /// <summary>
        /// A DataMember with no Name uses the property name on the wire, so renaming
        /// PregnantReportedCount breaks existing serialized data and the readers that bind to it.
        /// </summary>
        [DataMember()]
        public int PregnantReportedCount
        {
            // Counts are plain int with no lower bound, so a negative value is stored and
            // serialized exactly as set.
            set { _yq_hqbj_rs = value; }
            get { return _yq_hqbj_rs; }
        }
        /// <summary>
        /// Members without an Order value are written in alphabetical order by name, not in
        /// declaration order, so moving properties within the class does not change the output, but
        /// renaming them can.
        /// </summary>
        [DataMember()]
        public int PregnantHivTreatedCount
        {
            set { _yq_hiv_zx_rs = value; }
            get { return _yq_hiv_zx_rs; }
        }
        [DataMember()]
        public int PregnantHivTestedCount
        {
            set { _yq_hiv_jc_rs = value; }
            get { return _yq_hiv_jc_rs; }
        }
        [DataMember()]
        public int PregnantHivPositiveCount
        {
            set { _yq_hiv_yx_rs = value; }
            get { return _yq_hiv_yx_rs; }
        }
        /// <summary>
        /// The Prevention counts are kept apart from the Pregnant counts above. No rule here keeps
        /// PreventionHivPositiveCount at or below PreventionHivTestedCount, for example, so such
        /// checks belong to whoever fills the record.
        /// </summary>
        [DataMember()]
        public int PreventionCount
        {
            set { _zyfm_rs = value; }
            get { return _zyfm_rs; }
        }
        [DataMember()]
        public int PreventionHivTreatedCount
        {
            set { _zyfm_hiv_zx_rs = value; }
            get { return _zyfm_hiv_zx_rs; }
        }
        [DataMember()]
        public int PreventionHivTestedCount
        {
            set { _zyfm_hiv_jc_rs = value; }
            get { return _zyfm_hiv_jc_rs; }
        }
        [DataMember()]
        public int PreventionHivPositiveCount
        {
            set { _zyfm_hiv_yx_rs = value; }
            get { return _zyfm_hiv_yx_rs; }
        }
        [DataMember()]
        public int PreventionInfantTreatedCount
        {
            set { _zyfm_hiv_cs_zx_rs = value; }
            get { return _zyfm_hiv_cs_zx_rs; }
        }
        [DataMember()]
        public int PreventionInfantTestedCount
        {
            set { _zyfm_hiv_cs_jc_rs = value; }
            get { return _zyfm_hiv_cs_jc_rs; }
        }
        [DataMember()]
        public int PreventionInfantPositiveCount
        {
            set { _zyfm_hiv_cs_yx_rs = value; }
            get { return _zyfm_hiv_cs_yx_rs; }
        }
        /// <summary>
        /// Stored, not computed: this total can disagree with PreventionHivPositiveCount and
        /// PreventionInfantPositiveCount unless the code that fills the record keeps them in step.
        /// </summary>
        [DataMember()]
        public int PreventionHivPositiveTotal
        {
            set { _zyfm_hiv_yx_zs = value; }
            get { return _zyfm_hiv_yx_zs; }
        }
        [DataMember()]
        public int PreventionFollowUpCount
        {
            set { _zyfm_hcs = value; }
            get { return _zyfm_hcs; }
        }
        [DataMember()]
        public int PreventionHivFollowUpCount
        {
            set { _zyfm_hiv_hcs = value; }
            get { return _zyfm_hiv_hcs; }
        }
        /// <summary>
        /// 单位编号
        /// </summary>
        [DataMember()]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// IsDeleted has no summary but is serialized like the rest; declaring it before Status
        /// does not affect the output order, which follows member names.
        /// </summary>
        [DataMember()]
        public bool IsDeleted
        {
            set { _sd = value; }
            get { return _sd; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember()]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember()]
        public DateTime CreatedDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        /// <summary>
        /// 创建操作员ID
        /// </summary>
        [DataMember()]
        public string CreatedById
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }
        /// <summary>
        /// 创建操作员名称
        /// </summary>
        [DataMember()]
        public string CreatedByName
        {
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }
         /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            // Serialized under the exact name last_modified, underscore and lowercase included, so
            // any consumer must use that spelling.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }

    /// <summary>
    /// 艾滋病报表
    /// </summary>
    [DataContract]
    public class MtctHivFollowUpReport
    {
        /// <summary>
        /// Construction follows the same rules as MtctHivReport. The classes share no base type, so
        /// a change to the common header or tail has to be repeated by hand in each of the four
        /// classes.
        /// </summary>
        public MtctHivFollowUpReport()
        { }
        #region Model
        /// <summary>
        /// The header fields match MtctHivReport by name and type, so Year, Month, ReportCategory,
        /// ReportType, Name and id can be copied between the two records one field at a time.
        /// </summary>
        private int _nf = eroStandComm.DefaultValue.DefaultValueForInt;
        private byte _yf = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _bblb = string.Empty;
        private string _bblx = string.Empty;
        private string _mc = string.Empty;
        private string _id = string.Empty;
        /// <summary>
        /// _xq_cfzs and _xq_hczs back CaseTotal and CaseFollowUpTotal; the follow-up total is
        /// neither derived from the case total nor checked against it.
        /// </summary>
        private int _xq_cfzs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _xq_hczs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_fm_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_yq_hiv_zx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_yq_hiv_jc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Backs UndeterminedPregnantPositiveCount. Its prefix is _wjc_ while its neighbours use
        /// _wjd_, so a text search on _wjd_ will miss this field.
        /// </summary>
        private int _wjc_yq_hiv_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_cs_hiv_jc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_cs_hiv_jc_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_fm_hiv_yx_zs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_fm_hcs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_fm_hiv_hcs = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The tail follows the same order as in MtctHivReport except that _sd comes last;
        /// declaration order has no effect on serialized order.
        /// </summary>
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Although declared after the date fields here, _sd still backs IsDeleted and starts false
        /// for instances built with new.
        /// </summary>
        private bool _sd = false;
        /// <summary>
        /// 年份
        /// </summary>
        [DataMember()]
        public int Year
        {
            set { _nf = value; }
            get { return _nf; }
        }
        /// <summary>
        /// 月份
        /// </summary>
        [DataMember()]
        public byte Month
        {
            set { _yf = value; }
            get { return _yf; }
        }
        /// <summary>
        /// 报表类别
        /// </summary>
        [DataMember()]
        public string ReportCategory
        {
            set { _bblb = value; }
            get { return _bblb; }
        }
        /// <summary>
        /// 报表类型
        /// </summary>
        [DataMember()]
        public string ReportType
        {
            set { _bblx = value; }
            get { return _bblx; }
        }
        /// <summary>
        /// 名称
        /// </summary>
        [DataMember()]
        public string Name
        {
            set { _mc = value; }
            get { return _mc; }
        }
        /// <summary>
        /// 编号
        /// </summary>
        [DataMember()]
        public string id
        {
            set { _id = value; }
            get { return _id; }
        }
        [DataMember()]
        public int CaseTotal
        {
            set { _xq_cfzs = value; }
            get { return _xq_cfzs; }
        }
        [DataMember()]
        public int CaseFollowUpTotal
        {
            set { _xq_hczs = value; }
            get { return _xq_hczs; }
        }
        /// <summary>
        /// The Undetermined counts are independent values; nothing enforces a relation between
        /// them, such as a positive count not exceeding its tested count.
        /// </summary>
        [DataMember()]
        public int UndeterminedPreventionCount
        {
            set { _wjd_fm_rs = value; }
            get { return _wjd_fm_rs; }
        }
        [DataMember()]
        public int UndeterminedPregnantTreatedCount
        {
            set { _wjd_yq_hiv_zx_rs = value; }
            get { return _wjd_yq_hiv_zx_rs; }
        }
        [DataMember()]
        public int UndeterminedPregnantTestedCount
        {
            set { _wjd_yq_hiv_jc_rs = value; }
            get { return _wjd_yq_hiv_jc_rs; }
        }
        [DataMember()]
        public int UndeterminedPregnantPositiveCount
        {
            set { _wjc_yq_hiv_yx_rs = value; }
            get { return _wjc_yq_hiv_yx_rs; }
        }
        [DataMember()]
        public int UndeterminedInfantTestedCount
        {
            set { _wjd_cs_hiv_jc_rs = value; }
            get { return _wjd_cs_hiv_jc_rs; }
        }
        [DataMember()]
        public int UndeterminedInfantPositiveCount
        {
            set { _wjd_cs_hiv_jc_yx_rs = value; }
            get { return _wjd_cs_hiv_jc_yx_rs; }
        }
        /// <summary>
        /// Stored, not computed, so this total can disagree with UndeterminedPregnantPositiveCount
        /// and UndeterminedInfantPositiveCount unless the filler keeps them consistent.
        /// </summary>
        [DataMember()]
        public int UndeterminedHivPositiveTotal
        {
            set { _wjd_fm_hiv_yx_zs = value; }
            get { return _wjd_fm_hiv_yx_zs; }
        }
        [DataMember()]
        public int UndeterminedFollowUpCount
        {
            // The follow-up counts are separate from CaseFollowUpTotal; no sum of them is checked
            // against that total.
            set { _wjd_fm_hcs = value; }
            get { return _wjd_fm_hcs; }
        }
        [DataMember()]
        public int UndeterminedHivFollowUpCount
        {
            set { _wjd_fm_hiv_hcs = value; }
            get { return _wjd_fm_hiv_hcs; }
        }
        /// <summary>
        /// 单位编号
        /// </summary>
        [DataMember()]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember()]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember()]
        public DateTime CreatedDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        /// <summary>
        /// 创建操作员ID
        /// </summary>
        [DataMember()]
        public string CreatedById
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }
        /// <summary>
        /// 创建操作员名称
        /// </summary>
        [DataMember()]
        public string CreatedByName
        {
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        /// <summary>
        /// IsDeleted is the last member in this class and has no summary; like every other member,
        /// it is serialized under its property name.
        /// </summary>
        [DataMember()]
        public bool IsDeleted
        {
            set { _sd = value; }
            get { return _sd; }
        }
        #endregion Model

    }
    #endregion

    #region 梅毒及乙培
            
    /// <summary>
    /// 梅毒及乙培
    /// </summary>
    [DataContract]
    public class SyphilisReport
    {
        /// <summary>
        /// Uses the same construction pattern as the two classes above. With no shared base type,
        /// every default is declared again for each field.
        /// </summary>
        public SyphilisReport()
        { }
        #region Model
        private int _nf = eroStandComm.DefaultValue.DefaultValueForInt;
        private byte _yf = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _bblb = string.Empty;
        private string _bblx = string.Empty;
        private string _mc = string.Empty;
        private string _id = string.Empty;
        /// <summary>
        /// The counts from here to _zyfm_et_ygmy_rs each back one property; none is derived from
        /// another in this class.
        /// </summary>
        private int _yq_cqbj_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _yq_mdsc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _yq_mdsc_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _yq_ybky_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _yq_ybky_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_md_yq_jc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_md_yq_jc_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_md_cs_jc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_md_cs_jc_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Backs PreventionPositiveCount, which is stored separately from
        /// PreventionSyphilisPositiveCount and PreventionInfantPositiveCount; no sum of those two
        /// is written into it.
        /// </summary>
        private int _zyfm_md_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_md_hcs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_ybky_yq_jc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_ybky_yq_jc_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_ybky_cs_jc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_ybky_cs_jc_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Backs PreventionLatentPositiveTotal, which is also stored rather than derived from the
        /// latent tested and positive counts above it.
        /// </summary>
        private int _zyfm_ybky_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_ybky_yx_hcs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zyfm_et_ygmy_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm = string.Empty;
        private string _cjczyid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _sd = false;
        /// <summary>
        /// 年份
        /// </summary>
        [DataMember()]
        public int Year
        {
            set { _nf = value; }
            get { return _nf; }
        }
        /// <summary>
        /// 月份
        /// </summary>
        [DataMember()]
        public byte Month
        {
            set { _yf = value; }
            get { return _yf; }
        }
        /// <summary>
        /// 报表类别
        /// </summary>
        [DataMember()]
        public string ReportCategory
        {
            set { _bblb = value; }
            get { return _bblb; }
        }
        /// <summary>
        /// 报表类型
        /// </summary>
        [DataMember()]
        public string ReportType
        {
            set { _bblx = value; }
            get { return _bblx; }
        }
        /// <summary>
        /// 名称
        /// </summary>
        [DataMember()]
        public string Name
        {
            set { _mc = value; }
            get { return _mc; }
        }
        /// <summary>
        /// 编号
        /// </summary>
        [DataMember()]
        public string id
        {
            set { _id = value; }
            get { return _id; }
        }
        /// <summary>
        /// Serialized as ReportedCount. Renaming this property or any other count changes the
        /// member name that consumers bind to.
        /// </summary>
        [DataMember()]
        public int ReportedCount
        {
            set { _yq_cqbj_rs = value; }
            get { return _yq_cqbj_rs; }
        }
        [DataMember()]
        public int SyphilisTreatedCount
        {
            set { _yq_mdsc_rs = value; }
            get { return _yq_mdsc_rs; }
        }
        [DataMember()]
        public int SyphilisPositiveCount
        {
            set { _yq_mdsc_yx_rs = value; }
            get { return _yq_mdsc_yx_rs; }
        }
        [DataMember()]
        public int LatentInfectionCount
        {
            set { _yq_ybky_rs = value; }
            get { return _yq_ybky_rs; }
        }
        [DataMember()]
        public int LatentInfectionPositiveCount
        {
            set { _yq_ybky_yx_rs = value; }
            get { return _yq_ybky_yx_rs; }
        }
        [DataMember()]
        public int PreventionSyphilisTestedCount
        {
            set { _zyfm_md_yq_jc_rs = value; }
            get { return _zyfm_md_yq_jc_rs; }
        }
        [DataMember()]
        public int PreventionSyphilisPositiveCount
        {
            set { _zyfm_md_yq_jc_yx_rs = value; }
            get { return _zyfm_md_yq_jc_yx_rs; }
        }
        /// <summary>
        /// PreventionInfantTestedCount and PreventionInfantPositiveCount have the same names as
        /// properties in MtctHivReport but belong to a different class and hold separate values; a
        /// serializer tells them apart only by the enclosing contract.
        /// </summary>
        [DataMember()]
        public int PreventionInfantTestedCount
        {
            set { _zyfm_md_cs_jc_rs = value; }
            get { return _zyfm_md_cs_jc_rs; }
        }
        [DataMember()]
        public int PreventionInfantPositiveCount
        {
            set { _zyfm_md_cs_jc_yx_rs = value; }
            get { return _zyfm_md_cs_jc_yx_rs; }
        }
        [DataMember()]
        public int PreventionPositiveCount
        {
            set { _zyfm_md_yx_rs = value; }
            get { return _zyfm_md_yx_rs; }
        }
        /// <summary>
        /// PreventionFollowUpCount also shares its name with an MtctHivReport property. Copying
        /// between the two classes by matching property names would pair fields that are backed and
        /// filled separately.
        /// </summary>
        [DataMember()]
        public int PreventionFollowUpCount
        {
            set { _zyfm_md_hcs = value; }
            get { return _zyfm_md_hcs; }
        }
        [DataMember()]
        public int PreventionLatentTestedCount
        {
            set { _zyfm_ybky_yq_jc_rs = value; }
            get { return _zyfm_ybky_yq_jc_rs; }
        }
        [DataMember()]
        public int PreventionLatentPositiveCount
        {
            set { _zyfm_ybky_yq_jc_yx_rs = value; }
            get { return _zyfm_ybky_yq_jc_yx_rs; }
        }
        [DataMember()]
        public int PreventionLatentInfantTestedCount
        {
            set { _zyfm_ybky_cs_jc_rs = value; }
            get { return _zyfm_ybky_cs_jc_rs; }
        }
        [DataMember()]
        public int PreventionLatentInfantPositiveCount
        {
            set { _zyfm_ybky_cs_jc_yx_rs = value; }
            get { return _zyfm_ybky_cs_jc_yx_rs; }
        }
        [DataMember()]
        public int PreventionLatentPositiveTotal
        {
            set { _zyfm_ybky_yx_rs = value; }
            get { return _zyfm_ybky_yx_rs; }
        }
        [DataMember()]
        public int PreventionLatentFollowUpCount
        {
            set { _zyfm_ybky_yx_hcs = value; }
            get { return _zyfm_ybky_yx_hcs; }
        }
        /// <summary>
        /// PreventionCongenitalCount is the last count specific to this report; the tail properties
        /// that follow are the same set as in the other classes.
        /// </summary>
        [DataMember()]
        public int PreventionCongenitalCount
        {
            set { _zyfm_et_ygmy_rs = value; }
            get { return _zyfm_et_ygmy_rs; }
        }
        /// <summary>
        /// 单位编号
        /// </summary>
        [DataMember()]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember()]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember()]
        public DateTime CreatedDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        /// <summary>
        /// 创建操作员名称
        /// </summary>
        [DataMember()]
        public string CreatedByName
        {
            // Declared before CreatedById in this class only. Serialized order follows member
            // names, so the output order still matches the other classes.
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }
        /// <summary>
        /// 创建操作员ID
        /// </summary>
        [DataMember()]
        public string CreatedById
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        /// <summary>
        /// For IsDeleted, the initializer value false equals the CLR default, so constructed and
        /// deserialized instances agree here, unlike the int, byte, string and DateTime fields.
        /// </summary>
        [DataMember()]
        public bool IsDeleted
        {
            set { _sd = value; }
            get { return _sd; }
        }
        #endregion Model
    }

    /// <summary>
    /// 梅毒及乙培
    /// </summary>
    [DataContract]
    public class SyphilisFollowUpReport
    {
        /// <summary>
        /// Construction follows the same rules as the other three classes. This class has the
        /// fewest report-specific counts, and all of them are named Undetermined.
        /// </summary>
        public SyphilisFollowUpReport()
        { }
        #region Model
        private int _nf = eroStandComm.DefaultValue.DefaultValueForInt;
        private byte _yf = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _bblb = string.Empty;
        private string _bblx = string.Empty;
        private string _mc = string.Empty;
        private string _id = string.Empty;
        /// <summary>
        /// The counts from here to _wjd_et_ygmy_rs are stored independently; the follow-up counts
        /// are not checked against the positive counts they follow.
        /// </summary>
        private int _wjd_mdsc_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_mdsc_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_mdsc_yx_hcs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_ybky_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_ybky_yx_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_ybky_yx_hcs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _wjd_et_ygmy_rs = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _sd = false;
        /// <summary>
        /// 年份
        /// </summary>
        [DataMember()]
        public int Year
        {
            set { _nf = value; }
            get { return _nf; }
        }
        /// <summary>
        /// 月份
        /// </summary>
        [DataMember()]
        public byte Month
        {
            set { _yf = value; }
            get { return _yf; }
        }
        /// <summary>
        /// 报表类别
        /// </summary>
        [DataMember()]
        public string ReportCategory
        {
            set { _bblb = value; }
            get { return _bblb; }
        }
        /// <summary>
        /// 报表类型
        /// </summary>
        [DataMember()]
        public string ReportType
        {
            set { _bblx = value; }
            get { return _bblx; }
        }
        /// <summary>
        /// 名称
        /// </summary>
        [DataMember()]
        public string Name
        {
            set { _mc = value; }
            get { return _mc; }
        }
        /// <summary>
        /// 编号
        /// </summary>
        [DataMember()]
        public string id
        {
            set { _id = value; }
            get { return _id; }
        }
        /// <summary>
        /// The Undetermined property names in this class do not appear in any other class in the
        /// file, so unlike the Prevention names they do not collide with members of the other
        /// reports.
        /// </summary>
        [DataMember()]
        public int UndeterminedSyphilisTreatedCount
        {
            set { _wjd_mdsc_rs = value; }
            get { return _wjd_mdsc_rs; }
        }
        [DataMember()]
        public int UndeterminedSyphilisPositiveCount
        {
            set { _wjd_mdsc_yx_rs = value; }
            get { return _wjd_mdsc_yx_rs; }
        }
        [DataMember()]
        public int UndeterminedSyphilisFollowUpCount
        {
            set { _wjd_mdsc_yx_hcs = value; }
            get { return _wjd_mdsc_yx_hcs; }
        }
        [DataMember()]
        public int UndeterminedLatentCount
        {
            set { _wjd_ybky_rs = value; }
            get { return _wjd_ybky_rs; }
        }
        [DataMember()]
        public int UndeterminedLatentPositiveCount
        {
            set { _wjd_ybky_yx_rs = value; }
            get { return _wjd_ybky_yx_rs; }
        }
        [DataMember()]
        public int UndeterminedLatentFollowUpCount
        {
            set { _wjd_ybky_yx_hcs = value; }
            get { return _wjd_ybky_yx_hcs; }
        }
        /// <summary>
        /// UndeterminedCongenitalCount is the last count before the shared tail.
        /// </summary>
        [DataMember()]
        public int UndeterminedCongenitalCount
        {
            set { _wjd_et_ygmy_rs = value; }
            get { return _wjd_et_ygmy_rs; }
        }
        /// <summary>
        /// 单位编号
        /// </summary>
        [DataMember()]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember()]
        public byte Status
        {
            // Status is a raw byte with no mapping in this class, so the meaning of each value has
            // to be agreed in the code that sets and reads it.
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember()]
        public DateTime CreatedDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        /// <summary>
        /// 创建操作员ID
        /// </summary>
        [DataMember()]
        public string CreatedById
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }
        /// <summary>
        /// 创建操作员名称
        /// </summary>
        [DataMember()]
        public string CreatedByName
        {
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            // As in the other classes, last_modified changes only through an explicit set.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        /// <summary>
        /// IsDeleted appears under the same name and type in all four classes, so code can read the
        /// flag the same way for every report type even though no shared interface declares it.
        /// </summary>
        [DataMember()]
        public bool IsDeleted
        {
            set { _sd = value; }
            get { return _sd; }
        }
        #endregion Model
    
    #endregion
    }
}
