/*
 * Holds one resident record as a flat data contract: each value lives in a private field and is
 * exposed through a [DataMember] property whose getter and setter pass it straight through, with
 * no checks or conversions. Code that builds the object with new starts from empty strings, false,
 * or the DefaultValue members imported from eroStandComm. DataContractSerializer creates instances
 * without running field initializers or the constructor, so any member missing from incoming data
 * stays at its CLR default, such as null or zero. No member reads or writes another, so properties
 * can be set and read in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Opts the class into explicit data contract serialization, so only members marked
    /// [DataMember] are written. None of them sets Name or Order, so each one travels under its
    /// property name and members are ordered alphabetically (Age comes before BirthDate). Renaming
    /// a property therefore changes the contract that other endpoints see.
    /// </summary>
    [DataContract]
    public class ResidentBasicView
    {
        /// <summary>
        /// Every backing field is initialized here rather than in the constructor. Strings start as
        /// string.Empty, so a newly constructed instance returns no null strings until a caller
        /// assigns one.
        /// </summary>
        private string _yhid = string.Empty;
        private string _ycfid = string.Empty;
        private string _lxr = string.Empty;
        private string _lxr_gx = string.Empty;
        private string _lxr_lxdh = string.Empty;
        private string _ar_xm = string.Empty;
        private string _ar_lxdh = string.Empty;
        /// <summary>
        /// A DateTime cannot be null, so an unset birth date holds
        /// DefaultValue.DefaultValueForNullDate. Code testing whether it was filled in compares
        /// against that member rather than checking for null.
        /// </summary>
        private DateTime _ar_csrq = DefaultValue.DefaultValueForNullDate;
        private string _ar_sfzlx = string.Empty;
        private string _ar_sfzh = string.Empty;
        /// <summary>
        /// Numeric fields also start at DefaultValue members matched to their type: Int16 here,
        /// Byte and Decimal further down. A test for an unset value is a comparison with the
        /// matching member, which fails if a caller happens to assign that same value.
        /// </summary>
        private short _ar_nl = DefaultValue.DefaultValueForInt16;
        private string _ar_whcd = string.Empty;
        private string _ar_gj = string.Empty;
        private string _ar_zy = string.Empty;
        private string _ar_gz = string.Empty;
        private string _ar_gzdw = string.Empty;
        private string _ar_mz = string.Empty;
        /// <summary>
        /// Flags start false, so an instance that never had this set looks the same as one where a
        /// caller set it to false.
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
        /// Byte-typed codes hold 0 to 255 and start at DefaultValue.DefaultValueForByte. The setter
        /// accepts any value in that range.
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
        /// Measurements are kept as decimal, and this class applies no unit, scale or rounding to
        /// them.
        /// </summary>
        private decimal _tgjc_sc = DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_yqtz = DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_bmi = DefaultValue.DefaultValueForDecimal;
        private decimal _tgjc_mbtz = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Like the earlier flag, these booleans carry no separate "not answered" state: the
        /// default and an explicit no are both false.
        /// </summary>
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
        /// <summary>
        /// Backs RegisterOperatorName. Field names can change without touching the serialized form,
        /// because serialization reads the properties and not the fields.
        /// </summary>
        private string _zcrc_djczyxm = string.Empty;
        private string _ja_yy = string.Empty;
        private string _ja_sm = string.Empty;
        private string _ja_djdwid = string.Empty;
        private string _ja_djdwmc = string.Empty;
        private string _ja_djczyid = string.Empty;
        private string _ja_djczyxm = string.Empty;
        /// <summary>
        /// Backs Status and starts at the byte default like the other byte codes.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        /// <summary>
        /// The version stamp and last_modified are DateTime values that start at the null-date
        /// marker. Nothing in this class updates them when other properties change, so callers set
        /// them explicitly.
        /// </summary>
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #region "二维表获取的"
        /// <summary>
        /// Fields in this region start at the same kinds of defaults as the rest and are serialized
        /// the same way. The region marker only groups them in the source.
        /// </summary>
        private decimal _ysww = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _gpcl_qjjj = DefaultValue.DefaultValueForDecimal;
        private decimal _gpcl_qiajijj = DefaultValue.DefaultValueForDecimal;
        private decimal _gpcl_dcwj = DefaultValue.DefaultValueForDecimal;
        private decimal _gpcl_ckhj = DefaultValue.DefaultValueForDecimal;
        private decimal _gpcl_dcnj = DefaultValue.DefaultValueForDecimal;
        private decimal _gpcl_hszj = DefaultValue.DefaultValueForDecimal;
        private string _gpcl_gpqx = string.Empty;
        private string _gpcl_gpjx = string.Empty;
        private string _ckjc_ts = string.Empty;
        #endregion
        /// <summary>
        /// The body is empty because all state comes from the field initializers, which run before
        /// it. Being public and parameterless, it lets code create an instance and fill it through
        /// the setters.
        /// </summary>
        public ResidentBasicView()
        { 
        }
        /// <summary>
        /// From here on, each property is a plain pass-through to one field. The setter accepts
        /// null, so a caller can replace the empty-string default with null, and a reader then sees
        /// null.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string RecordId
        {
            get { return _ycfid; }
            set { _ycfid = value; }
        }
        [DataMember]
        public string ContactPerson
        {
            get { return _lxr; }
            set { _lxr = value; }
        }
        [DataMember]
        public string ContactRelation
        {
            get { return _lxr_gx; }
            set { _lxr_gx = value; }
        }
        [DataMember]
        public string ContactPhone
        {
            get { return _lxr_lxdh; }
            set { _lxr_lxdh = value; }
        }
        /// <summary>
        /// Name and phone are separate strings with no format or length check, so any text assigned
        /// here is stored and serialized as is.
        /// </summary>
        [DataMember]
        public string PersonName
        {
            get { return _ar_xm; }
            set { _ar_xm = value; }
        }
        [DataMember]
        public string PersonPhone
        {
            get { return _ar_lxdh; }
            set { _ar_lxdh = value; }
        }
        /// <summary>
        /// Serialized as an ordinary DateTime. The null-date marker is sent like any other date, so
        /// a receiver treats it as real unless it compares against the same marker.
        /// </summary>
        [DataMember]
        public DateTime BirthDate
        {
            get { return _ar_csrq; }
            set { _ar_csrq = value; }
        }
        [DataMember]
        public string IdCardType
        {
            get { return _ar_sfzlx; }
            set { _ar_sfzlx = value; }
        }
        [DataMember]
        public string IdCardNumber
        {
            get { return _ar_sfzh; }
            set { _ar_sfzh = value; }
        }
        /// <summary>
        /// Age is stored independently of BirthDate. Setting one does not update the other, so the
        /// two can disagree if a caller sets only one.
        /// </summary>
        [DataMember]
        public short Age
        {
            get { return _ar_nl; }
            set { _ar_nl = value; }
        }
        [DataMember]
        public string EducationLevel
        {
            get { return _ar_whcd; }
            set { _ar_whcd = value; }
        }
        [DataMember]
        public string Nationality
        {
            get { return _ar_gj; }
            set { _ar_gj = value; }
        }
        [DataMember]
        public string Occupation
        {
            get { return _ar_zy; }
            set { _ar_zy = value; }
        }
        [DataMember]
        public string WorkStatus
        {
            get { return _ar_gz; }
            set { _ar_gz = value; }
        }
        [DataMember]
        public string WorkUnit
        {
            get { return _ar_gzdw; }
            set { _ar_gzdw = value; }
        }
        [DataMember]
        public string Ethnicity
        {
            get { return _ar_mz; }
            set { _ar_mz = value; }
        }
        /// <summary>
        /// Plain bool pass-through. Like the other flags, its serialized value is true or false and
        /// never absent.
        /// </summary>
        [DataMember]
        public bool HasHealthInsurance
        {
            get { return _ar_cqbzj; }
            set { _ar_cqbzj = value; }
        }
        [DataMember]
        public string ResidenceAreaId
        {
            get { return _ar_hk_dqid; }
            set { _ar_hk_dqid = value; }
        }
        [DataMember]
        public string ResidenceStreetId
        {
            get { return _ar_hk_arrdqid; }
            set { _ar_hk_arrdqid = value; }
        }
        [DataMember]
        public string ResidenceHouseholdName
        {
            get { return _ar_hk_dqfhmc; }
            set { _ar_hk_dqfhmc = value; }
        }
        [DataMember]
        public string HouseholdDetail
        {
            get { return _ar_hk_mx; }
            set { _ar_hk_mx = value; }
        }
        [DataMember]
        public string LifestyleNote
        {
            get { return _ar_xy; }
            set { _ar_xy = value; }
        }
        [DataMember]
        public string DrugAllergy
        {
            get { return _ar_yj; }
            set { _ar_yj = value; }
        }
        [DataMember]
        public string BodyCondition
        {
            get { return _ar_stqk; }
            set { _ar_stqk = value; }
        }
        /// <summary>
        /// Exposed under its raw field-style name, which is also its name in the serialized
        /// contract. Renaming it would change what clients receive.
        /// </summary>
        [DataMember]
        public string ar_aboxx
        {
            get { return _ar_aboxx; }
            set { _ar_aboxx = value; }
        }
        [DataMember]
        public string RhBloodType
        {
            get { return _ar_rhxx; }
            set { _ar_rhxx = value; }
        }
        [DataMember]
        public string FirstSymptomFlag
        {
            get { return _ycs_rshbz; }
            set { _ycs_rshbz = value; }
        }
        [DataMember]
        public string ExposureFactorNote
        {
            get { return _ycs_rsbfz; }
            set { _ycs_rsbfz = value; }
        }
        /// <summary>
        /// Another byte member exposed under its raw name. The value passes through unchanged, so
        /// its meaning rests entirely on the callers that set and read it.
        /// </summary>
        [DataMember]
        public byte ycs_xsesw
        {
            get { return _ycs_xsesw; }
            set { _ycs_xsesw = value; }
        }
        [DataMember]
        public string OtherExposure
        {
            get { return _ycs_qt; }
            set { _ycs_qt = value; }
        }
        [DataMember]
        public string ProgramStartTime
        {
            get { return _ysfy_kssj; }
            set { _ysfy_kssj = value; }
        }
        [DataMember]
        public string ProgramGuidance
        {
            get { return _ysfy_gl; }
            set { _ysfy_gl = value; }
        }
        [DataMember]
        public string DiseaseHistory
        {
            get { return _bs_jdqyc; }
            set { _bs_jdqyc = value; }
        }
        [DataMember]
        public string InfectionHistory
        {
            get { return _bs_yqbj; }
            set { _bs_yqbj = value; }
        }
        [DataMember]
        public string InfectionDetail
        {
            get { return _bs_yqfy; }
            set { _bs_yqfy = value; }
        }
        [DataMember]
        public string SurgeryHistory
        {
            get { return _bs_rsbfz; }
            set { _bs_rsbfz = value; }
        }
        [DataMember]
        public string TraumaHistory
        {
            get { return _bs_rshbz; }
            set { _bs_rshbz = value; }
        }
        /// <summary>
        /// Height and Weight are independent decimals. Assigning one does not touch any other
        /// member.
        /// </summary>
        [DataMember]
        public decimal Height
        {
            get { return _tgjc_sc; }
            set { _tgjc_sc = value; }
        }
        [DataMember]
        public decimal Weight
        {
            get { return _tgjc_yqtz; }
            set { _tgjc_yqtz = value; }
        }
        /// <summary>
        /// Stored as given. Nothing here derives it from Height and Weight, so changing either of
        /// those leaves this value as it was.
        /// </summary>
        [DataMember]
        public decimal BodyMassIndex
        {
            get { return _tgjc_bmi; }
            set { _tgjc_bmi = value; }
        }
        [DataMember]
        public decimal BodyFatRatio
        {
            get { return _tgjc_mbtz; }
            set { _tgjc_mbtz = value; }
        }
        [DataMember]
        public bool HasChronicDisease
        {
            get { return _mzjksc; }
            set { _mzjksc = value; }
        }
        [DataMember]
        public bool HivInfected
        {
            get { return _hivgzs; }
            set { _hivgzs = value; }
        }
        [DataMember]
        public bool HasTumorHistory
        {
            get { return _cqscgzs; }
            set { _cqscgzs = value; }
        }
        [DataMember]
        public bool HasHealthCounseling
        {
            get { return _ckmzjkjy; }
            set { _ckmzjkjy = value; }
        }
        [DataMember]
        public string DeathReason
        {
            get { return _sw_yz; }
            set { _sw_yz = value; }
        }
        /// <summary>
        /// A separate byte member next to the DeathReason string. The two are set independently,
        /// and neither setter touches the other.
        /// </summary>
        [DataMember]
        public byte DeathReasonCode
        {
            get { return _sw_yz2; }
            set { _sw_yz2 = value; }
        }
        [DataMember]
        public string DiagnosisReason
        {
            get { return _zzrc_yz; }
            set { _zzrc_yz = value; }
        }
        [DataMember]
        public byte DiagnosisCode
        {
            get { return _zzrc_yz2; }
            set { _zzrc_yz2 = value; }
        }
        [DataMember]
        public string DiagnosisSite
        {
            get { return _zzrc_dd; }
            set { _zzrc_dd = value; }
        }
        [DataMember]
        public string DiagnosisCategory
        {
            get { return _zzrc_ddfl; }
            set { _zzrc_ddfl = value; }
        }
        [DataMember]
        public string HospitalName
        {
            get { return _zzrc_yy; }
            set { _zzrc_yy = value; }
        }
        [DataMember]
        public string TreatmentMethod
        {
            get { return _zzrc_fs; }
            set { _zzrc_fs = value; }
        }
        /// <summary>
        /// Exposed under its raw field-style name, so that name is also the key in the serialized
        /// contract.
        /// </summary>
        [DataMember]
        public string zzrc_djdwid
        {
            get { return _zzrc_djdwid; }
            set { _zzrc_djdwid = value; }
        }
        [DataMember]
        public string RegisterUnitName
        {
            get { return _zzrc_djdwmc; }
            set { _zzrc_djdwmc = value; }
        }
        [DataMember]
        public string RegisterOperatorId
        {
            get { return _zzrc_djczyid; }
            set { _zzrc_djczyid = value; }
        }
        /// <summary>
        /// Reads and writes _zcrc_djczyxm; the contract name comes from this property, not from the
        /// field.
        /// </summary>
        [DataMember]
        public string RegisterOperatorName
        {
            get { return _zcrc_djczyxm; }
            set { _zcrc_djczyxm = value; }
        }
        [DataMember]
        public string ArchiveReason
        {
            get { return _ja_yy; }
            set { _ja_yy = value; }
        }
        [DataMember]
        public string ArchiveNote
        {
            get { return _ja_sm; }
            set { _ja_sm = value; }
        }
        /// <summary>
        /// Another member whose contract name is the raw field-style name rather than a descriptive
        /// one.
        /// </summary>
        [DataMember]
        public string ja_djdwid
        {
            get { return _ja_djdwid; }
            set { _ja_djdwid = value; }
        }
        [DataMember]
        public string ArchiveUnitName
        {
            get { return _ja_djdwmc; }
            set { _ja_djdwmc = value; }
        }
        [DataMember]
        public string ArchiveOperatorId
        {
            get { return _ja_djczyid; }
            set { _ja_djczyid = value; }
        }
        [DataMember]
        public string ArchiveOperatorName
        {
            get { return _ja_djczyxm; }
            set { _ja_djczyxm = value; }
        }
        /// <summary>
        /// A byte, so it holds 0 to 255. The setter applies no check on which of those values are
        /// meaningful.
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
        /// <summary>
        /// Typed as DateTime despite the name, so it serializes as a date value. It starts at the
        /// null-date marker until a caller assigns it.
        /// </summary>
        [DataMember]
        public DateTime VersionNumber
        {
            get { return _bbh; }
            set { _bbh = value; }
        }
        /// <summary>
        /// Uses a lowercase contract name, unlike most members. That matters to clients that match
        /// member names case-sensitively, as DataContractSerializer does.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #region "二维表获取的"
        /// <summary>
        /// The amounts in this region are independent decimals that start at
        /// DefaultValue.DefaultValueForDecimal. None is computed from another.
        /// </summary>
        [DataMember]
        public decimal ReceivableAmount
        {
            get { return _ysww; }
            set { _ysww = value; }
        }
        [DataMember]
        public decimal PersonalCharge
        {
            get { return _gpcl_qjjj; }
            set { _gpcl_qjjj = value; }
        }
        [DataMember]
        public decimal PersonalFundPayment
        {
            get { return _gpcl_qiajijj; }
            set { _gpcl_qiajijj = value; }
        }
        [DataMember]
        public decimal OutpatientPayment
        {
            get { return _gpcl_dcwj; }
            set { _gpcl_dcwj = value; }
        }
        [DataMember]
        public decimal ClinicTotal
        {
            get { return _gpcl_ckhj; }
            set { _gpcl_ckhj = value; }
        }
        [DataMember]
        public decimal InpatientPayment
        {
            get { return _gpcl_dcnj; }
            set { _gpcl_dcnj = value; }
        }
        /// <summary>
        /// TotalCharge is its own field and is not summed from PersonalCharge, OutpatientPayment,
        /// InpatientPayment or the other amounts. For example, setting OutpatientPayment to 30
        /// leaves TotalCharge at whatever was last assigned.
        /// </summary>
        [DataMember]
        public decimal TotalCharge
        {
            get { return _gpcl_hszj; }
            set { _gpcl_hszj = value; }
        }
        /// <summary>
        /// Period and method are free-text strings, not dates or codes, so no parsing happens when
        /// they are set.
        /// </summary>
        [DataMember]
        public string MedicationPeriod
        {
            get { return _gpcl_gpqx; }
            set { _gpcl_gpqx = value; }
        }
        [DataMember]
        public string MedicationMethod
        {
            get { return _gpcl_gpjx; }
            set { _gpcl_gpjx = value; }
        }
        /// <summary>
        /// Last member in source order. Since no Order is given, its serialized position follows
        /// alphabetical order rather than its place here.
        /// </summary>
        [DataMember]
        public string CheckupNote
        {
            get { return _ckjc_ts; }
            set { _ckjc_ts = value; }
        }
        #endregion    
    }
}
