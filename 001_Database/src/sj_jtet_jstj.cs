/*
 * Holds one health-check form record as private fields, each exposed through a get/set property
 * that stores and returns the value unchanged. The DataContract on the class and the DataMember on
 * each property define the serialized shape. Most properties have English C# names but serialize
 * under the short field-style name given in Name; the few with a bare DataMember serialize under
 * their own C# identifier. Field initializers give strings string.Empty and numeric and date
 * fields the eroStandComm.DefaultValue constants, and those defaults apply only to instances built
 * through the constructor. No member reads or changes another, so properties share no state and
 * have no required call order.
 */
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// C#版
    /// 描述：家庭医生团队健康体检界面_健康体检表: 家庭医生团队健康体检（健康体检表）
    /// </summary>
    [DataContract(Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class sj_jtet_jstj
    {
        #region 字段

        /// <summary>
        /// Identifier and header strings start as string.Empty rather than null, so a freshly
        /// constructed instance can be concatenated or compared without null checks. An instance
        /// produced by deserialization, or one whose setter was given null, does not keep that
        /// guarantee.
        /// </summary>
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _nf = string.Empty;
        private string _yeyid = string.Empty;
        private string _yeybm = string.Empty;
        private string _yeymc = string.Empty;
        private string _tjbh = string.Empty;
        private string _xm = string.Empty;
        private string _xb = string.Empty;
        /// <summary>
        /// Both dates start at eroStandComm.DefaultValue.DefaultValueForNullDate, whose value is
        /// defined outside this class. Code that tests whether a date was never entered must
        /// compare against that same constant, not against default(DateTime).
        /// </summary>
        private System.DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private System.DateTime _tjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _nl is stored on its own and nothing in the class derives it from _csrq or _tjrq.
        /// Callers that change either date must update Age themselves to keep the three values
        /// consistent.
        /// </summary>
        private int _nl = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The body measurements are decimals seeded with DefaultValueForDecimal. A reader can tell
        /// an unmeasured value from a real one only by comparing against that constant, because the
        /// type has no separate null state.
        /// </summary>
        private decimal _tgjc_sg = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_xy1 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_xy2 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// In the tgjc_ group, _tgjc_mb is the only int, so a fractional reading cannot be stored
        /// here, while the two values above it are decimal.
        /// </summary>
        private int _tgjc_mb = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _tgjc_jcys = string.Empty;
        /// <summary>
        /// The fields from here to _fk_jcys fall into runs that share a prefix (lk_, wk_, yk_,
        /// kqk_, ebh_, fzjc_, hyjc_, fk_), and each run ends with a _jcys string, as tgjc_ does
        /// above. Later fields reuse some of these prefixes further down, so declaration order does
        /// not group every member of a prefix together.
        /// </summary>
        private string _lk_yy = string.Empty;
        private string _lk_fbbk = string.Empty;
        private string _lk_fei_hxy = string.Empty;
        private string _lk_fei_ly = string.Empty;
        private string _lk_xin_xl = string.Empty;
        private string _lk_xin_xlv = string.Empty;
        private string _lk_xin_xy = string.Empty;
        private string _lk_gan = string.Empty;
        private string _lk_pi = string.Empty;
        private string _lk_qt = string.Empty;
        private string _lk_jcys = string.Empty;
        private string _wk_ph = string.Empty;
        private string _wk_lb = string.Empty;
        private string _wk_rf = string.Empty;
        private string _wk_jz = string.Empty;
        private string _wk_sz = string.Empty;
        private string _wk_gj = string.Empty;
        private string _wk_jzx = string.Empty;
        private string _wk_qt = string.Empty;
        private string _wk_jcys = string.Empty;
        /// <summary>
        /// These four visual acuity fields are decimals rather than strings, so they hold numbers
        /// and not free text. Like the body measurements, they default to DefaultValueForDecimal.
        /// </summary>
        private decimal _yk_lysl_zuo = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _yk_lysl_you = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _yk_jzsl_zuo = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _yk_jzsl_you = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// From here to _fk_jcys every finding is a string, so the type does not constrain what a
        /// value may be. Whatever the caller assigns is stored and serialized unchanged.
        /// </summary>
        private string _yk_yd_jm = string.Empty;
        private string _yk_yd_swm = string.Empty;
        private string _yk_yd_hb = string.Empty;
        private string _yk_qg = string.Empty;
        private string _yk_qgy = string.Empty;
        private string _yk_jzt = string.Empty;
        private string _yk_qt = string.Empty;
        private string _yk_jcys = string.Empty;
        private string _kqk_yt = string.Empty;
        private string _kqk_yz = string.Empty;
        private string _kqk_kqlm = string.Empty;
        private string _kqk_mb = string.Empty;
        private string _kqk_qt = string.Empty;
        private string _kqk_jcys = string.Empty;
        private string _ebh_yan = string.Empty;
        private string _ebh_er = string.Empty;
        private string _ebh_bi = string.Empty;
        private string _ebh_qt = string.Empty;
        private string _ebh_jcys = string.Empty;
        private string _fzjc_xdt = string.Empty;
        private string _fzjc_xiong = string.Empty;
        private string _fzjc_bc = string.Empty;
        private string _fzjc_qt = string.Empty;
        private string _fzjc_jcys = string.Empty;
        private string _hyjc_xcg = string.Empty;
        private string _hyjc_ncg = string.Empty;
        private string _hyjc_xt = string.Empty;
        private string _hyjc_xz = string.Empty;
        private string _hyjc_gg = string.Empty;
        private string _hyjc_yg = string.Empty;
        private string _hyjc_qt = string.Empty;
        private string _hyjc_jcys = string.Empty;
        private string _fk_wy = string.Empty;
        private string _fk_yd = string.Empty;
        private string _fk_gj = string.Empty;
        private string _fk_fbtz = string.Empty;
        private string _fk_zgfj_zd = string.Empty;
        private string _fk_zgfj_yt = string.Empty;
        private string _fk_qt = string.Empty;
        private string _fk_jcys = string.Empty;
        /// <summary>
        /// The two jl_ fields form the only prefix run with no trailing _jcys member.
        /// </summary>
        private string _jl_yj = string.Empty;
        private string _jl_jy = string.Empty;
        private string _tjyy = string.Empty;
        /// <summary>
        /// The operator id and the operator name are held as separate strings, and nothing here
        /// keeps them consistent with each other.
        /// </summary>
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// _zt is a byte that defaults to DefaultValueForByte, so it holds values from 0 to 255
        /// only. This class does not define what the individual codes mean.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private string _jqid = string.Empty;
        /// <summary>
        /// _last_modified uses the same null-date sentinel as the two exam dates. No setter in this
        /// class updates it, so a caller that edits the record must assign it explicitly.
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The fields declared from here on mix personal details with extra findings that reuse the
        /// lk_, wk_, hyjc_ and fzjc_ prefixes. Each still follows the same string.Empty default.
        /// </summary>
        private string _hyzk = string.Empty;
        private string _bh = string.Empty;
        private string _gw = string.Empty;
        private string _mz = string.Empty;
        private string _jws = string.Empty;
        /// <summary>
        /// _sfz_hm is a plain string with no format or length check; any content is accepted and
        /// serialized as given.
        /// </summary>
        private string _sfz_hm = string.Empty;
        private string _lk_xin = string.Empty;
        private string _lk_fie = string.Empty;
        private string _wk_wg = string.Empty;
        private string _hyjc_bazym = string.Empty;
        private string _hyjc_dc = string.Empty;
        private string _hyjc_lqj = string.Empty;
        private string _hyjc_md = string.Empty;
        private string _hyjc_nzj = string.Empty;
        /// <summary>
        /// _fzjc_xp belongs to the fzjc_ prefix but is declared after _fzjc_jcys, apart from the
        /// rest of its run.
        /// </summary>
        private string _fzjc_xp = string.Empty;
        private string _jcjg = string.Empty;
        private string _ysyj = string.Empty;
        private string _tjys = string.Empty;
        private string _lk_xf = string.Empty;
        private string _lk_gp = string.Empty;
        /// <summary>
        /// The four yey_ location strings are independent. No code here checks them against each
        /// other, against _yeyid or against the residence code and name.
        /// </summary>
        private string _yey_dqid = string.Empty;
        private string _yey_xian = string.Empty;
        private string _yey_xiang = string.Empty;
        private string _yey_cun = string.Empty;
        /// <summary>
        /// The last two hyjc_ strings default to string.Empty like every other string field. A
        /// field added after them needs its own initializer to keep that rule.
        /// </summary>
        private string _hyjc_hiv = string.Empty;
        private string _hyjc_ybky = string.Empty;
        #endregion

        #region 构造函数
        /// <summary>
        /// The constructor does nothing beyond running the field initializers.
        /// DataContractSerializer and DataContractJsonSerializer create instances without calling
        /// it, so on deserialization a member missing from the payload is left as null, 0 or
        /// default(DateTime), not as string.Empty or the eroStandComm defaults.
        /// </summary>
        public sj_jtet_jstj()
        {
        }
        #endregion

        #region 属性
        /// <summary>
        /// This property serializes under the name yhid, so the C# name UserId never appears in
        /// serialized data. Renaming the property leaves serialization unchanged, but changing Name
        /// breaks every peer that reads or writes yhid. The element names also sit in the Namespace
        /// set on the class, which both sides must use.
        /// </summary>
        [DataMember(Name = "yhid")]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }

        /// <summary>
        /// The getter returns the stored reference as is, and the setter stores whatever it
        /// receives, including null. The string.Empty default therefore holds only until the first
        /// assignment, and every property in the class behaves this way.
        /// </summary>
        [DataMember(Name = "sjid")]
        public string RecordId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }



        /// <summary>
        /// Year is a string, not an int, so values compare and sort as text. No parsing or range
        /// check happens here.
        /// </summary>
        [DataMember(Name = "nf")]
        public string Year
        {
            get
            {
                return _nf;
            }
            set
            {
                _nf = value;
            }
        }

        /// <summary>
        /// ResidenceId, ResidenceCode and ResidenceName are three separate values with no link
        /// between them. Setting the id does not look up, fill or clear the code or the name.
        /// </summary>
        [DataMember(Name = "yeyid")]
        public string ResidenceId
        {
            get
            {
                return _yeyid;
            }
            set
            {
                _yeyid = value;
            }
        }



        [DataMember(Name = "yeybm")]
        public string ResidenceCode
        {
            get
            {
                return _yeybm;
            }
            set
            {
                _yeybm = value;
            }
        }
        [DataMember(Name = "yeymc")]
        public string ResidenceName
        {
            get
            {
                return _yeymc;
            }
            set
            {
                _yeymc = value;
            }
        }
        /// <summary>
        /// ExamNumber (tjbh) and CodeNumber (bh) are distinct members with distinct wire names.
        /// Neither is generated or checked for uniqueness here; the caller supplies both.
        /// </summary>
        [DataMember(Name = "tjbh")]
        public string ExamNumber
        {
            get
            {
                return _tjbh;
            }
            set
            {
                _tjbh = value;
            }
        }
        [DataMember(Name = "xm")]
        public string PersonName
        {
            get
            {
                return _xm;
            }
            set
            {
                _xm = value;
            }
        }
        /// <summary>
        /// Gender is free text; any string, including null, is stored without checking against a
        /// list of allowed values.
        /// </summary>
        [DataMember(Name = "xb")]
        public string Gender
        {
            get
            {
                return _xb;
            }
            set
            {
                _xb = value;
            }
        }
        /// <summary>
        /// DataContract serialization keeps a DateTime's Kind. A value marked Local is written with
        /// its offset and read back in the reader's local time, so a birth date set with Local kind
        /// can move when read in another time zone.
        /// </summary>
        [DataMember(Name = "csrq")]
        public System.DateTime BirthDate
        {
            get
            {
                return _csrq;
            }
            set
            {
                _csrq = value;
            }
        }
        /// <summary>
        /// EmitDefaultValue is left at its default of true for every member. An ExamDate that was
        /// never assigned is therefore still written out, carrying the null-date sentinel as an
        /// ordinary date.
        /// </summary>
        [DataMember(Name = "tjrq")]
        public System.DateTime ExamDate
        {
            get
            {
                return _tjrq;
            }
            set
            {
                _tjrq = value;
            }
        }
        /// <summary>
        /// Age accepts any int, including negative values or ones that disagree with BirthDate and
        /// ExamDate; nothing clamps or recomputes it.
        /// </summary>
        [DataMember(Name = "nl")]
        public int Age
        {
            get
            {
                return _nl;
            }
            set
            {
                _nl = value;
            }
        }
        /// <summary>
        /// Height and weight are stored separately and nothing here combines them. Any figure
        /// derived from the two decimals must be computed by the consumer.
        /// </summary>
        [DataMember(Name = "tgjc_sg")]
        public decimal PhysicalHeight
        {
            get
            {
                return _tgjc_sg;
            }
            set
            {
                _tgjc_sg = value;
            }
        }
        [DataMember(Name = "tgjc_tz")]
        public decimal PhysicalWeight
        {
            get
            {
                return _tgjc_tz;
            }
            set
            {
                _tgjc_tz = value;
            }
        }
        /// <summary>
        /// SystolicBloodPressure (tgjc_xy1) and DiastolicBloodPressure (tgjc_xy2) are set
        /// independently, and nothing in the class compares them.
        /// </summary>
        [DataMember(Name = "tgjc_xy1")]
        public decimal SystolicBloodPressure
        {
            get
            {
                return _tgjc_xy1;
            }
            set
            {
                _tgjc_xy1 = value;
            }
        }
        [DataMember(Name = "tgjc_xy2")]
        public decimal DiastolicBloodPressure
        {
            get
            {
                return _tgjc_xy2;
            }
            set
            {
                _tgjc_xy2 = value;
            }
        }
        /// <summary>
        /// PulseRate serializes as an integer element. A payload carrying a fractional number under
        /// tgjc_mb fails to parse into this int.
        /// </summary>
        [DataMember(Name = "tgjc_mb")]
        public int PulseRate
        {
            get
            {
                return _tgjc_mb;
            }
            set
            {
                _tgjc_mb = value;
            }
        }
        /// <summary>
        /// PhysicalExaminer exposes _tgjc_jcys under an English name, as DentalExaminer and
        /// AuxiliaryExaminer do for their groups. The lk_, wk_, yk_, ebh_, hyjc_ and fk_ examiner
        /// members keep their field-style identifiers, so code that sets examiners per group must
        /// use both naming styles.
        /// </summary>
        [DataMember(Name = "tgjc_jcys")]
        public string PhysicalExaminer
        {
            get
            {
                return _tgjc_jcys;
            }
            set
            {
                _tgjc_jcys = value;
            }
        }
        /// <summary>
        /// The lk_ properties from here to lk_jcys share their prefix with InternalHeart,
        /// InternalLungs, InternalVascular and InternalSkin, which are declared further down. A
        /// change to one set should be checked against the other.
        /// </summary>
        [DataMember(Name = "lk_yy")]
        public string InternalChiefComplaint
        {
            get
            {
                return _lk_yy;
            }
            set
            {
                _lk_yy = value;
            }
        }
        [DataMember(Name = "lk_fbbk")]
        public string InternalAbdominalMass
        {
            get
            {
                return _lk_fbbk;
            }
            set
            {
                _lk_fbbk = value;
            }
        }
        /// <summary>
        /// The lung pair here serializes as lk_fei_hxy and lk_fei_ly. InternalLungs further down
        /// uses the separate wire name lk_fie and a separate field, so the three values are stored
        /// independently.
        /// </summary>
        [DataMember(Name = "lk_fei_hxy")]
        public string InternalLungBreathSound
        {
            get
            {
                return _lk_fei_hxy;
            }
            set
            {
                _lk_fei_hxy = value;
            }
        }
        [DataMember(Name = "lk_fei_ly")]
        public string InternalLungRale
        {
            get
            {
                return _lk_fei_ly;
            }
            set
            {
                _lk_fei_ly = value;
            }
        }
        /// <summary>
        /// The three heart findings are strings even where a number might be entered. A numeric
        /// heart-rate value is carried as text and is not parsed or compared with PulseRate.
        /// </summary>
        [DataMember(Name = "lk_xin_xl")]
        public string InternalHeartRate
        {
            get
            {
                return _lk_xin_xl;
            }
            set
            {
                _lk_xin_xl = value;
            }
        }
        [DataMember(Name = "lk_xin_xlv")]
        public string InternalHeartRhythm
        {
            get
            {
                return _lk_xin_xlv;
            }
            set
            {
                _lk_xin_xlv = value;
            }
        }
        [DataMember(Name = "lk_xin_xy")]
        public string InternalHeartMurmur
        {
            get
            {
                return _lk_xin_xy;
            }
            set
            {
                _lk_xin_xy = value;
            }
        }
        [DataMember(Name = "lk_gan")]
        public string InternalLiver
        {
            get
            {
                return _lk_gan;
            }
            set
            {
                _lk_gan = value;
            }
        }
        [DataMember(Name = "lk_pi")]
        public string InternalSpleen
        {
            get
            {
                return _lk_pi;
            }
            set
            {
                _lk_pi = value;
            }
        }
        [DataMember(Name = "lk_qt")]
        public string InternalOtherFindings
        {
            get
            {
                return _lk_qt;
            }
            set
            {
                _lk_qt = value;
            }
        }
        /// <summary>
        /// A bare DataMember takes the property identifier as its wire name, so this member
        /// serializes as lk_jcys. Renaming this property would change the serialized name, unlike
        /// the properties that set Name explicitly.
        /// </summary>
        [DataMember]
        public string lk_jcys
        {
            get
            {
                return _lk_jcys;
            }
            set
            {
                _lk_jcys = value;
            }
        }
        /// <summary>
        /// The wk_ properties up to wk_jcys pair with SurgeryExterior (wk_wg), declared later. All
        /// are independent strings with no cross-checks.
        /// </summary>
        [DataMember(Name = "wk_ph")]
        public string SurgeryPosture
        {
            get
            {
                return _wk_ph;
            }
            set
            {
                _wk_ph = value;
            }
        }
        [DataMember(Name = "wk_lb")]
        public string SurgeryLumbar
        {
            get
            {
                return _wk_lb;
            }
            set
            {
                _wk_lb = value;
            }
        }
        [DataMember(Name = "wk_rf")]
        public string SurgeryHernia
        {
            get
            {
                return _wk_rf;
            }
            set
            {
                _wk_rf = value;
            }
        }
        [DataMember(Name = "wk_jz")]
        public string SurgerySpine
        {
            get
            {
                return _wk_jz;
            }
            set
            {
                _wk_jz = value;
            }
        }
        [DataMember(Name = "wk_sz")]
        public string SurgeryLimbs
        {
            get
            {
                return _wk_sz;
            }
            set
            {
                _wk_sz = value;
            }
        }
        [DataMember(Name = "wk_gj")]
        public string SurgeryJoints
        {
            get
            {
                return _wk_gj;
            }
            set
            {
                _wk_gj = value;
            }
        }
        [DataMember(Name = "wk_jzx")]
        public string SurgeryCervicalSpine
        {
            get
            {
                return _wk_jzx;
            }
            set
            {
                _wk_jzx = value;
            }
        }
        [DataMember(Name = "wk_qt")]
        public string SurgeryOtherFindings
        {
            get
            {
                return _wk_qt;
            }
            set
            {
                _wk_qt = value;
            }
        }
        /// <summary>
        /// This follows the same bare-DataMember rule as lk_jcys: the wire name wk_jcys is bound to
        /// the C# identifier.
        /// </summary>
        [DataMember]
        public string wk_jcys
        {
            get
            {
                return _wk_jcys;
            }
            set
            {
                _wk_jcys = value;
            }
        }
        /// <summary>
        /// With no Order values set, DataContractSerializer writes members sorted alphabetically by
        /// wire name, not in declaration order. The acuity members therefore appear among the other
        /// yk_ names in that sorted position.
        /// </summary>
        [DataMember(Name = "yk_lysl_zuo")]
        public decimal OphthalmicVisualAcuityLeft
        {
            get
            {
                return _yk_lysl_zuo;
            }
            set
            {
                _yk_lysl_zuo = value;
            }
        }
        /// <summary>
        /// Unlike its three neighbours, this decimal has a bare DataMember, so its wire name
        /// yk_lysl_you depends on the property keeping exactly this identifier.
        /// </summary>
        [DataMember]
        public decimal yk_lysl_you
        {
            get
            {
                return _yk_lysl_you;
            }
            set
            {
                _yk_lysl_you = value;
            }
        }
        [DataMember(Name = "yk_jzsl_zuo")]
        public decimal OphthalmicCorrectedAcuityLeft
        {
            get
            {
                return _yk_jzsl_zuo;
            }
            set
            {
                _yk_jzsl_zuo = value;
            }
        }
        [DataMember(Name = "yk_jzsl_you")]
        public decimal OphthalmicCorrectedAcuityRight
        {
            get
            {
                return _yk_jzsl_you;
            }
            set
            {
                _yk_jzsl_you = value;
            }
        }
        /// <summary>
        /// The yk_yd_ and following eye findings are strings. They stay separate from the four
        /// decimal acuity readings above and carry no numeric meaning here.
        /// </summary>
        [DataMember(Name = "yk_yd_jm")]
        public string OphthalmicFundusDisc
        {
            get
            {
                return _yk_yd_jm;
            }
            set
            {
                _yk_yd_jm = value;
            }
        }
        [DataMember(Name = "yk_yd_swm")]
        public string OphthalmicFundusMacula
        {
            get
            {
                return _yk_yd_swm;
            }
            set
            {
                _yk_yd_swm = value;
            }
        }
        [DataMember(Name = "yk_yd_hb")]
        public string OphthalmicFundusHemorrhage
        {
            get
            {
                return _yk_yd_hb;
            }
            set
            {
                _yk_yd_hb = value;
            }
        }
        [DataMember(Name = "yk_qg")]
        public string OphthalmicCornea
        {
            get
            {
                return _yk_qg;
            }
            set
            {
                _yk_qg = value;
            }
        }
        [DataMember(Name = "yk_qgy")]
        public string OphthalmicEyeMovement
        {
            get
            {
                return _yk_qgy;
            }
            set
            {
                _yk_qgy = value;
            }
        }
        [DataMember(Name = "yk_jzt")]
        public string OphthalmicConjunctiva
        {
            get
            {
                return _yk_jzt;
            }
            set
            {
                _yk_jzt = value;
            }
        }
        [DataMember(Name = "yk_qt")]
        public string OphthalmicOther
        {
            get
            {
                return _yk_qt;
            }
            set
            {
                _yk_qt = value;
            }
        }
        /// <summary>
        /// This follows the same bare-DataMember rule, so yk_jcys serializes under its own
        /// identifier.
        /// </summary>
        [DataMember]
        public string yk_jcys
        {
            get
            {
                return _yk_jcys;
            }
            set
            {
                _yk_jcys = value;
            }
        }
        /// <summary>
        /// The kqk_ properties all carry explicit Names, including the examiner DentalExaminer.
        /// Their C# names can change without affecting serialized data.
        /// </summary>
        [DataMember(Name = "kqk_yt")]
        public string DentalTeeth
        {
            get
            {
                return _kqk_yt;
            }
            set
            {
                _kqk_yt = value;
            }
        }
        [DataMember(Name = "kqk_yz")]
        public string DentalGums
        {
            get
            {
                return _kqk_yz;
            }
            set
            {
                _kqk_yz = value;
            }
        }
        [DataMember(Name = "kqk_kqlm")]
        public string DentalOralMucosa
        {
            get
            {
                return _kqk_kqlm;
            }
            set
            {
                _kqk_kqlm = value;
            }
        }
        [DataMember(Name = "kqk_mb")]
        public string DentalPeriodontium
        {
            get
            {
                return _kqk_mb;
            }
            set
            {
                _kqk_mb = value;
            }
        }
        [DataMember(Name = "kqk_qt")]
        public string DentalOther
        {
            get
            {
                return _kqk_qt;
            }
            set
            {
                _kqk_qt = value;
            }
        }
        [DataMember(Name = "kqk_jcys")]
        public string DentalExaminer
        {
            get
            {
                return _kqk_jcys;
            }
            set
            {
                _kqk_jcys = value;
            }
        }
        [DataMember(Name = "ebh_yan")]
        public string EntPharynx
        {
            get
            {
                return _ebh_yan;
            }
            set
            {
                _ebh_yan = value;
            }
        }
        [DataMember(Name = "ebh_er")]
        public string EntEar
        {
            get
            {
                return _ebh_er;
            }
            set
            {
                _ebh_er = value;
            }
        }
        [DataMember(Name = "ebh_bi")]
        public string EntNose
        {
            get
            {
                return _ebh_bi;
            }
            set
            {
                _ebh_bi = value;
            }
        }
        [DataMember(Name = "ebh_qt")]
        public string EntOther
        {
            get
            {
                return _ebh_qt;
            }
            set
            {
                _ebh_qt = value;
            }
        }
        /// <summary>
        /// ebh_jcys serializes under its own identifier, so renaming it changes the wire name.
        /// </summary>
        [DataMember]
        public string ebh_jcys
        {
            get
            {
                return _ebh_jcys;
            }
            set
            {
                _ebh_jcys = value;
            }
        }
        [DataMember(Name = "fzjc_xdt")]
        public string AuxiliaryEcg
        {
            get
            {
                return _fzjc_xdt;
            }
            set
            {
                _fzjc_xdt = value;
            }
        }
        /// <summary>
        /// fzjc_xiong is the only fzjc_ member with a bare DataMember. It sits among English-named
        /// siblings such as AuxiliaryEcg and AuxiliaryBUltrasound, but its wire name follows the C#
        /// identifier.
        /// </summary>
        [DataMember]
        public string fzjc_xiong
        {
            get
            {
                return _fzjc_xiong;
            }
            set
            {
                _fzjc_xiong = value;
            }
        }
        [DataMember(Name = "fzjc_bc")]
        public string AuxiliaryBUltrasound
        {
            get
            {
                return _fzjc_bc;
            }
            set
            {
                _fzjc_bc = value;
            }
        }
        [DataMember(Name = "fzjc_qt")]
        public string AuxiliaryOther
        {
            get
            {
                return _fzjc_qt;
            }
            set
            {
                _fzjc_qt = value;
            }
        }
        [DataMember(Name = "fzjc_jcys")]
        public string AuxiliaryExaminer
        {
            get
            {
                return _fzjc_jcys;
            }
            set
            {
                _fzjc_jcys = value;
            }
        }
        /// <summary>
        /// The hyjc_ lab results are all strings, so numeric values, units and qualitative results
        /// share one text slot per test. Nothing in the class parses them.
        /// </summary>
        [DataMember(Name = "hyjc_xcg")]
        public string LabBloodRoutine
        {
            get
            {
                return _hyjc_xcg;
            }
            set
            {
                _hyjc_xcg = value;
            }
        }
        [DataMember(Name = "hyjc_ncg")]
        public string LabUrineRoutine
        {
            get
            {
                return _hyjc_ncg;
            }
            set
            {
                _hyjc_ncg = value;
            }
        }
        [DataMember(Name = "hyjc_xt")]
        public string LabBloodSugar
        {
            get
            {
                return _hyjc_xt;
            }
            set
            {
                _hyjc_xt = value;
            }
        }
        [DataMember(Name = "hyjc_xz")]
        public string LabBloodLipids
        {
            get
            {
                return _hyjc_xz;
            }
            set
            {
                _hyjc_xz = value;
            }
        }
        [DataMember(Name = "hyjc_gg")]
        public string LabLiverFunction
        {
            get
            {
                return _hyjc_gg;
            }
            set
            {
                _hyjc_gg = value;
            }
        }
        [DataMember(Name = "hyjc_yg")]
        public string LabRenalFunction
        {
            get
            {
                return _hyjc_yg;
            }
            set
            {
                _hyjc_yg = value;
            }
        }
        [DataMember(Name = "hyjc_qt")]
        public string LabOther
        {
            get
            {
                return _hyjc_qt;
            }
            set
            {
                _hyjc_qt = value;
            }
        }
        /// <summary>
        /// hyjc_jcys serializes under its own identifier, like the other bare-DataMember examiner
        /// members.
        /// </summary>
        [DataMember]
        public string hyjc_jcys
        {
            get
            {
                return _hyjc_jcys;
            }
            set
            {
                _hyjc_jcys = value;
            }
        }
        /// <summary>
        /// The fk_ properties are always present on the record and always serialized. The class has
        /// no condition tied to Gender, so they stay at string.Empty unless a caller sets them.
        /// </summary>
        [DataMember(Name = "fk_wy")]
        public string GynecologyVulva
        {
            get
            {
                return _fk_wy;
            }
            set
            {
                _fk_wy = value;
            }
        }
        [DataMember(Name = "fk_yd")]
        public string GynecologyVagina
        {
            get
            {
                return _fk_yd;
            }
            set
            {
                _fk_yd = value;
            }
        }
        [DataMember(Name = "fk_gj")]
        public string GynecologyCervix
        {
            get
            {
                return _fk_gj;
            }
            set
            {
                _fk_gj = value;
            }
        }
        [DataMember(Name = "fk_fbtz")]
        public string GynecologyBreast
        {
            get
            {
                return _fk_fbtz;
            }
            set
            {
                _fk_fbtz = value;
            }
        }
        [DataMember(Name = "fk_zgfj_zd")]
        public string GynecologyAdnexaLeft
        {
            get
            {
                return _fk_zgfj_zd;
            }
            set
            {
                _fk_zgfj_zd = value;
            }
        }
        [DataMember(Name = "fk_zgfj_yt")]
        public string GynecologyAdnexaRight
        {
            get
            {
                return _fk_zgfj_yt;
            }
            set
            {
                _fk_zgfj_yt = value;
            }
        }
        [DataMember(Name = "fk_qt")]
        public string GynecologyOther
        {
            get
            {
                return _fk_qt;
            }
            set
            {
                _fk_qt = value;
            }
        }
        /// <summary>
        /// fk_jcys serializes under its own identifier, which closes the fk_ run.
        /// </summary>
        [DataMember]
        public string fk_jcys
        {
            get
            {
                return _fk_jcys;
            }
            set
            {
                _fk_jcys = value;
            }
        }
        /// <summary>
        /// ConclusionOpinion and ConclusionAdvice (jl_yj, jl_jy) are independent of ExamResult and
        /// DoctorOpinion declared later. No value is copied from one pair to the other, so callers
        /// decide which pair to fill and read.
        /// </summary>
        [DataMember(Name = "jl_yj")]
        public string ConclusionOpinion
        {
            get
            {
                return _jl_yj;
            }
            set
            {
                _jl_yj = value;
            }
        }
        [DataMember(Name = "jl_jy")]
        public string ConclusionAdvice
        {
            get
            {
                return _jl_jy;
            }
            set
            {
                _jl_jy = value;
            }
        }
        /// <summary>
        /// ExamPurpose is free text with no list of allowed values.
        /// </summary>
        [DataMember(Name = "tjyy")]
        public string ExamPurpose
        {
            get
            {
                return _tjyy;
            }
            set
            {
                _tjyy = value;
            }
        }
        /// <summary>
        /// OperatorId and OperatorName are not looked up or validated here.
        /// </summary>
        [DataMember(Name = "czyid")]
        public string OperatorId
        {
            get
            {
                return _czyid;
            }
            set
            {
                _czyid = value;
            }
        }
        [DataMember(Name = "czyxm")]
        public string OperatorName
        {
            get
            {
                return _czyxm;
            }
            set
            {
                _czyxm = value;
            }
        }
        /// <summary>
        /// Status is serialized as an unsigned byte. A peer value outside 0 to 255 fails to
        /// deserialize instead of wrapping.
        /// </summary>
        [DataMember(Name = "zt")]
        public byte Status
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// UnitId and InstitutionId are plain strings with no relation enforced to each other or to
        /// OperatorId.
        /// </summary>
        [DataMember(Name = "dwid")]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }
        [DataMember(Name = "jqid")]
        public string InstitutionId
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
        /// <summary>
        /// last_modified has a bare DataMember, so its wire name is the identifier itself. Because
        /// members are sorted by wire name, it is written between the lk_ and mz entries.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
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
        /// <summary>
        /// The personal-detail properties from here to IdCardNumber carry explicit Names, so their
        /// English C# names stay off the wire.
        /// </summary>
        [DataMember(Name = "hyzk")]
        public string MaritalStatus
        {
            get
            {
                return _hyzk;
            }
            set
            {
                _hyzk = value;
            }
        }
        [DataMember(Name = "bh")]
        public string CodeNumber
        {
            get
            {
                return _bh;
            }
            set
            {
                _bh = value;
            }
        }
        [DataMember(Name = "gw")]
        public string Occupation
        {
            get
            {
                return _gw;
            }
            set
            {
                _gw = value;
            }
        }
        [DataMember(Name = "mz")]
        public string Ethnicity
        {
            get
            {
                return _mz;
            }
            set
            {
                _mz = value;
            }
        }
        [DataMember(Name = "jws")]
        public string PastHistory
        {
            get
            {
                return _jws;
            }
            set
            {
                _jws = value;
            }
        }
        /// <summary>
        /// Because EmitDefaultValue is true, an IdCardNumber left at string.Empty is still written
        /// as an empty element rather than omitted.
        /// </summary>
        [DataMember(Name = "sfz_hm")]
        public string IdCardNumber
        {
            get
            {
                return _sfz_hm;
            }
            set
            {
                _sfz_hm = value;
            }
        }
        /// <summary>
        /// InternalHeart (lk_xin) is a separate summary field. It is not derived from the three
        /// heart findings above, and they are not updated from it.
        /// </summary>
        [DataMember(Name = "lk_xin")]
        public string InternalHeart
        {
            get
            {
                return _lk_xin;
            }
            set
            {
                _lk_xin = value;
            }
        }
        [DataMember(Name = "lk_fie")]
        public string InternalLungs
        {
            get
            {
                return _lk_fie;
            }
            set
            {
                _lk_fie = value;
            }
        }
        [DataMember(Name = "wk_wg")]
        public string SurgeryExterior
        {
            get
            {
                return _wk_wg;
            }
            set
            {
                _wk_wg = value;
            }
        }
        /// <summary>
        /// These extra lab members follow the same pattern as the earlier hyjc_ ones: explicit
        /// Name, string type, and string.Empty by default.
        /// </summary>
        [DataMember(Name = "hyjc_bazym")]
        public string LabHepatitisBAntigen
        {
            get
            {
                return _hyjc_bazym;
            }
            set
            {
                _hyjc_bazym = value;
            }
        }
        [DataMember(Name = "hyjc_dc")]
        public string LabStool
        {
            get
            {
                return _hyjc_dc;
            }
            set
            {
                _hyjc_dc = value;
            }
        }
        [DataMember(Name = "hyjc_lqj")]
        public string LabSerumProtein
        {
            get
            {
                return _hyjc_lqj;
            }
            set
            {
                _hyjc_lqj = value;
            }
        }
        [DataMember(Name = "hyjc_md")]
        public string LabPlatelets
        {
            get
            {
                return _hyjc_md;
            }
            set
            {
                _hyjc_md = value;
            }
        }
        [DataMember(Name = "hyjc_nzj")]
        public string LabCoagulation
        {
            get
            {
                return _hyjc_nzj;
            }
            set
            {
                _hyjc_nzj = value;
            }
        }
        /// <summary>
        /// AuxiliaryChestFilm serializes as fzjc_xp and is separate from fzjc_xiong; the two can
        /// hold different values.
        /// </summary>
        [DataMember(Name = "fzjc_xp")]
        public string AuxiliaryChestFilm
        {
            get
            {
                return _fzjc_xp;
            }
            set
            {
                _fzjc_xp = value;
            }
        }
        /// <summary>
        /// ExamResult and DoctorOpinion are stored alongside the jl_ conclusion pair and are not
        /// synchronised with it.
        /// </summary>
        [DataMember(Name = "jcjg")]
        public string ExamResult
        {
            get
            {
                return _jcjg;
            }
            set
            {
                _jcjg = value;
            }
        }
        [DataMember(Name = "ysyj")]
        public string DoctorOpinion
        {
            get
            {
                return _ysyj;
            }
            set
            {
                _ysyj = value;
            }
        }
        /// <summary>
        /// ExamDoctor is separate from every per-group examiner member. Setting it does not fill
        /// PhysicalExaminer, lk_jcys or the others.
        /// </summary>
        [DataMember(Name = "tjys")]
        public string ExamDoctor
        {
            get
            {
                return _tjys;
            }
            set
            {
                _tjys = value;
            }
        }
        [DataMember(Name = "lk_xf")]
        public string InternalVascular
        {
            get
            {
                return _lk_xf;
            }
            set
            {
                _lk_xf = value;
            }
        }
        [DataMember(Name = "lk_gp")]
        public string InternalSkin
        {
            get
            {
                return _lk_gp;
            }
            set
            {
                _lk_gp = value;
            }
        }
        /// <summary>
        /// ResidenceCurrentId is independent of ResidenceId; neither is derived from the other.
        /// </summary>
        [DataMember(Name = "yey_dqid")]
        public string ResidenceCurrentId
        {
            get
            {
                return _yey_dqid;
            }
            set
            {
                _yey_dqid = value;
            }
        }
        /// <summary>
        /// yey_xian has a bare DataMember, so its wire name is its identifier.
        /// </summary>
        [DataMember]
        public string yey_xian
        {
            get
            {
                return _yey_xian;
            }
            set
            {
                _yey_xian = value;
            }
        }
        /// <summary>
        /// yey_xiang has a bare DataMember, so its wire name is tied to this identifier as well.
        /// </summary>
        [DataMember]
        public string yey_xiang
        {
            get
            {
                return _yey_xiang;
            }
            set
            {
                _yey_xiang = value;
            }
        }
        /// <summary>
        /// ResidenceVillage sets its Name explicitly, unlike the two yey_ members just above.
        /// </summary>
        [DataMember(Name = "yey_cun")]
        public string ResidenceVillage
        {
            get
            {
                return _yey_cun;
            }
            set
            {
                _yey_cun = value;
            }
        }
        [DataMember(Name = "hyjc_hiv")]
        public string LabHivTest
        {
            get
            {
                return _hyjc_hiv;
            }
            set
            {
                _hyjc_hiv = value;
            }
        }
        /// <summary>
        /// DataContract serialization ignores any property without DataMember. A member added after
        /// this one needs both a backing field initializer, for the constructor default, and the
        /// attribute, to be carried in serialized data.
        /// </summary>
        [DataMember(Name = "hyjc_ybky")]
        public string LabSyphilisTest
        {
            get
            {
                return _hyjc_ybky;
            }
            set
            {
                _hyjc_ybky = value;
            }
        }

        #endregion
    }
}
