/*
 * Carries one examination record with many observations as a flat data contract. Each value lives
 * in a private field behind a public get/set property tagged [DataMember], and only those
 * properties are serialized. Several observations come as a main value plus a matching abnormality
 * text, and several people come as a name plus a separate id. The class never links, derives or
 * checks any of these, so each pair stays consistent only through the code that fills it. Fields
 * start at string.Empty, false, or the DefaultValue constant for their type.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The serialized member names are the property names, so renaming a property breaks data
    /// written under the old name. Because no Order is given, members are emitted alphabetically
    /// rather than in declaration order.
    /// </summary>
    [DataContract]
    public class HealthCheckRecord2
    {
        /// <summary>
        /// Empty on purpose; every starting value comes from a field initializer. Deserialization
        /// through DataContractSerializer bypasses both, so members absent from the input are left
        /// at null, 0, false or DateTime.MinValue rather than these defaults.
        /// </summary>
        public HealthCheckRecord2()
        {

        }
        /// <summary>
        /// 用户自己的id
        /// </summary>
        string _yhid = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        string _etid = string.Empty;
        [DataMember]
        public string ExamId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        string _ckid = string.Empty;
        [DataMember]
        public string CheckId
        {
            get { return _ckid; }
            set { _ckid = value; }
        }
        /// <summary>
        /// Stored as its own int and never computed from BirthDate. The two can disagree unless the
        /// caller sets both from the same source.
        /// </summary>
        int _tc = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Age
        {
            get { return _tc; }
            set { _tc = value; }
        }
        /// <summary>
        /// 姓名
        /// </summary>
        string _xm = string.Empty;
        [DataMember]
        public string Name
        {
            get { return _xm; }
            set { _xm = value; }
        }
        /// <summary>
        /// 性别
        /// </summary>
        string _xb = string.Empty;
        [DataMember]
        public string Gender
        {
            get { return _xb; }
            set { _xb = value; }
        }
        /// <summary>
        /// 出生时间
        /// </summary>
        DateTime _cssj = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Defaults to DefaultValue.DefaultValueForNullDate. Compare against that constant to tell
        /// an unset date from a real one.
        /// </summary>
        [DataMember]
        public DateTime BirthDate
        {
            get { return _cssj; }
            set { _cssj = value; }
        }
        string _csyz = string.Empty;
        [DataMember]
        public string BirthPlace
        {
            get { return _csyz; }
            set { _csyz = value; }
        }
        /// <summary>
        /// A numeric companion to the BirthPlace text. The setters do not tie them together, so
        /// updating one leaves the other as it was.
        /// </summary>
        int _csyz2 = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int BirthPlaceCode
        {
            get { return _csyz2; }
            set { _csyz2 = value; }
        }
        string _cszm_bh = string.Empty;
        [DataMember]
        public string BirthCertificateNo
        {
            get { return _cszm_bh; }
            set { _cszm_bh = value; }
        }
        string _jkzk = string.Empty;
        [DataMember]
        public string HealthStatus
        {
            get { return _jkzk; }
            set { _jkzk = value; }
        }
        /// <summary>
        /// Decimal keeps decimal fractions exact, so a value such as 0.1 round-trips without binary
        /// rounding. No unit or range is enforced here.
        /// </summary>
        decimal _sc = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Height
        {
            get { return _sc; }
            set { _sc = value; }
        }

        decimal _tz = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Weight
        {
            get { return _tz; }
            set { _tz = value; }
        }
        /// <summary>
        /// 体温
        /// </summary>
        decimal _tw = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Temperature
        {
            get { return _tw; }
            set { _tw = value; }
        }
        string _ks = string.Empty;
        [DataMember]
        public string Department
        {
            get { return _ks; }
            set { _ks = value; }
        }
        /// <summary>
        /// 呼吸
        /// </summary>
        string _hx = string.Empty;
        /// <summary>
        /// Unlike Temperature, this observation is free text, so no numeric comparison or range
        /// check applies to it.
        /// </summary>
        [DataMember]
        public string Breathing
        {
            get { return _hx; }
            set { _hx = value; }
        }
        /// <summary>
        /// 眼
        /// </summary>
        string _yan = string.Empty;
        [DataMember]
        public string Eyes
        {
            get { return _yan; }
            set { _yan = value; }
        }
        /// <summary>
        /// 眼异常情况
        /// </summary>
        string _yan_ycqk = string.Empty;
        /// <summary>
        /// Paired with Eyes. Setting Eyes back to a normal value does not clear this text, so an
        /// earlier abnormality note survives unless the caller empties it. The same holds for each
        /// main value and its abnormality field below.
        /// </summary>
        [DataMember]
        public string EyesAbnormality
        {
            get { return _yan_ycqk; }
            set { _yan_ycqk = value; }
        }
        /// <summary>
        /// 耳
        /// </summary>
        string _er = string.Empty;
        [DataMember]
        public string Ears
        {
            get { return _er; }
            set { _er = value; }
        }
        /// <summary>
        /// 耳异常情况
        /// </summary>
        string _er_ycqk = string.Empty;
        [DataMember]
        public string EarsAbnormality
        {
            get { return _er_ycqk; }
            set { _er_ycqk = value; }
        }
        /// <summary>
        /// 鼻
        /// </summary>
        string _bi = string.Empty;
        [DataMember]
        public string Nose
        {
            get { return _bi; }
            set { _bi = value; }
        }
        /// <summary>
        /// 鼻异常情况
        /// </summary>
        string _bi_ycqk = string.Empty;
        [DataMember]
        public string NoseAbnormality
        {
            get { return _bi_ycqk; }
            set { _bi_ycqk = value; }
        }
        /// <summary>
        /// Follows the same main-value plus abnormality-text pattern as Eyes, with ChestAbnormality
        /// as its companion.
        /// </summary>
        string _cun = string.Empty;
        [DataMember]
        public string Chest
        {
            get { return _cun; }
            set { _cun = value; }
        }
        string _cun_ycqk = string.Empty;
        [DataMember]
        public string ChestAbnormality
        {
            get { return _cun_ycqk; }
            set { _cun_ycqk = value; }
        }
        /// <summary>
        /// 舌
        /// </summary>
        string _she = string.Empty;
        [DataMember]
        public string Tongue
        {
            get { return _she; }
            set { _she = value; }
        }
        /// <summary>
        /// 舌异常情况
        /// </summary>
        string _she_ycqk = string.Empty;
        [DataMember]
        public string TongueAbnormality
        {
            get { return _she_ycqk; }
            set { _she_ycqk = value; }
        }
        string _kq = string.Empty;
        [DataMember]
        public string Oral
        {
            get { return _kq; }
            set { _kq = value; }
        }
        string _kq_ycqk = string.Empty;
        [DataMember]
        public string OralAbnormality
        {
            get { return _kq_ycqk; }
            set { _kq_ycqk = value; }
        }
        string _jin = string.Empty;
        [DataMember]
        public string Skin
        {
            get { return _jin; }
            set { _jin = value; }
        }
        string _jin_ycqk = string.Empty;
        [DataMember]
        public string SkinAbnormality
        {
            get { return _jin_ycqk; }
            set { _jin_ycqk = value; }
        }
        string _sz = string.Empty;
        [DataMember]
        public string Teeth
        {
            get { return _sz; }
            set { _sz = value; }
        }
        string _sz_ycqk = string.Empty;
        [DataMember]
        public string TeethAbnormality
        {
            get { return _sz_ycqk; }
            set { _sz_ycqk = value; }
        }
        string _gm = string.Empty;
        [DataMember]
        public string Limbs
        {
            get { return _gm; }
            set { _gm = value; }
        }
        string _gm_ycqk = string.Empty;
        [DataMember]
        public string LimbsAbnormality
        {
            get { return _gm_ycqk; }
            set { _gm_ycqk = value; }
        }
        string _szq = string.Empty;
        [DataMember]
        public string Nervous
        {
            get { return _szq; }
            set { _szq = value; }
        }

        string _szq_ycqk = string.Empty;
        [DataMember]
        public string NervousAbnormality
        {
            get { return _szq_ycqk; }
            set { _szq_ycqk = value; }
        }
        string _qdrj = string.Empty;
        [DataMember]
        public string Abdomen
        {
            get { return _qdrj; }
            set { _qdrj = value; }
        }
        /// <summary>
        /// A decimal score held alongside the Abdomen text and the AbdomenStatus text. None of the
        /// three is derived from another.
        /// </summary>
        decimal _qdrj_zs = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal AbdomenScore
        {
            get { return _qdrj_zs; }
            set { _qdrj_zs = value; }
        }
        string _qdqk = string.Empty;
        [DataMember]
        public string AbdomenStatus
        {
            get { return _qdqk; }
            set { _qdqk = value; }
        }

        /// <summary>
        /// The decimal here and the three strings after it share the _qd_ field prefix but are
        /// separate members with no checks linking them.
        /// </summary>
        decimal _qd_cd = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Spleen
        {
            get { return _qd_cd; }
            set { _qd_cd = value; }
        }

        string _qd_fz = string.Empty;
        [DataMember]
        public string SpleenNote
        {
            get { return _qd_fz; }
            set { _qd_fz = value; }
        }
        string _qd_jj = string.Empty;
        [DataMember]
        public string SpleenInfo
        {
            get { return _qd_jj; }
            set { _qd_jj = value; }
        }
        string _qd_tc = string.Empty;
        [DataMember]
        public string SpleenTrend
        {
            get { return _qd_tc; }
            set { _qd_tc = value; }
        }
        string _tf = string.Empty;
        [DataMember]
        public string Pulse
        {
            get { return _tf; }
            set { _tf = value; }
        }
        string _sggz = string.Empty;
        [DataMember]
        public string Reproductive
        {
            get { return _sggz; }
            set { _sggz = value; }
        }
        string _dyyf = string.Empty;
        [DataMember]
        public string Medication
        {
            get { return _dyyf; }
            set { _dyyf = value; }
        }
        /// <summary>
        /// 主导医嘱的开医嘱人
        /// </summary>
        string _yhr = string.Empty;
        /// <summary>
        /// Name half of a name/id pair whose id is held in yhrid. The two are set independently.
        /// </summary>
        [DataMember]
        public string Doctor
        {
            get { return _yhr; }
            set { _yhr = value; }
        }
        /// <summary>
        /// 主导医嘱的开医嘱人的id
        /// </summary>
        string _yhrid = string.Empty;
        /// <summary>
        /// The property keeps the raw name yhrid, which is therefore also its serialized member
        /// name.
        /// </summary>
        [DataMember]
        public string yhrid
        {
            get { return _yhrid; }
            set { _yhrid = value; }
        }
        /// <summary>
        /// apgar评分的1
        /// </summary>
        byte _aspf_1 = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A byte, so each score is 0 to 255 and a negative value cannot be stored.
        /// </summary>
        [DataMember]
        public byte Assessment1
        {
            get { return _aspf_1; }
            set { _aspf_1 = value; }
        }
        /// <summary>
        /// apgar评分的5
        /// </summary>
        byte _aspf_5 = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Assessment5
        {
            get { return _aspf_5; }
            set { _aspf_5 = value; }
        }
        /// <summary>
        /// apgar评分的10
        /// </summary>
        byte _aspf_10 = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Assessment10
        {
            get { return _aspf_10; }
            set { _aspf_10 = value; }
        }
        /// <summary>
        /// apgar评分的总分
        /// </summary>
        byte _aspf_zf = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Stored, not computed. After setting Assessment1 = 7, Assessment5 = 8 and Assessment10 =
        /// 9, this still reads DefaultValue.DefaultValueForByte until it is assigned, for example
        /// 24. It must be kept in step by hand.
        /// </summary>
        [DataMember]
        public byte AssessmentTotal
        {
            get { return _aspf_zf; }
            set { _aspf_zf = value; }
        }
        bool _xsezx = false;
        [DataMember]
        public bool HasSpecialInquiry
        {
            get { return _xsezx; }
            set { _xsezx = value; }
        }
        /// <summary>
        /// First of four members sharing the _kjm field prefix: a text value, a deadline date, a
        /// decimal amount and a remark. They are independent, and the date starts at the null-date
        /// default.
        /// </summary>
        string _kjm = string.Empty;
        [DataMember]
        public string QuickCode
        {
            get { return _kjm; }
            set { _kjm = value; }
        }

        DateTime _kjm_jzsj = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime QuickCodeDeadline
        {
            get { return _kjm_jzsj; }
            set { _kjm_jzsj = value; }
        }

        decimal _kjm_jzjl = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal QuickCodeRecord
        {
            get { return _kjm_jzjl; }
            set { _kjm_jzjl = value; }
        }
        string _kjm_bzsm = string.Empty;
        [DataMember]
        public string QuickCodeRemarks
        {
            get { return _kjm_bzsm; }
            set { _kjm_bzsm = value; }
        }
        /// <summary>
        /// Same four-member shape as the QuickCode group, with the _ygmyqdb field prefix. Each
        /// member is read and written on its own.
        /// </summary>
        string _ygmyqdb = string.Empty;
        [DataMember]
        public string PreventionMeasure
        {
            get { return _ygmyqdb; }
            set { _ygmyqdb = value; }
        }
        DateTime _ygmyqdb_jzsj = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime PreventionDeadline
        {
            get { return _ygmyqdb_jzsj; }
            set { _ygmyqdb_jzsj = value; }
        }

        decimal _ygmyqdb_jzjl = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal PreventionRecord
        {
            get { return _ygmyqdb_jzjl; }
            set { _ygmyqdb_jzjl = value; }
        }
        string _ygmyqdb_bzsm = string.Empty;
        [DataMember]
        public string PreventionRemarks
        {
            get { return _ygmyqdb_bzsm; }
            set { _ygmyqdb_bzsm = value; }
        }
        bool _csqx = false;
        [DataMember]
        public bool CauseRisk
        {
            get { return _csqx; }
            set { _csqx = value; }
        }

        /// <summary>
        /// Free text kept beside the CauseRisk flag. Turning that flag off leaves this text
        /// untouched.
        /// </summary>
        string _qxys = string.Empty;
        [DataMember]
        public string Outcome
        {
            get { return _qxys; }
            set { _qxys = value; }
        }
        /// <summary>
        /// A false flag does not clear FollowUpMethod or the provider fields, so readers should
        /// check this flag before trusting them.
        /// </summary>
        bool _fsqj = false;
        [DataMember]
        public bool FollowUpRequired
        {
            get { return _fsqj; }
            set { _fsqj = value; }
        }
        string _fsqj_fs = string.Empty;
        [DataMember]
        public string FollowUpMethod
        {
            get { return _fsqj_fs; }
            set { _fsqj_fs = value; }
        }
        string _fsqj_qjr = string.Empty;
        [DataMember]
        public string FollowUpProvider
        {
            get { return _fsqj_qjr; }
            set { _fsqj_qjr = value; }
        }
        /// <summary>
        /// Id half of the follow-up provider pair. It is stored independently of FollowUpProvider.
        /// </summary>
        string _fsqj_qjrid = string.Empty;
        [DataMember]
        public string FollowUpProviderId
        {
            get { return _fsqj_qjrid; }
            set { _fsqj_qjrid = value; }
        }
        string _csjj = string.Empty;
        [DataMember]
        public string Advice
        {
            get { return _csjj; }
            set { _csjj = value; }
        }
        bool _xsesw = false;
        /// <summary>
        /// Named exactly as its field without the underscore, so xsesw is also the serialized
        /// member name.
        /// </summary>
        [DataMember]
        public bool xsesw
        {
            get { return _xsesw; }
            set { _xsesw = value; }
        }

        string _zz = string.Empty;
        [DataMember]
        public string Diagnosis
        {
            get { return _zz; }
            set { _zz = value; }
        }

        string _zz_yy = string.Empty;
        [DataMember]
        public string DiagnosisNote
        {
            get { return _zz_yy; }
            set { _zz_yy = value; }
        }
        string _bzsm = string.Empty;
        [DataMember]
        public string Remarks
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }
        /// <summary>
        /// 记录时间
        /// </summary>
        DateTime _jlsj = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Separate from last_modified. Neither is stamped automatically, so each must be set by
        /// the caller.
        /// </summary>
        [DataMember]
        public DateTime RecordTime
        {
            get { return _jlsj; }
            set { _jlsj = value; }
        }

        string _jlr = string.Empty;
        [DataMember]
        public string Recorder
        {
            get { return _jlr; }
            set { _jlr = value; }
        }

        /// <summary>
        /// Paired with Recorder by convention only; the class never checks that they match.
        /// </summary>
        string _jlrid = string.Empty;
        [DataMember]
        public string RecorderId
        {
            get { return _jlrid; }
            set { _jlrid = value; }
        }

        string _dwid = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A byte in the range 0 to 255. The meaning of each value is defined outside this class.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// No setter here updates this timestamp. Code that edits the record must assign it if it
        /// is relied on for change tracking.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
