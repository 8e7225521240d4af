/*
 * Holds one case's data as a flat, mutable record that data-contract serialization can carry
 * between layers. Every private field backs exactly one public property marked DataMember, and
 * every accessor only reads or writes its own field, with no validation, conversion or cross-field
 * rule. A fresh instance takes its starting values from the field initializers: empty strings,
 * false, and DefaultValue constants from eroStandComm for dates and numbers. Nothing is shared
 * between instances and no call order is required, so callers may fill and read the properties in
 * any order.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// With no Name or Namespace given, the contract takes the class name CaseRecord2 and a
    /// namespace built from the CLR namespace Database, so renaming the class or moving it changes
    /// the contract that peers expect. No member sets Order, so DataContractSerializer writes
    /// members sorted by ordinal comparison of their names, and the order of the properties in this
    /// file does not affect the serialized order.
    /// </summary>
    [DataContract()]
    public class CaseRecord2
    {
        /// <summary>
        /// These initializers run only when code calls the constructor. DataContractSerializer
        /// creates instances without running constructors or field initializers, so a member absent
        /// from incoming data leaves its field at the CLR default (null for strings, false, zero,
        /// DateTime.MinValue), not the value written here. A caller may also assign null to any
        /// string property, so the empty-string start is no promise that a string is non-null.
        /// </summary>
        string _yhid = string.Empty;
        string _zaid = string.Empty;
        string _etid = string.Empty;
        string _zabh = string.Empty;
        /// <summary>
        /// A fresh instance holds DefaultValue.DefaultValueForNullDate here, not default(DateTime).
        /// Code that tests whether a date was filled in has to compare against that same constant,
        /// while an instance read back without this member still holds DateTime.MinValue, so both
        /// values can appear for an unset date.
        /// </summary>
        DateTime _jdrq = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Stored as a byte, so only 0 to 255 fits. Assigning from an int needs a cast, and an
        /// unchecked (byte)300 silently stores 44, because 300 - 256 = 44.
        /// </summary>
        byte _nl = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A short holds -32768 to 32767. An unchecked (short)40000 stores -25536, because 40000 -
        /// 65536 = -25536.
        /// </summary>
        short _yl = DefaultValue.DefaultValueForInt16;
        string _sznl = string.Empty;
        bool _zdpd = false;


        string _jddwid = string.Empty;
        string _jddwmc = string.Empty;
        string _jdys = string.Empty;

        /// <summary>
        /// The three _gwfl_ flags are independent fields. The class accepts any combination,
        /// including all true or all false, and setting one never clears another.
        /// </summary>
        bool _gwfl_te = false;
        bool _gwfl_xse = false;
        bool _gwfl_yye = false;

        /// <summary>
        /// The numeric level and the name text are stored separately. Nothing here keeps them in
        /// agreement, so a caller that changes one has to update the other itself.
        /// </summary>
        byte _gwfj_jb = DefaultValue.DefaultValueForByte;
        string _gwfj_mc = string.Empty;

        string _bscsr = string.Empty;

        DateTime _scsj = DefaultValue.DefaultValueForNullDate;
        string _sc_sznl = string.Empty;

        string _scdwid = string.Empty;
        string _scdwmc = string.Empty;
        string _scys = string.Empty;

        bool _gwejd = false;

        /// <summary>
        /// The flag, the date, the text and the two name fields of the _zg group are separate.
        /// Setting _zg back to false leaves _zgrq, _zgyy, _zgdwmc and _zgys holding whatever they
        /// had.
        /// </summary>
        bool _zg = false;
        DateTime _zgrq = DefaultValue.DefaultValueForNullDate;
        string _zgyy = string.Empty;

        string _zgdwmc = string.Empty;
        string _zgys = string.Empty;

        /// <summary>
        /// The _ja group follows the same rule as _zg: clearing the flag does not reset its date,
        /// reason or names.
        /// </summary>
        bool _ja = false;
        DateTime _jarq = DefaultValue.DefaultValueForNullDate;
        string _jayy = string.Empty;

        string _jadwmc = string.Empty;
        string _jays = string.Empty;

        /// <summary>
        /// The three counts are plain ints that start at DefaultValue.DefaultValueForInt and accept
        /// any value, including negatives. None of them is worked out from the others.
        /// </summary>
        bool _blxhd = false;
        int _hd_shts = DefaultValue.DefaultValueForInt;
        int _hd_jsts = DefaultValue.DefaultValueForInt;
        int _hd_zts = DefaultValue.DefaultValueForInt;

        /// <summary>
        /// Ten flags and one detail string. The detail in _zqyc_qt_mx is kept even while _zqyc_qt
        /// is false, so a reader that shows the detail only when the flag is set has to check the
        /// flag itself.
        /// </summary>
        bool _zqyc_prkl = false;
        bool _zqyc_zfyds = false;
        bool _zqyc_ztycyl = false;
        bool _zqyc_xdt = false;
        bool _zqyc_jnfz = false;
        bool _zqyc_45ybzw = false;
        bool _zqyc_6ybxt = false;
        bool _zqyc_yczssm = false;
        bool _zqyc_smyc = false;
        bool _zqyc_qt = false;
        string _zqyc_qt_mx = string.Empty;

        string _gwys_cq = string.Empty;
        string _gwys_cs = string.Empty;
        string _gwys_ch = string.Empty;
        string _gwys_qt = string.Empty;

        string _zkjc_ysfs_wc = string.Empty;
        string _zkjc_ysfs_moro = string.Empty;
        string _zkjc_ysfs_atnr = string.Empty;
        string _zkjc_ysfs_tlr = string.Empty;
        string _zkjc_ysfs_cw = string.Empty;

        string _zkjc_lzfs_jlz = string.Empty;
        string _zkjc_lzfs_qglz = string.Empty;
        string _zkjc_lzfs_jls = string.Empty;

        string _zkjc_zwpmfs_qf = string.Empty;
        string _zkjc_zwpmfs_cf = string.Empty;
        string _zkjc_zwpmfs_hf = string.Empty;

        /// <summary>
        /// Eleven strings under the _ydfy_ prefix. Nine of them are exposed under Fee-prefixed
        /// names, and _ydfy_zhan and _ydfy_xing are exposed under ydfy_zhan and ydfy_xing, which is
        /// also their serialized names.
        /// </summary>
        string _ydfy_st = string.Empty;
        string _ydfy_tqtt = string.Empty;
        string _ydfy_tt = string.Empty;
        string _ydfy_fwzc = string.Empty;

        string _ydfy_fs = string.Empty;
        string _ydfy_zw = string.Empty;
        string _ydfy_px = string.Empty;
        string _ydfy_gwbc = string.Empty;
        string _ydfy_zhan = string.Empty;
        string _ydfy_xing = string.Empty;
        string _ydfy_jxdz = string.Empty;

        /// <summary>
        /// _zsjc_yww is a string, while the seven _zsjc_ fields after it are bools. Code that
        /// copies this group member by member has to handle the two types separately.
        /// </summary>
        string _zsjc_yww = string.Empty;
        bool _zsjc_jgfz = false;
        bool _zsjc_szhs = false;
        bool _zsjc_mzns = false;
        bool _zsjc_jwq = false;
        bool _zsjc_xzjdc = false;
        bool _zsjc_jznf = false;
        bool _zsjc_zwf = false;

        /// <summary>
        /// _vozsfs_yc and the eight _vozsfs_yc_ sub-flags below it are separate fields. Setting
        /// VoAbnormal to false leaves every sub-flag and the detail text as they were, so output
        /// that has to stay consistent must check both levels.
        /// </summary>
        bool _vozsfs_yc = false;

        bool _vozsfs_yc_lq = false;
        bool _vozsfs_yc_lwxc = false;
        bool _vozsfs_yc_fwwxc = false;
        bool _vozsfs_yc_clxc = false;
        bool _vozsfs_yc_collsp = false;
        bool _vozsfs_yc_cwxc = false;
        bool _vozsfs_yc_collcz = false;
        bool _vozsfs_yc_qt = false;
        string _vozsfs_yc_qt_mx = string.Empty;
        bool _vozsfs_qtzc = false;

        string _jzl = string.Empty;
        string _jzl_yc = string.Empty;
        string _jzl_wjz = string.Empty;
        string _jzl_bw = string.Empty;

        string _jl = string.Empty;
        string _jl_yc = string.Empty;

        /// <summary>
        /// Under _gjhdd_zbqj there are two abnormal strings, with the suffixes _z and _y, while
        /// _gjhdd_nsjj and _gjhdd_gwj each have a single _yc string and _gjhdd_gesy has none.
        /// </summary>
        string _gjhdd_nsjj = string.Empty;
        string _gjhdd_nsjj_yc = string.Empty;
        string _gjhdd_gwj = string.Empty;
        string _gjhdd_gwj_yc = string.Empty;
        string _gjhdd_zbqj = string.Empty;
        string _gjhdd_zbqj_yc_z = string.Empty;
        string _gjhdd_zbqj_yc_y = string.Empty;
        string _gjhdd_gesy = string.Empty;

        string _fzjc = string.Empty;
        string _zd = string.Empty;
        string _jy = string.Empty;

        /// <summary>
        /// Any byte value from 0 to 255 is accepted. There is no enum or range check, so the
        /// meaning of each value rests entirely with the code that reads and writes it.
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;

        /// <summary>
        /// The create, update and submit dates and names are plain fields. The class never stamps
        /// them, so they change only when a caller assigns them.
        /// </summary>
        string _dwid = string.Empty;
        DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        string _cjczyxm = string.Empty;
        DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        string _gxczyxm = string.Empty;

        DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        string _scczyid = string.Empty;
        string _scczyxm = string.Empty;

        /// <summary>
        /// No setter in this class touches _last_modified. Changing any other property leaves it at
        /// its old value until a caller sets it directly.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        string _jqid = string.Empty;
        string _zhg = string.Empty;
        string _bblx = string.Empty;

        /// <summary>
        /// _jztl_yl is a short like _yl but a distinct field, so a value in one never shows in the
        /// other.
        /// </summary>
        short _jztl_yl = DefaultValue.DefaultValueForInt16;
        string _jztl_sznl = string.Empty;


        /// <summary>
        /// Fifteen strings under the _lybsc_ prefix. Eleven of them have a bool partner in the next
        /// group. _lybsc_zz, _lybsc_qt, _lybsc_qt_mx and _lybsc_cl have none.
        /// </summary>
        string _lybsc_zz    = string.Empty;
        string _lybsc_stjc_sfy = string.Empty;
        string _lybsc_stjc_tfy     = string.Empty;
        string _lybsc_stjc_rlfy     = string.Empty;
        string _lybsc_yww_lqtt     = string.Empty;
        string _lybsc_fww_tt     = string.Empty;
        string _lybsc_fww_szzc   = string.Empty;
        string _lybsc_jzl_zsz = string.Empty;
        string _lybsc_jzl_ysz    = string.Empty;
        string _lybsc_jzl_zxz     = string.Empty;
        string _lybsc_jzl_yxz     = string.Empty;
        string _lybsc_yczs        = string.Empty;
        string _lybsc_qt     = string.Empty;
        string _lybsc_qt_mx    = string.Empty;
        string _lybsc_cl     = string.Empty;


        /// <summary>
        /// Each flag here takes the name of one string above with _yc added. Setting a flag does
        /// not read, check or change its paired string.
        /// </summary>
        bool   _lybsc_stjc_sfy_yc    = false;
        bool   _lybsc_stjc_tfy_yc    = false;
        bool   _lybsc_stjc_rlfy_yc   = false;
        bool   _lybsc_yww_lqtt_yc    = false;
        bool   _lybsc_fww_tt_yc    = false;
        bool   _lybsc_fww_szzc_yc   = false;
        bool   _lybsc_jzl_zsz_yc     = false;
        bool  _lybsc_jzl_ysz_yc    = false;
        bool   _lybsc_jzl_zxz_yc    = false;
        bool   _lybsc_jzl_yxz_yc   = false;
        bool   _lybsc_yczs_yc    = false;


        string _lybsc_clcs = string.Empty;

        /// <summary>
        /// The body is empty, so all setup comes from the field initializers, which run before it.
        /// Keeping this explicit public parameterless constructor means object initializers still
        /// work if another constructor is added, since C# drops the implicit one once any
        /// constructor is declared.
        /// </summary>
        public CaseRecord2() { }

        /// <summary>
        /// DataMember without Name serializes this under the property name UserId, not the field
        /// name. Renaming the property changes the name peers read and write, while renaming _yhid
        /// does not. IsRequired defaults to false, so data that lacks this member still
        /// deserializes.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string CaseId
        {
            get { return _zaid; }
            set { _zaid = value; }
        }

        [DataMember]
        public string EventId
        {
            get { return _etid; }
            set { _etid = value; }
        }

        [DataMember]
        public string CaseNumber
        {
            get { return _zabh; }
            set { _zabh = value; }
        }


        [DataMember]
        public DateTime AssessmentDate
        {
            get { return _jdrq; }
            set { _jdrq = value; }
        }

        /// <summary>
        /// Under the ordinal sort, Age is written before AssessmentDate, because 'g' (0x67) comes
        /// before 's' (0x73) at the second character.
        /// </summary>
        [DataMember]
        public byte Age
        {
            get { return _nl; }
            set { _nl = value; }
        }

        /// <summary>
        /// Dosage reads and writes _yl only. TreatmentDosage further down uses _jztl_yl, so the two
        /// never mirror each other.
        /// </summary>
        [DataMember]
        public short Dosage
        {
            get { return _yl; }
            set { _yl = value; }
        }

        [DataMember]
        public string InjuryCause
        {
            get { return _sznl; }
            set { _sznl = value; }
        }

        [DataMember]
        public bool IsConfirmed
        {
            get { return _zdpd; }
            set { _zdpd = value; }
        }

        /// <summary>
        /// The serialized name is exactly jddwid. In an ordinal sort every lowercase first letter
        /// comes after every uppercase one, so jddwid ('j' is 0x6A) is written after ViolationName
        /// ('V' is 0x56). All the lowercase-named members therefore come after the capitalized ones
        /// in the output.
        /// </summary>
        [DataMember]
        public string jddwid
        {
            get { return _jddwid; }
            set { _jddwid = value; }
        }

        [DataMember]
        public string AssessorUnitName
        {
            get { return _jddwmc; }
            set { _jddwmc = value; }
        }

        [DataMember]
        public string AssessorDoctor
        {
            get { return _jdys; }
            set { _jdys = value; }
        }

        [DataMember]
        public bool IsSpecialViolation
        {
            get { return _gwfl_te; }
            set { _gwfl_te = value; }
        }

        [DataMember]
        public bool IsMinorViolation
        {
            get { return _gwfl_xse; }
            set { _gwfl_xse = value; }
        }

        [DataMember]
        public bool IsMajorViolation
        {
            get { return _gwfl_yye; }
            set { _gwfl_yye = value; }
        }

        [DataMember]
        public byte ViolationLevel
        {
            get { return _gwfj_jb; }
            set { _gwfj_jb = value; }
        }

        [DataMember]
        public string ViolationName
        {
            get { return _gwfj_mc; }
            set { _gwfj_mc = value; }
        }

        [DataMember]
        public string ReporterName
        {
            get { return _bscsr; }
            set { _bscsr = value; }
        }

        [DataMember]
        public DateTime ReportTime
        {
            get { return _scsj; }
            set { _scsj = value; }
        }

        [DataMember]
        public string ReportCause
        {
            get { return _sc_sznl; }
            set { _sc_sznl = value; }
        }

        /// <summary>
        /// Like jddwid, this is exposed and serialized under the lowercase name scdwid. Renaming it
        /// to match its neighbours would change the serialized name.
        /// </summary>
        [DataMember]
        public string scdwid
        {
            get { return _scdwid; }
            set { _scdwid = value; }
        }

        [DataMember]
        public string ReportUnitName
        {
            get { return _scdwmc; }
            set { _scdwmc = value; }
        }

        [DataMember]
        public string ReportDoctor
        {
            get { return _scys; }
            set { _scys = value; }
        }

        [DataMember]
        public bool IsSecondaryAssessed
        {
            get { return _gwejd; }
            set { _gwejd = value; }
        }

        /// <summary>
        /// Setting IsRectified writes only _zg. RectifyDate, RectifyReason, RectifyUnitName and
        /// RectifyDoctor keep their values either way.
        /// </summary>
        [DataMember]
        public bool IsRectified
        {
            get { return _zg; }
            set { _zg = value; }
        }

        [DataMember]
        public DateTime RectifyDate
        {
            get { return _zgrq; }
            set { _zgrq = value; }
        }

        [DataMember]
        public string RectifyReason
        {
            get { return _zgyy; }
            set { _zgyy = value; }
        }

        [DataMember]
        public string RectifyUnitName
        {
            get { return _zgdwmc; }
            set { _zgdwmc = value; }
        }

        [DataMember]
        public string RectifyDoctor
        {
            get { return _zgys; }
            set { _zgys = value; }
        }

        /// <summary>
        /// Setting IsClosed writes only _ja. CloseDate and the other _ja values are not touched
        /// when the flag flips.
        /// </summary>
        [DataMember]
        public bool IsClosed
        {
            get { return _ja; }
            set { _ja = value; }
        }

        [DataMember]
        public DateTime CloseDate
        {
            get { return _jarq; }
            set { _jarq = value; }
        }

        [DataMember]
        public string CloseReason
        {
            get { return _jayy; }
            set { _jayy = value; }
        }

        [DataMember]
        public string CloseUnitName
        {
            get { return _jadwmc; }
            set { _jadwmc = value; }
        }

        [DataMember]
        public string CloseDoctor
        {
            get { return _jays; }
            set { _jays = value; }
        }

        [DataMember]
        public bool IsRegistered
        {
            get { return _blxhd; }
            set { _blxhd = value; }
        }

        [DataMember]
        public int ReviewedCount
        {
            get { return _hd_shts; }
            set { _hd_shts = value; }
        }

        [DataMember]
        public int ReceivedCount
        {
            get { return _hd_jsts; }
            set { _hd_jsts = value; }
        }

        /// <summary>
        /// TotalCount returns whatever was last assigned. With ReviewedCount set to 3 and
        /// ReceivedCount set to 5, it still reads its own stored value, not 8.
        /// </summary>
        [DataMember]
        public int TotalCount
        {
            get { return _hd_zts; }
            set { _hd_zts = value; }
        }

        [DataMember]
        public bool HasFindingPrkl
        {
            get { return _zqyc_prkl; }
            set { _zqyc_prkl = value; }
        }

        [DataMember]
        public bool HasFindingZfyds
        {
            get { return _zqyc_zfyds; }
            set { _zqyc_zfyds = value; }
        }

        [DataMember]
        public bool HasFindingZtycyl
        {
            get { return _zqyc_ztycyl; }
            set { _zqyc_ztycyl = value; }
        }

        [DataMember]
        public bool HasFindingXdt
        {
            get { return _zqyc_xdt; }
            set { _zqyc_xdt = value; }
        }

        [DataMember]
        public bool HasFindingJnfz
        {
            get { return _zqyc_jnfz; }
            set { _zqyc_jnfz = value; }
        }

        [DataMember]
        public bool HasFinding45ybzw
        {
            get { return _zqyc_45ybzw; }
            set { _zqyc_45ybzw = value; }
        }

        [DataMember]
        public bool HasFinding6ybxt
        {
            get { return _zqyc_6ybxt; }
            set { _zqyc_6ybxt = value; }
        }

        [DataMember]
        public bool HasFindingYczssm
        {
            get { return _zqyc_yczssm; }
            set { _zqyc_yczssm = value; }
        }

        [DataMember]
        public bool HasFindingSmyc
        {
            get { return _zqyc_smyc; }
            set { _zqyc_smyc = value; }
        }

        /// <summary>
        /// HasOtherFinding and OtherFindingDetail can disagree: the detail may be non-empty while
        /// the flag is false, or empty while it is true.
        /// </summary>
        [DataMember]
        public bool HasOtherFinding
        {
            get { return _zqyc_qt; }
            set { _zqyc_qt = value; }
        }

        [DataMember]
        public string OtherFindingDetail
        {
            get { return _zqyc_qt_mx; }
            set { _zqyc_qt_mx = value; }
        }

        [DataMember]
        public string ObservationCq
        {
            get { return _gwys_cq; }
            set { _gwys_cq = value; }
        }

        [DataMember]
        public string ObservationCs
        {
            get { return _gwys_cs; }
            set { _gwys_cs = value; }
        }

        [DataMember]
        public string ObservationCh
        {
            get { return _gwys_ch; }
            set { _gwys_ch = value; }
        }

        [DataMember]
        public string ObservationOther
        {
            get { return _gwys_qt; }
            set { _gwys_qt = value; }
        }

        [DataMember]
        public string SpecExamMethodWc
        {
            get { return _zkjc_ysfs_wc; }
            set { _zkjc_ysfs_wc = value; }
        }

        /// <summary>
        /// Exposed under its own lowercase name, zkjc_ysfs_moro, while the other members of this
        /// group use SpecExam names. By the ordinal sort it is written among the lowercase members
        /// near the end.
        /// </summary>
        [DataMember]
        public string zkjc_ysfs_moro
        {
            get { return _zkjc_ysfs_moro; }
            set { _zkjc_ysfs_moro = value; }
        }

        [DataMember]
        public string SpecExamMethodAtnr
        {
            get { return _zkjc_ysfs_atnr; }
            set { _zkjc_ysfs_atnr = value; }
        }

        [DataMember]
        public string SpecExamMethodTlr
        {
            get { return _zkjc_ysfs_tlr; }
            set { _zkjc_ysfs_tlr = value; }
        }

        [DataMember]
        public string SpecExamMethodCw
        {
            get { return _zkjc_ysfs_cw; }
            set { _zkjc_ysfs_cw = value; }
        }

        [DataMember]
        public string SpecExamLzMethodJlz
        {
            get { return _zkjc_lzfs_jlz; }
            set { _zkjc_lzfs_jlz = value; }
        }

        [DataMember]
        public string SpecExamLzMethodQglz
        {
            get { return _zkjc_lzfs_qglz; }
            set { _zkjc_lzfs_qglz = value; }
        }

        [DataMember]
        public string SpecExamLzMethodJls
        {
            get { return _zkjc_lzfs_jls; }
            set { _zkjc_lzfs_jls = value; }
        }

        [DataMember]
        public string SpecExamZwpmMethodQf
        {
            get { return _zkjc_zwpmfs_qf; }
            set { _zkjc_zwpmfs_qf = value; }
        }

        [DataMember]
        public string SpecExamZwpmMethodCf
        {
            get { return _zkjc_zwpmfs_cf; }
            set { _zkjc_zwpmfs_cf = value; }
        }

        [DataMember]
        public string SpecExamZwpmMethodHf
        {
            get { return _zkjc_zwpmfs_hf; }
            set { _zkjc_zwpmfs_hf = value; }
        }

        [DataMember]
        public string FeeSt
        {
            get { return _ydfy_st; }
            set { _ydfy_st = value; }
        }

        [DataMember]
        public string FeeTqtt
        {
            get { return _ydfy_tqtt; }
            set { _ydfy_tqtt = value; }
        }

        [DataMember]
        public string FeeTt
        {
            get { return _ydfy_tt; }
            set { _ydfy_tt = value; }
        }

        [DataMember]
        public string FeeFwzc
        {
            get { return _ydfy_fwzc; }
            set { _ydfy_fwzc = value; }
        }

        [DataMember]
        public string FeeFs
        {
            get { return _ydfy_fs; }
            set { _ydfy_fs = value; }
        }

        [DataMember]
        public string FeeZw
        {
            get { return _ydfy_zw; }
            set { _ydfy_zw = value; }
        }

        [DataMember]
        public string FeePx
        {
            get { return _ydfy_px; }
            set { _ydfy_px = value; }
        }

        [DataMember]
        public string FeeGwbc
        {
            get { return _ydfy_gwbc; }
            set { _ydfy_gwbc = value; }
        }

        /// <summary>
        /// ydfy_zhan and ydfy_xing keep their lowercase names, so by the ordinal sort they are
        /// written after all the Fee-prefixed members.
        /// </summary>
        [DataMember]
        public string ydfy_zhan
        {
            get { return _ydfy_zhan; }
            set { _ydfy_zhan = value; }
        }

        [DataMember]
        public string ydfy_xing
        {
            get { return _ydfy_xing; }
            set { _ydfy_xing = value; }
        }

        [DataMember]
        public string FeeJxdz
        {
            get { return _ydfy_jxdz; }
            set { _ydfy_jxdz = value; }
        }

        [DataMember]
        public string CheckYww
        {
            get { return _zsjc_yww; }
            set { _zsjc_yww = value; }
        }

        [DataMember]
        public bool CheckJgfz
        {
            get { return _zsjc_jgfz; }
            set { _zsjc_jgfz = value; }
        }

        [DataMember]
        public bool CheckSzhs
        {
            get { return _zsjc_szhs; }
            set { _zsjc_szhs = value; }
        }

        [DataMember]
        public bool CheckMzns
        {
            get { return _zsjc_mzns; }
            set { _zsjc_mzns = value; }
        }

        [DataMember]
        public bool CheckJwq
        {
            get { return _zsjc_jwq; }
            set { _zsjc_jwq = value; }
        }

        [DataMember]
        public bool CheckXzjdc
        {
            get { return _zsjc_xzjdc; }
            set { _zsjc_xzjdc = value; }
        }

        [DataMember]
        public bool CheckJznf
        {
            get { return _zsjc_jznf; }
            set { _zsjc_jznf = value; }
        }

        [DataMember]
        public bool CheckZwf
        {
            get { return _zsjc_zwf; }
            set { _zsjc_zwf = value; }
        }

        /// <summary>
        /// A plain flag. Reading it does not look at the sub-flags, and writing it does not change
        /// them.
        /// </summary>
        [DataMember]
        public bool VoAbnormal
        {
            get { return _vozsfs_yc; }
            set { _vozsfs_yc = value; }
        }

        [DataMember]
        public bool VoAbnormalLq
        {
            get { return _vozsfs_yc_lq; }
            set { _vozsfs_yc_lq = value; }
        }

        [DataMember]
        public bool VoAbnormalLwxc
        {
            get { return _vozsfs_yc_lwxc; }
            set { _vozsfs_yc_lwxc = value; }
        }

        [DataMember]
        public bool VoAbnormalFwwxc
        {
            get { return _vozsfs_yc_fwwxc; }
            set { _vozsfs_yc_fwwxc = value; }
        }

        [DataMember]
        public bool VoAbnormalClxc
        {
            get { return _vozsfs_yc_clxc; }
            set { _vozsfs_yc_clxc = value; }
        }

        /// <summary>
        /// This sub-flag alone is exposed under its lowercase name, vozsfs_yc_collsp, while the
        /// other sub-flags use VoAbnormal names.
        /// </summary>
        [DataMember]
        public bool vozsfs_yc_collsp
        {
            get { return _vozsfs_yc_collsp; }
            set { _vozsfs_yc_collsp = value; }
        }

        [DataMember]
        public bool VoAbnormalCwxc
        {
            get { return _vozsfs_yc_cwxc; }
            set { _vozsfs_yc_cwxc = value; }
        }

        [DataMember]
        public bool VoAbnormalCollcz
        {
            get { return _vozsfs_yc_collcz; }
            set { _vozsfs_yc_collcz = value; }
        }

        [DataMember]
        public bool VoAbnormalOther
        {
            get { return _vozsfs_yc_qt; }
            set { _vozsfs_yc_qt = value; }
        }

        [DataMember]
        public string VoAbnormalOtherDetail
        {
            get { return _vozsfs_yc_qt_mx; }
            set { _vozsfs_yc_qt_mx = value; }
        }

        [DataMember]
        public bool VoOtherSupport
        {
            get { return _vozsfs_qtzc; }
            set { _vozsfs_qtzc = value; }
        }

        [DataMember]
        public string Records
        {
            get { return _jzl; }
            set { _jzl = value; }
        }
        [DataMember]
        public string RecordsAbnormal
        {
            get { return _jzl_yc; }
            set { _jzl_yc = value; }
        }
        [DataMember]
        public string RecordsUnclosed
        {
            get { return _jzl_wjz; }
            set { _jzl_wjz = value; }
        }
        [DataMember]
        public string RecordsSite
        {
            get { return _jzl_bw; }
            set { _jzl_bw = value; }
        }

        [DataMember]
        public string Log
        {
            get { return _jl; }
            set { _jl = value; }
        }

        [DataMember]
        public string LogAbnormal
        {
            get { return _jl_yc; }
            set { _jl_yc = value; }
        }

        [DataMember]
        public string GuideNsjj
        {
            get { return _gjhdd_nsjj; }
            set { _gjhdd_nsjj = value; }
        }

        [DataMember]
        public string GuideNsjjAbnormal
        {
            get { return _gjhdd_nsjj_yc; }
            set { _gjhdd_nsjj_yc = value; }
        }

        [DataMember]
        public string GuideGwj
        {
            get { return _gjhdd_gwj; }
            set { _gjhdd_gwj = value; }
        }

        [DataMember]
        public string GuideGwjAbnormal
        {
            get { return _gjhdd_gwj_yc; }
            set { _gjhdd_gwj_yc = value; }
        }

        [DataMember]
        public string GuideZbqj
        {
            get { return _gjhdd_zbqj; }
            set { _gjhdd_zbqj = value; }
        }

        [DataMember]
        public string GuideZbqjAbnormalZ
        {
            get { return _gjhdd_zbqj_yc_z; }
            set { _gjhdd_zbqj_yc_z = value; }
        }

        [DataMember]
        public string GuideZbqjAbnormalY
        {
            get { return _gjhdd_zbqj_yc_y; }
            set { _gjhdd_zbqj_yc_y = value; }
        }

        /// <summary>
        /// Exposed as gjhdd_gesy, the one member of this group without a Guide name. Unlike the
        /// three items before it, it has no abnormal partner.
        /// </summary>
        [DataMember]
        public string gjhdd_gesy
        {
            get { return _gjhdd_gesy; }
            set { _gjhdd_gesy = value; }
        }


        [DataMember]
        public string AuxExam
        {
            get { return _fzjc; }
            set { _fzjc = value; }
        }
        [DataMember]
        public string Diagnosis
        {
            get { return _zd; }
            set { _zd = value; }
        }
        [DataMember]
        public string Opinion
        {
            get { return _jy; }
            set { _jy = value; }
        }


        /// <summary>
        /// Returns the raw byte. A fresh instance starts at DefaultValue.DefaultValueForByte, and
        /// an instance read back without this member holds 0.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        [DataMember]
        public DateTime CreateDate
        {
            get { return _cjrq; }
            set { _cjrq = value; }
        }

        [DataMember]
        public string CreatorName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }

        [DataMember]
        public DateTime UpdateDate
        {
            get { return _gxrq; }
            set { _gxrq = value; }
        }

        [DataMember]
        public string UpdaterName
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
        }

        /// <summary>
        /// The accessors are only spread over more lines than those above. They still just return
        /// or store _scrq, with no conversion.
        /// </summary>
        [DataMember]
        public DateTime SubmitDate
        {
            get
            {
                return _scrq;
            }

            set
            {
                _scrq = value;
            }
        }

        [DataMember]
        public string SubmitterId
        {
            get
            {
                return _scczyid;
            }

            set
            {
                _scczyid = value;
            }
        }

        [DataMember]
        public string SubmitterName
        {
            get
            {
                return _scczyxm;
            }

            set
            {
                _scczyxm = value;
            }
        }

        /// <summary>
        /// Serialized under the lowercase name last_modified, which sorts after the capitalized
        /// names. Its value changes only through this setter.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }

            set
            {
                _last_modified = value;
            }
        }

        [DataMember]
        public string CaseGroupId
        {
            get
            {
                return _jqid;
            }

            set
            {
                _jqid = value;
            }
        }

        [DataMember]
        public string Conclusion
        {
            get
            {
                return _zhg;
            }

            set
            {
                _zhg = value;
            }
        }

        [DataMember]
        public string ReportType
        {
            get
            {
                return _bblx;
            }

            set
            {
                _bblx = value;
            }
        }

        [DataMember]
        public short TreatmentDosage
        {
            get
            {
                return _jztl_yl;
            }

            set
            {
                _jztl_yl = value;
            }
        }

        [DataMember]
        public string TreatmentCause
        {
            get
            {
                return _jztl_sznl;
            }

            set
            {
                _jztl_sznl = value;
            }
        }

        /// <summary>
        /// From here on, most _lybsc_ members are exposed under their lowercase names, and only
        /// some use Ledger names. Both kinds are plain passthroughs to their fields.
        /// </summary>
        [DataMember]
        public string lybsc_zz
        {
            get
            {
                return _lybsc_zz;
            }

            set
            {
                _lybsc_zz = value;
            }
        }

        [DataMember]
        public string lybsc_stjc_sfy
        {
            get
            {
                return _lybsc_stjc_sfy;
            }

            set
            {
                _lybsc_stjc_sfy = value;
            }
        }

        [DataMember]
        public string lybsc_stjc_tfy
        {
            get
            {
                return _lybsc_stjc_tfy;
            }

            set
            {
                _lybsc_stjc_tfy = value;
            }
        }

        [DataMember]
        public string lybsc_stjc_rlfy
        {
            get
            {
                return _lybsc_stjc_rlfy;
            }

            set
            {
                _lybsc_stjc_rlfy = value;
            }
        }

        [DataMember]
        public string LedgerYwwLqtt
        {
            get
            {
                return _lybsc_yww_lqtt;
            }

            set
            {
                _lybsc_yww_lqtt = value;
            }
        }

        [DataMember]
        public string lybsc_fww_tt
        {
            get
            {
                return _lybsc_fww_tt;
            }

            set
            {
                _lybsc_fww_tt = value;
            }
        }

        [DataMember]
        public string lybsc_fww_szzc
        {
            get
            {
                return _lybsc_fww_szzc;
            }

            set
            {
                _lybsc_fww_szzc = value;
            }
        }

        [DataMember]
        public string LedgerJzlZsz
        {
            get
            {
                return _lybsc_jzl_zsz;
            }

            set
            {
                _lybsc_jzl_zsz = value;
            }
        }

        [DataMember]
        public string LedgerJzlYsz
        {
            get
            {
                return _lybsc_jzl_ysz;
            }

            set
            {
                _lybsc_jzl_ysz = value;
            }
        }

        [DataMember]
        public string LedgerJzlZxz
        {
            get
            {
                return _lybsc_jzl_zxz;
            }

            set
            {
                _lybsc_jzl_zxz = value;
            }
        }

        [DataMember]
        public string LedgerJzlYxz
        {
            get
            {
                return _lybsc_jzl_yxz;
            }

            set
            {
                _lybsc_jzl_yxz = value;
            }
        }

        [DataMember]
        public string LedgerAbnormalSummary
        {
            get
            {
                return _lybsc_yczs;
            }

            set
            {
                _lybsc_yczs = value;
            }
        }

        [DataMember]
        public string lybsc_qt
        {
            get
            {
                return _lybsc_qt;
            }

            set
            {
                _lybsc_qt = value;
            }
        }

        [DataMember]
        public string lybsc_qt_mx
        {
            get
            {
                return _lybsc_qt_mx;
            }

            set
            {
                _lybsc_qt_mx = value;
            }
        }

        [DataMember]
        public string lybsc_cl
        {
            get
            {
                return _lybsc_cl;
            }

            set
            {
                _lybsc_cl = value;
            }
        }

        /// <summary>
        /// Pairs by name with lybsc_stjc_sfy but is its own field. Reading or writing one never
        /// touches the other.
        /// </summary>
        [DataMember]
        public bool lybsc_stjc_sfy_yc
        {
            get
            {
                return _lybsc_stjc_sfy_yc;
            }

            set
            {
                _lybsc_stjc_sfy_yc = value;
            }
        }

        [DataMember]
        public bool lybsc_stjc_tfy_yc
        {
            get
            {
                return _lybsc_stjc_tfy_yc;
            }

            set
            {
                _lybsc_stjc_tfy_yc = value;
            }
        }

        [DataMember]
        public bool lybsc_stjc_rlfy_yc
        {
            get
            {
                return _lybsc_stjc_rlfy_yc;
            }

            set
            {
                _lybsc_stjc_rlfy_yc = value;
            }
        }

        [DataMember]
        public bool LedgerYwwLqttAbnormal
        {
            get
            {
                return _lybsc_yww_lqtt_yc;
            }

            set
            {
                _lybsc_yww_lqtt_yc = value;
            }
        }

        [DataMember]
        public bool lybsc_fww_tt_yc
        {
            get
            {
                return _lybsc_fww_tt_yc;
            }

            set
            {
                _lybsc_fww_tt_yc = value;
            }
        }

        [DataMember]
        public bool lybsc_fww_szzc_yc
        {
            get
            {
                return _lybsc_fww_szzc_yc;
            }

            set
            {
                _lybsc_fww_szzc_yc = value;
            }
        }

        [DataMember]
        public bool LedgerJzlZszAbnormal
        {
            get
            {
                return _lybsc_jzl_zsz_yc;
            }

            set
            {
                _lybsc_jzl_zsz_yc = value;
            }
        }

        [DataMember]
        public bool LedgerJzlYszAbnormal
        {
            get
            {
                return _lybsc_jzl_ysz_yc;
            }

            set
            {
                _lybsc_jzl_ysz_yc = value;
            }
        }

        [DataMember]
        public bool LedgerJzlZxzAbnormal
        {
            get
            {
                return _lybsc_jzl_zxz_yc;
            }

            set
            {
                _lybsc_jzl_zxz_yc = value;
            }
        }

        [DataMember]
        public bool LedgerJzlYxzAbnormal
        {
            get
            {
                return _lybsc_jzl_yxz_yc;
            }

            set
            {
                _lybsc_jzl_yxz_yc = value;
            }
        }

        /// <summary>
        /// LedgerAbnormalSummaryFlag stores _lybsc_yczs_yc, the flag paired with
        /// LedgerAbnormalSummary. The class does not set it from whether the summary text is empty.
        /// </summary>
        [DataMember]
        public bool LedgerAbnormalSummaryFlag
        {
            get
            {
                return _lybsc_yczs_yc;
            }

            set
            {
                _lybsc_yczs_yc = value;
            }
        }

        /// <summary>
        /// The last member of the class. By the ordinal sort it is written in the lowercase block,
        /// between lybsc_cl and lybsc_fww_szzc.
        /// </summary>
        [DataMember]
        public string lybsc_clcs
        {
            get
            {
                return _lybsc_clcs;
            }

            set
            {
                _lybsc_clcs = value;
            }
        }
    }
}
