/*
 * Holds one person's health-examination record as a flat WCF data contract. Every value sits in a
 * private field behind a property whose getter returns it and whose setter overwrites it. No
 * member computes, validates or cross-checks another, so related values such as BirthDate and Age,
 * the two blood-pressure readings, or RegionId and the place names stay consistent only if callers
 * set them together. A newly constructed instance reports string.Empty for text and the shared
 * DefaultValue sentinels for dates and numbers, and those are the values to test against when
 * asking whether something was entered. Exam sections are grouped in regions, and each section
 * carries its own examiner field.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContract means only members marked DataMember are serialized. None of them sets Name or
    /// Order, so each travels under its exact property name and in the serializer's default
    /// alphabetical order. Renaming a property therefore changes the wire element and breaks any
    /// peer still using the old name. DataContractSerializer builds instances without running
    /// constructors or field initializers. After deserialization, a member absent from the payload
    /// holds null, zero or DateTime's default, not the string.Empty and DefaultValue starting
    /// values written on the fields below.
    /// </summary>
    [DataContract]
    public class rz_sj_jtet_jstj
    {
        #region 日志ID
        /// <summary>
        /// Text fields start at string.Empty rather than null, so a fresh record can be
        /// concatenated or measured without null checks. The setter stores null as given, though,
        /// so after a caller assigns null the getter returns null.
        /// </summary>
        private string _rzid = string.Empty;
        /// <summary>
        /// 日志ID
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        #endregion
        #region 记录日期
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForNullDate instead of default(DateTime). A check for
        /// "no date recorded" should compare against that same member rather than a literal,
        /// because its value is defined outside this class. The same sentinel seeds BirthDate,
        /// ExamDate and last_modified.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 记录日期
        /// </summary>
        [DataMember]
        public DateTime RecordDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        #endregion
        #region 信息状态
        /// <summary>
        /// Independent of the byte State near the end of the class: the two have separate backing
        /// fields, so setting one never updates the other. Its lowercase property name is also its
        /// serialized element name.
        /// </summary>
        private string _status = string.Empty;
        /// <summary>
        /// 信息状态
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        #endregion
        #region 日志备注
        private string _rzbz = string.Empty;
        /// <summary>
        /// 日志备注
        /// </summary>
        [DataMember]
        public string RecordRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        #endregion
        #region 用户ID
        /// <summary>
        /// Identifier fields such as this one are plain strings with no format or length check, and
        /// an unassigned record reports an empty string.
        /// </summary>
        private string _yhid = string.Empty;
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        #endregion
        #region 数据ID
        /// <summary>
        /// Stored beside RecordId with its own backing field; assigning one does not fill in the
        /// other.
        /// </summary>
        private string _sjid = string.Empty;
        /// <summary>
        /// 数据ID
        /// </summary>
        [DataMember]
        public string ReportId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        #endregion
        #region 年份
        /// <summary>
        /// Kept as text and never derived from ExamDate or RecordDate. A caller who changes
        /// ExamDate must update this too if the two are expected to agree, since nothing here links
        /// them.
        /// </summary>
        private string _nf = string.Empty;
        /// <summary>
        /// 年份
        /// </summary>
        [DataMember]
        public string ExamYear
        {
            get { return _nf; }
            set { _nf = value; }
        }
        #endregion
        #region 义诊ID
        /// <summary>
        /// ServiceCode and ServiceName below are stored next to this ID rather than looked up from
        /// it. All three hold whatever the caller last assigned and may disagree if only one is
        /// changed.
        /// </summary>
        private string _yeyid = string.Empty;
        /// <summary>
        /// 义诊ID
        /// </summary>
        [DataMember]
        public string ServiceId
        {
            get { return _yeyid; }
            set { _yeyid = value; }
        }
        #endregion
        #region 义诊编码
        private string _yeybm = string.Empty;
        /// <summary>
        /// 义诊编码
        /// </summary>
        [DataMember]
        public string ServiceCode
        {
            get { return _yeybm; }
            set { _yeybm = value; }
        }
        #endregion
        #region 义诊名称
        private string _yeymc = string.Empty;
        /// <summary>
        /// 义诊名称
        /// </summary>
        [DataMember]
        public string ServiceName
        {
            get { return _yeymc; }
            set { _yeymc = value; }
        }
        #endregion
        #region 体检编号
        /// <summary>
        /// Separate from AdmissionCode further down. The class treats them as unrelated strings,
        /// and neither is checked for uniqueness.
        /// </summary>
        private string _tjbh = string.Empty;
        /// <summary>
        /// 体检编号
        /// </summary>
        [DataMember]
        public string ExamNumber
        {
            get { return _tjbh; }
            set { _tjbh = value; }
        }
        #endregion
        #region 姓名
        private string _xm = string.Empty;
        /// <summary>
        /// 姓名
        /// </summary>
        [DataMember]
        public string PersonName
        {
            get { return _xm; }
            set { _xm = value; }
        }
        #endregion
        #region 性别
        /// <summary>
        /// Free text. The gynecology fields later in the class are not cleared or hidden based on
        /// this value, so any combination the caller assigns is kept and serialized.
        /// </summary>
        private string _xb = string.Empty;
        /// <summary>
        /// 性别
        /// </summary>
        [DataMember]
        public string Gender
        {
            get { return _xb; }
            set { _xb = value; }
        }
        #endregion
        #region 出生日期
        /// <summary>
        /// Nothing in the class reads this value; in particular, Age is not recomputed when it
        /// changes.
        /// </summary>
        private DateTime _csrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 出生日期
        /// </summary>
        [DataMember]
        public DateTime BirthDate
        {
            get { return _csrq; }
            set { _csrq = value; }
        }
        #endregion
        #region 体检日期
        /// <summary>
        /// ExamDate, BirthDate and Age are three independent stores. For example, setting BirthDate
        /// and then an ExamDate forty years later leaves Age at whatever was last assigned,
        /// including its DefaultValue starting value.
        /// </summary>
        private DateTime _tjrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 体检日期
        /// </summary>
        [DataMember]
        public DateTime ExamDate
        {
            get { return _tjrq; }
            set { _tjrq = value; }
        }
        #endregion
        #region 年龄
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForInt rather than 0, so "age not entered" is
        /// detected by comparing with that member. Being an int, it cannot hold a fractional age.
        /// </summary>
        private int _nl = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 年龄
        /// </summary>
        [DataMember]
        public int Age
        {
            get { return _nl; }
            set { _nl = value; }
        }
        #endregion
        #region 身高
        /// <summary>
        /// Stored as decimal, so an entered figure such as 170.5 round-trips exactly, without
        /// binary floating-point rounding. No unit or range is enforced, and an unset value reads
        /// as DefaultValue.DefaultValueForDecimal.
        /// </summary>
        private decimal _tgjc_sg = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 身高
        /// </summary>
        [DataMember]
        public decimal GeneralHeight
        {
            get { return _tgjc_sg; }
            set { _tgjc_sg = value; }
        }
        #endregion
        #region 体重
        /// <summary>
        /// Height and weight are held separately, and no ratio between them is computed or cached
        /// here. Any such figure has to be worked out by the caller from both properties.
        /// </summary>
        private decimal _tgjc_tz = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 体重
        /// </summary>
        [DataMember]
        public decimal GeneralWeight
        {
            get { return _tgjc_tz; }
            set { _tgjc_tz = value; }
        }
        #endregion
        #region 收缩压
        /// <summary>
        /// Paired with GeneralBloodPressureLow only by convention. The setter accepts any decimal,
        /// so nothing stops the high reading from being lower than the low one, or one being left
        /// at the sentinel while the other is set.
        /// </summary>
        private decimal _tgjc_xy1 = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 收缩压
        /// </summary>
        [DataMember]
        public decimal GeneralBloodPressureHigh
        {
            get { return _tgjc_xy1; }
            set { _tgjc_xy1 = value; }
        }
        #endregion
        #region 舒张压
        private decimal _tgjc_xy2 = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 舒张压
        /// </summary>
        [DataMember]
        public decimal GeneralBloodPressureLow
        {
            get { return _tgjc_xy2; }
            set { _tgjc_xy2 = value; }
        }
        #endregion
        #region 脉搏
        /// <summary>
        /// An int, while HeartRate in the internal-medicine section is a string. The two are not
        /// synchronized, so a numeric rate and a text rate can both be present and differ.
        /// </summary>
        private int _tgjc_mb = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 脉搏
        /// </summary>
        [DataMember]
        public int GeneralPulse
        {
            get { return _tgjc_mb; }
            set { _tgjc_mb = value; }
        }
        #endregion
        #region 检查医师
        /// <summary>
        /// Each exam section has its own examiner field, and ExamPhysician near the end is yet
        /// another; filling this one does not populate any of the others.
        /// </summary>
        private string _tgjc_jcys = string.Empty;
        /// <summary>
        /// 检查医师
        /// </summary>
        [DataMember]
        public string GeneralExaminer
        {
            get { return _tgjc_jcys; }
            set { _tgjc_jcys = value; }
        }
        #endregion
        #region 内科-症状
        /// <summary>
        /// Internal-medicine findings from here to lk_jcys are free-text strings. Further
        /// internal-medicine fields (InternalHeart, InternalSkin, InternalAuscultation and
        /// InternalDiagnosis) are declared later in the class, outside this block.
        /// </summary>
        private string _lk_yy = string.Empty;
        /// <summary>
        /// 内科-症状
        /// </summary>
        [DataMember]
        public string InternalSymptom
        {
            get { return _lk_yy; }
            set { _lk_yy = value; }
        }
        #endregion
        #region 内科-复查
        private string _lk_fbbk = string.Empty;
        /// <summary>
        /// 内科-复查
        /// </summary>
        [DataMember]
        public string InternalFollowUp
        {
            get { return _lk_fbbk; }
            set { _lk_fbbk = value; }
        }
        #endregion
        #region 肺部呼吸音
        /// <summary>
        /// LungBreathing and LungFinding are independent strings. An empty value cannot tell "never
        /// assigned" apart from "assigned an empty string".
        /// </summary>
        private string _lk_fei_hxy = string.Empty;
        /// <summary>
        /// 肺部呼吸音
        /// </summary>
        [DataMember]
        public string LungBreathing
        {
            get { return _lk_fei_hxy; }
            set { _lk_fei_hxy = value; }
        }
        #endregion
        #region 肺部啰音
        private string _lk_fei_ly = string.Empty;
        /// <summary>
        /// 肺部啰音
        /// </summary>
        [DataMember]
        public string LungFinding
        {
            get { return _lk_fei_ly; }
            set { _lk_fei_ly = value; }
        }
        #endregion
        #region 心脏心律
        private string _lk_xin_xl = string.Empty;
        /// <summary>
        /// 心脏心律
        /// </summary>
        [DataMember]
        public string HeartRhythm
        {
            get { return _lk_xin_xl; }
            set { _lk_xin_xl = value; }
        }
        #endregion
        #region 心脏心率
        /// <summary>
        /// Text even though GeneralPulse is numeric, so a caller comparing the two must parse this
        /// string; the class does no conversion.
        /// </summary>
        private string _lk_xin_xlv = string.Empty;
        /// <summary>
        /// 心脏心率
        /// </summary>
        [DataMember]
        public string HeartRate
        {
            get { return _lk_xin_xlv; }
            set { _lk_xin_xlv = value; }
        }
        #endregion
        #region 心脏杂音
        private string _lk_xin_xy = string.Empty;
        /// <summary>
        /// 心脏杂音
        /// </summary>
        [DataMember]
        public string HeartMurmur
        {
            get { return _lk_xin_xy; }
            set { _lk_xin_xy = value; }
        }
        #endregion
        #region 肝脏
        private string _lk_gan = string.Empty;
        /// <summary>
        /// 肝脏
        /// </summary>
        [DataMember]
        public string Liver
        {
            get { return _lk_gan; }
            set { _lk_gan = value; }
        }
        #endregion
        #region 脾脏
        private string _lk_pi = string.Empty;
        /// <summary>
        /// 脾脏
        /// </summary>
        [DataMember]
        public string Spleen
        {
            get { return _lk_pi; }
            set { _lk_pi = value; }
        }
        #endregion
        #region 其他
        private string _lk_qt = string.Empty;
        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string InternalOther
        {
            get { return _lk_qt; }
            set { _lk_qt = value; }
        }
        #endregion
        #region 检查医生
        /// <summary>
        /// Unlike GeneralExaminer or OralExaminer, this examiner property keeps a lowercase,
        /// underscore-style name. Because DataMember sets no Name, that exact spelling is the
        /// serialized element, and clients must match it. The same holds for wk_jcys, yk_jcys,
        /// ebh_jcys, hyjc_jcys and fk_jcys.
        /// </summary>
        private string _lk_jcys = string.Empty;
        /// <summary>
        /// 检查医生
        /// </summary>
        [DataMember]
        public string lk_jcys
        {
            get { return _lk_jcys; }
            set { _lk_jcys = value; }
        }
        #endregion
        #region 外科-疝
        /// <summary>
        /// Surgical findings through wk_jcys are free text. SurgeryNeck is declared further down,
        /// after wk_jcys, but is read and written the same way.
        /// </summary>
        private string _wk_ph = string.Empty;
        /// <summary>
        /// 外科-疝
        /// </summary>
        [DataMember]
        public string SurgeryHernia
        {
            get { return _wk_ph; }
            set { _wk_ph = value; }
        }
        #endregion
        #region 外科-淋巴结
        private string _wk_lb = string.Empty;
        /// <summary>
        /// 外科-淋巴结
        /// </summary>
        [DataMember]
        public string SurgeryLymph
        {
            get { return _wk_lb; }
            set { _wk_lb = value; }
        }
        #endregion
        #region 外科-肛门直肠
        private string _wk_rf = string.Empty;
        /// <summary>
        /// 外科-肛门直肠
        /// </summary>
        [DataMember]
        public string SurgeryRectum
        {
            get { return _wk_rf; }
            set { _wk_rf = value; }
        }
        #endregion
        #region 外科-脊柱
        private string _wk_jz = string.Empty;
        /// <summary>
        /// 外科-脊柱
        /// </summary>
        [DataMember]
        public string SurgeryVertebra
        {
            get { return _wk_jz; }
            set { _wk_jz = value; }
        }
        #endregion
        #region 外科-四肢
        private string _wk_sz = string.Empty;
        /// <summary>
        /// 外科-四肢
        /// </summary>
        [DataMember]
        public string SurgeryLimbs
        {
            get { return _wk_sz; }
            set { _wk_sz = value; }
        }
        #endregion
        #region 外科-关节
        private string _wk_gj = string.Empty;
        /// <summary>
        /// 外科-关节
        /// </summary>
        [DataMember]
        public string SurgeryJoints
        {
            get { return _wk_gj; }
            set { _wk_gj = value; }
        }
        #endregion
        #region 外科-脊柱弯曲
        private string _wk_jzx = string.Empty;
        /// <summary>
        /// 外科-脊柱弯曲
        /// </summary>
        [DataMember]
        public string SurgeryCurvature
        {
            get { return _wk_jzx; }
            set { _wk_jzx = value; }
        }
        #endregion
        #region 其他
        private string _wk_qt = string.Empty;
        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string SurgeryOther
        {
            get { return _wk_qt; }
            set { _wk_qt = value; }
        }
        #endregion
        #region 检查医生
        /// <summary>
        /// Independent of lk_jcys and the other section examiners, so the same name must be
        /// assigned to each section separately.
        /// </summary>
        private string _wk_jcys = string.Empty;
        /// <summary>
        /// 检查医生
        /// </summary>
        [DataMember]
        public string wk_jcys
        {
            get { return _wk_jcys; }
            set { _wk_jcys = value; }
        }
        #endregion
        #region 裸眼视力-左
        /// <summary>
        /// Visual acuity is held as decimal, so values such as 0.8 or 1.2 are kept exactly. No
        /// range is enforced, and an unmeasured eye reads as DefaultValue.DefaultValueForDecimal.
        /// </summary>
        private decimal _yk_lysl_zuo = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 裸眼视力-左
        /// </summary>
        [DataMember]
        public decimal EyeNakedVisionLeft
        {
            get { return _yk_lysl_zuo; }
            set { _yk_lysl_zuo = value; }
        }
        #endregion
        #region 裸眼视力-右
        /// <summary>
        /// Right-eye counterpart of EyeNakedVisionLeft, but exposed under a field-style name. The
        /// left and right readings therefore serialize under differently styled element names, and
        /// code that handles both eyes has to use each name as it stands.
        /// </summary>
        private decimal _yk_lysl_you = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 裸眼视力-右
        /// </summary>
        [DataMember]
        public decimal yk_lysl_you
        {
            get { return _yk_lysl_you; }
            set { _yk_lysl_you = value; }
        }
        #endregion
        #region 矫正视力-左
        /// <summary>
        /// Corrected vision is stored apart from naked vision; no relation between the two readings
        /// is checked.
        /// </summary>
        private decimal _yk_jzsl_zuo = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 矫正视力-左
        /// </summary>
        [DataMember]
        public decimal EyeCorrectedVisionLeft
        {
            get { return _yk_jzsl_zuo; }
            set { _yk_jzsl_zuo = value; }
        }
        #endregion
        #region 矫正视力-右
        private decimal _yk_jzsl_you = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 矫正视力-右
        /// </summary>
        [DataMember]
        public decimal EyeCorrectedVisionRight
        {
            get { return _yk_jzsl_you; }
            set { _yk_jzsl_you = value; }
        }
        #endregion
        #region 眼底-视盘
        /// <summary>
        /// The fundus findings are three separate strings with no combined summary kept, so a
        /// caller wanting one must assemble it from all three.
        /// </summary>
        private string _yk_yd_jm = string.Empty;
        /// <summary>
        /// 眼底-视盘
        /// </summary>
        [DataMember]
        public string EyeFundusDisc
        {
            get { return _yk_yd_jm; }
            set { _yk_yd_jm = value; }
        }
        #endregion
        #region 眼底-黄斑
        private string _yk_yd_swm = string.Empty;
        /// <summary>
        /// 眼底-黄斑
        /// </summary>
        [DataMember]
        public string EyeFundusMacula
        {
            get { return _yk_yd_swm; }
            set { _yk_yd_swm = value; }
        }
        #endregion
        #region 眼底-血管
        private string _yk_yd_hb = string.Empty;
        /// <summary>
        /// 眼底-血管
        /// </summary>
        [DataMember]
        public string EyeFundusVessel
        {
            get { return _yk_yd_hb; }
            set { _yk_yd_hb = value; }
        }
        #endregion
        #region 角膜
        private string _yk_qg = string.Empty;
        /// <summary>
        /// 角膜
        /// </summary>
        [DataMember]
        public string EyeCornea
        {
            get { return _yk_qg; }
            set { _yk_qg = value; }
        }
        #endregion
        #region 晶体混浊
        /// <summary>
        /// EyeLensOpacity and EyeLens are independent strings; filling one does not clear or imply
        /// the other.
        /// </summary>
        private string _yk_qgy = string.Empty;
        /// <summary>
        /// 晶体混浊
        /// </summary>
        [DataMember]
        public string EyeLensOpacity
        {
            get { return _yk_qgy; }
            set { _yk_qgy = value; }
        }
        #endregion
        #region 晶状体
        private string _yk_jzt = string.Empty;
        /// <summary>
        /// 晶状体
        /// </summary>
        [DataMember]
        public string EyeLens
        {
            get { return _yk_jzt; }
            set { _yk_jzt = value; }
        }
        #endregion
        #region 其他
        private string _yk_qt = string.Empty;
        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string EyeOther
        {
            get { return _yk_qt; }
            set { _yk_qt = value; }
        }
        #endregion
        #region 检查医生
        private string _yk_jcys = string.Empty;
        /// <summary>
        /// 检查医生
        /// </summary>
        [DataMember]
        public string yk_jcys
        {
            get { return _yk_jcys; }
            set { _yk_jcys = value; }
        }
        #endregion
        #region 牙齿
        /// <summary>
        /// Oral findings through OralExaminer follow the same pattern of free-text strings starting
        /// empty. Unlike most sections, this one's examiner property uses a descriptive name.
        /// </summary>
        private string _kqk_yt = string.Empty;
        /// <summary>
        /// 牙齿
        /// </summary>
        [DataMember]
        public string OralTeeth
        {
            get { return _kqk_yt; }
            set { _kqk_yt = value; }
        }
        #endregion
        #region 牙周
        private string _kqk_yz = string.Empty;
        /// <summary>
        /// 牙周
        /// </summary>
        [DataMember]
        public string OralPeriodontium
        {
            get { return _kqk_yz; }
            set { _kqk_yz = value; }
        }
        #endregion
        #region 口腔黏膜
        private string _kqk_kqlm = string.Empty;
        /// <summary>
        /// 口腔黏膜
        /// </summary>
        [DataMember]
        public string OralMucosa
        {
            get { return _kqk_kqlm; }
            set { _kqk_kqlm = value; }
        }
        #endregion
        #region 腭
        private string _kqk_mb = string.Empty;
        /// <summary>
        /// 腭
        /// </summary>
        [DataMember]
        public string OralPalate
        {
            get { return _kqk_mb; }
            set { _kqk_mb = value; }
        }
        #endregion
        #region 其他
        private string _kqk_qt = string.Empty;
        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string OralOther
        {
            get { return _kqk_qt; }
            set { _kqk_qt = value; }
        }
        #endregion
        #region 检查医生
        private string _kqk_jcys = string.Empty;
        /// <summary>
        /// 检查医生
        /// </summary>
        [DataMember]
        public string OralExaminer
        {
            get { return _kqk_jcys; }
            set { _kqk_jcys = value; }
        }
        #endregion
        #region 咽
        /// <summary>
        /// ENT values are free text. This section's examiner is ebh_jcys, which keeps its
        /// field-style serialized name.
        /// </summary>
        private string _ebh_yan = string.Empty;
        /// <summary>
        /// 咽
        /// </summary>
        [DataMember]
        public string EntPharynx
        {
            get { return _ebh_yan; }
            set { _ebh_yan = value; }
        }
        #endregion
        #region 耳
        private string _ebh_er = string.Empty;
        /// <summary>
        /// 耳
        /// </summary>
        [DataMember]
        public string EntEar
        {
            get { return _ebh_er; }
            set { _ebh_er = value; }
        }
        #endregion
        #region 鼻
        private string _ebh_bi = string.Empty;
        /// <summary>
        /// 鼻
        /// </summary>
        [DataMember]
        public string EntNasal
        {
            get { return _ebh_bi; }
            set { _ebh_bi = value; }
        }
        #endregion
        #region 其他
        private string _ebh_qt = string.Empty;
        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string EntOther
        {
            get { return _ebh_qt; }
            set { _ebh_qt = value; }
        }
        #endregion
        #region 检查医生
        private string _ebh_jcys = string.Empty;
        /// <summary>
        /// 检查医生
        /// </summary>
        [DataMember]
        public string ebh_jcys
        {
            get { return _ebh_jcys; }
            set { _ebh_jcys = value; }
        }
        #endregion
        #region 心电图
        /// <summary>
        /// Auxiliary findings are strings, so results are stored as whatever text the caller
        /// supplies, not as structured measurements.
        /// </summary>
        private string _fzjc_xdt = string.Empty;
        /// <summary>
        /// 心电图
        /// </summary>
        [DataMember]
        public string AuxiliaryEcg
        {
            get { return _fzjc_xdt; }
            set { _fzjc_xdt = value; }
        }
        #endregion
        #region X线胸透
        /// <summary>
        /// fzjc_xiong and AuxiliaryXRayImage further down are separate fields with separate
        /// serialized names. The class does not copy or merge between them.
        /// </summary>
        private string _fzjc_xiong = string.Empty;
        /// <summary>
        /// X线胸透
        /// </summary>
        [DataMember]
        public string fzjc_xiong
        {
            get { return _fzjc_xiong; }
            set { _fzjc_xiong = value; }
        }
        #endregion
        #region 辅助检验
        /// <summary>
        /// Distinct from the lab-section strings that follow; assigning text here does not fill
        /// LabBloodRoutine or any other lab field.
        /// </summary>
        private string _fzjc_bc = string.Empty;
        /// <summary>
        /// 辅助检验
        /// </summary>
        [DataMember]
        public string AuxiliaryLabTest
        {
            get { return _fzjc_bc; }
            set { _fzjc_bc = value; }
        }
        #endregion
        #region 其他
        private string _fzjc_qt = string.Empty;
        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string AuxiliaryOther
        {
            get { return _fzjc_qt; }
            set { _fzjc_qt = value; }
        }
        #endregion
        #region 检查医生
        private string _fzjc_jcys = string.Empty;
        /// <summary>
        /// 检查医生
        /// </summary>
        [DataMember]
        public string AuxiliaryExaminer
        {
            get { return _fzjc_jcys; }
            set { _fzjc_jcys = value; }
        }
        #endregion
        #region 血常规
        /// <summary>
        /// Lab results through hyjc_jcys are text, so any units or reference ranges must live
        /// inside the string. More lab fields, from LabHepatitisB through LabOtherMarker, are
        /// declared later in the class.
        /// </summary>
        private string _hyjc_xcg = string.Empty;
        /// <summary>
        /// 血常规
        /// </summary>
        [DataMember]
        public string LabBloodRoutine
        {
            get { return _hyjc_xcg; }
            set { _hyjc_xcg = value; }
        }
        #endregion
        #region 尿常规
        private string _hyjc_ncg = string.Empty;
        /// <summary>
        /// 尿常规
        /// </summary>
        [DataMember]
        public string LabUrineRoutine
        {
            get { return _hyjc_ncg; }
            set { _hyjc_ncg = value; }
        }
        #endregion
        #region 血糖
        /// <summary>
        /// Separate from LabGlucoseTest further down; the class does not reconcile the two.
        /// </summary>
        private string _hyjc_xt = string.Empty;
        /// <summary>
        /// 血糖
        /// </summary>
        [DataMember]
        public string LabBloodSugar
        {
            get { return _hyjc_xt; }
            set { _hyjc_xt = value; }
        }
        #endregion
        #region 血脂
        private string _hyjc_xz = string.Empty;
        /// <summary>
        /// 血脂
        /// </summary>
        [DataMember]
        public string LabBloodLipid
        {
            get { return _hyjc_xz; }
            set { _hyjc_xz = value; }
        }
        #endregion
        #region 肾功
        private string _hyjc_gg = string.Empty;
        /// <summary>
        /// 肾功
        /// </summary>
        [DataMember]
        public string LabKidneyFunction
        {
            get { return _hyjc_gg; }
            set { _hyjc_gg = value; }
        }
        #endregion
        #region 肝功
        private string _hyjc_yg = string.Empty;
        /// <summary>
        /// 肝功
        /// </summary>
        [DataMember]
        public string LabLiverEnzyme
        {
            get { return _hyjc_yg; }
            set { _hyjc_yg = value; }
        }
        #endregion
        #region 其他
        /// <summary>
        /// LabOther and LabOtherMarker near the end are independent fields, so a caller reading
        /// "other" lab results must check both.
        /// </summary>
        private string _hyjc_qt = string.Empty;
        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string LabOther
        {
            get { return _hyjc_qt; }
            set { _hyjc_qt = value; }
        }
        #endregion
        #region 检查医生
        private string _hyjc_jcys = string.Empty;
        /// <summary>
        /// 检查医生
        /// </summary>
        [DataMember]
        public string hyjc_jcys
        {
            get { return _hyjc_jcys; }
            set { _hyjc_jcys = value; }
        }
        #endregion
        #region 外阴
        /// <summary>
        /// Gynecology values through fk_jcys are stored regardless of Gender. The class neither
        /// requires nor clears them, so callers decide when they apply.
        /// </summary>
        private string _fk_wy = string.Empty;
        /// <summary>
        /// 外阴
        /// </summary>
        [DataMember]
        public string GynecologyVulva
        {
            get { return _fk_wy; }
            set { _fk_wy = value; }
        }
        #endregion
        #region 阴道
        private string _fk_yd = string.Empty;
        /// <summary>
        /// 阴道
        /// </summary>
        [DataMember]
        public string GynecologyVagina
        {
            get { return _fk_yd; }
            set { _fk_yd = value; }
        }
        #endregion
        #region 子宫
        private string _fk_gj = string.Empty;
        /// <summary>
        /// 子宫
        /// </summary>
        [DataMember]
        public string GynecologyUterus
        {
            get { return _fk_gj; }
            set { _fk_gj = value; }
        }
        #endregion
        #region 卵巢
        private string _fk_fbtz = string.Empty;
        /// <summary>
        /// 卵巢
        /// </summary>
        [DataMember]
        public string GynecologyOvary
        {
            get { return _fk_fbtz; }
            set { _fk_fbtz = value; }
        }
        #endregion
        #region 宫颈涂片
        private string _fk_zgfj_zd = string.Empty;
        /// <summary>
        /// 宫颈涂片
        /// </summary>
        [DataMember]
        public string GynecologyCervicalSmear
        {
            get { return _fk_zgfj_zd; }
            set { _fk_zgfj_zd = value; }
        }
        #endregion
        #region 宫颈细胞学
        private string _fk_zgfj_yt = string.Empty;
        /// <summary>
        /// 宫颈细胞学
        /// </summary>
        [DataMember]
        public string GynecologyCervicalCytology
        {
            get { return _fk_zgfj_yt; }
            set { _fk_zgfj_yt = value; }
        }
        #endregion
        #region 其他
        private string _fk_qt = string.Empty;
        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string GynecologyOther
        {
            get { return _fk_qt; }
            set { _fk_qt = value; }
        }
        #endregion
        #region 检查医生
        private string _fk_jcys = string.Empty;
        /// <summary>
        /// 检查医生
        /// </summary>
        [DataMember]
        public string fk_jcys
        {
            get { return _fk_jcys; }
            set { _fk_jcys = value; }
        }
        #endregion
        #region 意见
        /// <summary>
        /// ConclusionOpinion and ConclusionSuggestion are separate from ExamResult and
        /// DoctorOpinion declared later; setting one pair does not copy into the other.
        /// </summary>
        private string _jl_yj = string.Empty;
        /// <summary>
        /// 意见
        /// </summary>
        [DataMember]
        public string ConclusionOpinion
        {
            get { return _jl_yj; }
            set { _jl_yj = value; }
        }
        #endregion
        #region 建议
        private string _jl_jy = string.Empty;
        /// <summary>
        /// 建议
        /// </summary>
        [DataMember]
        public string ConclusionSuggestion
        {
            get { return _jl_jy; }
            set { _jl_jy = value; }
        }
        #endregion
        #region 体检医院
        /// <summary>
        /// Stored as text alongside UnitId, with no lookup tying the hospital name to any ID.
        /// </summary>
        private string _tjyy = string.Empty;
        /// <summary>
        /// 体检医院
        /// </summary>
        [DataMember]
        public string ExamHospital
        {
            get { return _tjyy; }
            set { _tjyy = value; }
        }
        #endregion
        #region 操作员ID
        /// <summary>
        /// OperatorName is kept next to OperatorId as its own value rather than resolved from it;
        /// each changes only when it is assigned.
        /// </summary>
        private string _czyid = string.Empty;
        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        #endregion
        #region 操作员姓名
        private string _czyxm = string.Empty;
        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        #endregion
        #region 状态
        /// <summary>
        /// A byte, so it ranges from 0 to 255, starting at DefaultValue.DefaultValueForByte. It is
        /// unrelated in code to the string status property near the top.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }
        #endregion
        #region 单位id
        /// <summary>
        /// UnitId and DeviceId are plain strings with no format rules.
        /// </summary>
        private string _dwid = string.Empty;
        /// <summary>
        /// 单位id
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        #endregion
        #region 机器ID
        private string _jqid = string.Empty;
        /// <summary>
        /// 机器ID
        /// </summary>
        [DataMember]
        public string DeviceId
        {
            get { return _jqid; }
            set { _jqid = value; }
        }
        #endregion
        #region 用户最后一次更改记录或者被后台调整的时间，客户端增量获取时使用的关键字，此时间与用户本地时间无关
        /// <summary>
        /// No setter in the class stamps this value when another property changes, so whatever
        /// saves an edit must assign it, or a fetch keyed on it will miss that edit. It starts at
        /// the same null-date sentinel as the other dates.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 用户最后一次更改记录或者被后台调整的时间，客户端增量获取时使用的关键字，此时间与用户本地时间无关
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
        #region 婚姻
        /// <summary>
        /// Free text; no fixed set of values is enforced.
        /// </summary>
        private string _hyzk = string.Empty;
        /// <summary>
        /// 婚姻
        /// </summary>
        [DataMember]
        public string MaritalStatus
        {
            get { return _hyzk; }
            set { _hyzk = value; }
        }
        #endregion
        #region 编号
        /// <summary>
        /// Distinct from ExamNumber and RecordId; nothing here checks that it is unique or
        /// non-empty.
        /// </summary>
        private string _bh = string.Empty;
        /// <summary>
        /// 编号
        /// </summary>
        [DataMember]
        public string AdmissionCode
        {
            get { return _bh; }
            set { _bh = value; }
        }
        #endregion
        #region 岗位
        private string _gw = string.Empty;
        /// <summary>
        /// 岗位
        /// </summary>
        [DataMember]
        public string Position
        {
            get { return _gw; }
            set { _gw = value; }
        }
        #endregion
        #region 民族
        private string _mz = string.Empty;
        /// <summary>
        /// 民族
        /// </summary>
        [DataMember]
        public string Ethnicity
        {
            get { return _mz; }
            set { _mz = value; }
        }
        #endregion
        #region 既往史
        /// <summary>
        /// A single free-text string, so multiple entries must be combined into it by the caller.
        /// </summary>
        private string _jws = string.Empty;
        /// <summary>
        /// 既往史
        /// </summary>
        [DataMember]
        public string PastHistory
        {
            get { return _jws; }
            set { _jws = value; }
        }
        #endregion
        #region 身份证
        /// <summary>
        /// Stored as a string, so leading zeros and any non-digit characters survive unchanged. No
        /// checksum or length is validated here.
        /// </summary>
        private string _sfz_hm = string.Empty;
        /// <summary>
        /// 身份证
        /// </summary>
        [DataMember]
        public string IdCardNumber
        {
            get { return _sfz_hm; }
            set { _sfz_hm = value; }
        }
        #endregion
        #region 心
        /// <summary>
        /// Separate from HeartRhythm, HeartRate and HeartMurmur. Writing a value here does not fill
        /// those, and writing those does not fill this.
        /// </summary>
        private string _lk_xin = string.Empty;
        /// <summary>
        /// 心
        /// </summary>
        [DataMember]
        public string InternalHeart
        {
            get { return _lk_xin; }
            set { _lk_xin = value; }
        }
        #endregion
        #region 皮肤
        /// <summary>
        /// Declared after lk_jcys rather than inside the internal-medicine block above it, but
        /// serializes like any other member.
        /// </summary>
        private string _lk_fie = string.Empty;
        /// <summary>
        /// 皮肤
        /// </summary>
        [DataMember]
        public string InternalSkin
        {
            get { return _lk_fie; }
            set { _lk_fie = value; }
        }
        #endregion
        #region 外科-颈部
        /// <summary>
        /// Declared after wk_jcys yet used with the surgery values. Serialized order is
        /// alphabetical by member name, so its position in the source does not affect the output.
        /// </summary>
        private string _wk_wg = string.Empty;
        /// <summary>
        /// 外科-颈部
        /// </summary>
        [DataMember]
        public string SurgeryNeck
        {
            get { return _wk_wg; }
            set { _wk_wg = value; }
        }
        #endregion
        #region 乙肝
        /// <summary>
        /// Lab values from here to LabGlucoseTest extend the lab section declared earlier. Like the
        /// others, they are text with no structure enforced.
        /// </summary>
        private string _hyjc_bazym = string.Empty;
        /// <summary>
        /// 乙肝
        /// </summary>
        [DataMember]
        public string LabHepatitisB
        {
            get { return _hyjc_bazym; }
            set { _hyjc_bazym = value; }
        }
        #endregion
        #region 大便
        private string _hyjc_dc = string.Empty;
        /// <summary>
        /// 大便
        /// </summary>
        [DataMember]
        public string LabStool
        {
            get { return _hyjc_dc; }
            set { _hyjc_dc = value; }
        }
        #endregion
        #region 甲状腺
        private string _hyjc_lqj = string.Empty;
        /// <summary>
        /// 甲状腺
        /// </summary>
        [DataMember]
        public string LabThyroid
        {
            get { return _hyjc_lqj; }
            set { _hyjc_lqj = value; }
        }
        #endregion
        #region 镜检
        private string _hyjc_md = string.Empty;
        /// <summary>
        /// 镜检
        /// </summary>
        [DataMember]
        public string LabMicroscopy
        {
            get { return _hyjc_md; }
            set { _hyjc_md = value; }
        }
        #endregion
        #region 葡萄糖检测
        private string _hyjc_nzj = string.Empty;
        /// <summary>
        /// 葡萄糖检测
        /// </summary>
        [DataMember]
        public string LabGlucoseTest
        {
            get { return _hyjc_nzj; }
            set { _hyjc_nzj = value; }
        }
        #endregion
        #region X线胸部片
        /// <summary>
        /// Has its own backing field and is not an alias for fzjc_xiong, so the two can hold
        /// different text.
        /// </summary>
        private string _fzjc_xp = string.Empty;
        /// <summary>
        /// X线胸部片
        /// </summary>
        [DataMember]
        public string AuxiliaryXRayImage
        {
            get { return _fzjc_xp; }
            set { _fzjc_xp = value; }
        }
        #endregion
        #region 检查结果
        /// <summary>
        /// ExamResult, DoctorOpinion and ExamPhysician form a second summary set beside
        /// ConclusionOpinion, ConclusionSuggestion and the section examiners; all are independent
        /// stores.
        /// </summary>
        private string _jcjg = string.Empty;
        /// <summary>
        /// 检查结果
        /// </summary>
        [DataMember]
        public string ExamResult
        {
            get { return _jcjg; }
            set { _jcjg = value; }
        }
        #endregion
        #region 医生意见
        private string _ysyj = string.Empty;
        /// <summary>
        /// 医生意见
        /// </summary>
        [DataMember]
        public string DoctorOpinion
        {
            get { return _ysyj; }
            set { _ysyj = value; }
        }
        #endregion
        #region 体检医师
        private string _tjys = string.Empty;
        /// <summary>
        /// 体检医师
        /// </summary>
        [DataMember]
        public string ExamPhysician
        {
            get { return _tjys; }
            set { _tjys = value; }
        }
        #endregion
        #region 听诊
        /// <summary>
        /// InternalAuscultation and InternalDiagnosis are additional internal-medicine strings. The
        /// diagnosis is not derived from the findings stored above it.
        /// </summary>
        private string _lk_xf = string.Empty;
        /// <summary>
        /// 听诊
        /// </summary>
        [DataMember]
        public string InternalAuscultation
        {
            get { return _lk_xf; }
            set { _lk_xf = value; }
        }
        #endregion
        #region 内科诊断
        private string _lk_gp = string.Empty;
        /// <summary>
        /// 内科诊断
        /// </summary>
        [DataMember]
        public string InternalDiagnosis
        {
            get { return _lk_gp; }
            set { _lk_gp = value; }
        }
        #endregion
        #region 义诊行政区域行政ID，便于后期统计
        /// <summary>
        /// Independent of the three place-name strings after it. Nothing derives the names from
        /// this ID or checks that they agree, so statistics grouped by RegionId depend on callers
        /// filling it consistently.
        /// </summary>
        private string _yey_dqid = string.Empty;
        /// <summary>
        /// 义诊行政区域行政ID，便于后期统计
        /// </summary>
        [DataMember]
        public string RegionId
        {
            get { return _yey_dqid; }
            set { _yey_dqid = value; }
        }
        #endregion
        #region 义诊所在市、县、区
        /// <summary>
        /// yey_xian and yey_xiang keep field-style names as their serialized element names, while
        /// the neighbouring village value uses RegionVillage. Callers must use each spelling as it
        /// stands.
        /// </summary>
        private string _yey_xian = string.Empty;
        /// <summary>
        /// 义诊所在市、县、区
        /// </summary>
        [DataMember]
        public string yey_xian
        {
            get { return _yey_xian; }
            set { _yey_xian = value; }
        }
        #endregion
        #region 义诊所在县城镇、开发区
        private string _yey_xiang = string.Empty;
        /// <summary>
        /// 义诊所在县城镇、开发区
        /// </summary>
        [DataMember]
        public string yey_xiang
        {
            get { return _yey_xiang; }
            set { _yey_xiang = value; }
        }
        #endregion
        #region 义诊所在乡、村
        private string _yey_cun = string.Empty;
        /// <summary>
        /// 义诊所在乡、村
        /// </summary>
        [DataMember]
        public string RegionVillage
        {
            get { return _yey_cun; }
            set { _yey_cun = value; }
        }
        #endregion
        #region HIV检查
        /// <summary>
        /// Free text like the other lab results. An empty string cannot tell "not tested" apart
        /// from "tested with nothing recorded".
        /// </summary>
        private string _hyjc_hiv = string.Empty;
        /// <summary>
        /// HIV检查
        /// </summary>
        [DataMember]
        public string LabHiv
        {
            get { return _hyjc_hiv; }
            set { _hyjc_hiv = value; }
        }
        #endregion
        #region 其他指标
        /// <summary>
        /// New members added to the contract follow the same pattern: a private field starting at
        /// string.Empty or a DefaultValue member, behind a DataMember property. Without Order, a
        /// member's position in the source has no effect on its serialized position.
        /// </summary>
        private string _hyjc_ybky = string.Empty;
        /// <summary>
        /// 其他指标
        /// </summary>
        [DataMember]
        public string LabOtherMarker
        {
            get { return _hyjc_ybky; }
            set { _hyjc_ybky = value; }
        }
        #endregion
    }
}
