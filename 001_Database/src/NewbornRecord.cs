/*
 * Carries one newborn's registration data as a flat serializable object: each private field starts
 * from an initializer and is read and written only through its own public property, and each
 * property is marked as a data member so a DataContractSerializer can move the record across a
 * process or tier boundary. No getter or setter does more than return or replace its field, so the
 * members share no state, need no call order and never check one value against another. Strings
 * and booleans start as string.Empty and false, while dates and numbers start from the
 * DefaultValue constants in eroStandComm, because value types cannot be null.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// With no Name or Namespace given, the contract name is the class name and its XML namespace
    /// is derived from the CLR namespace Database, so renaming the class or the namespace changes
    /// what peers must send and expect. Only members carrying DataMember are serialized; the
    /// private fields carry no attribute, so the serializer reaches the data only through the
    /// properties, and the property names, not the field names, become the element names.
    /// </summary>
    [DataContract()]
    public class NewbornRecord
    {
        /// <summary>
        /// These initializers run only when the object is built with new. DataContractSerializer
        /// creates instances without running constructors or field initializers, so after
        /// deserializing a payload that omits a member, that member holds default(T): null for a
        /// string, 0 for a number, false for a flag and default(DateTime) for a date, not the
        /// DefaultValue constants. Code that tests for an unset value on a deserialized record must
        /// allow for both forms.
        /// </summary>
        private String _yhid = string.Empty;
        private String _etid = string.Empty;
        private String _grid = string.Empty;
        private String _sjmc = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so this and every other date field starts from
        /// DefaultValue.DefaultValueForNullDate; on a record built with new, a date that was never
        /// assigned can be recognized only by an equality test against that same constant, not by a
        /// null test.
        /// </summary>
        private DateTime _sjsj = DefaultValue.DefaultValueForNullDate;
        private String _ycfid = string.Empty;
        private Boolean _fmdj = false;
        private DateTime _csrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The hour and minute of birth are kept as two Bytes apart from the DateTime in _csrq. The
        /// Byte type limits each to 0 to 255, and nothing in this class narrows that to a clock
        /// range, so 25 or 61 is stored unchanged.
        /// </summary>
        private Byte _cssj_s = DefaultValue.DefaultValueForByte;
        private Byte _cssj_f = DefaultValue.DefaultValueForByte;
        private String _cfts = string.Empty;
        private String _csqx = string.Empty;
        /// <summary>
        /// An Int16 holds -32768 to 32767; assigning an Int32 count to it needs an explicit cast.
        /// </summary>
        private Int16 _ts = DefaultValue.DefaultValueForInt16;
        private String _xm = string.Empty;
        private String _xb = string.Empty;
        private String _gj = string.Empty;
        private String _mz = string.Empty;
        private String _cxfl = string.Empty;
        private String _hkfl = string.Empty;
        /// <summary>
        /// This and the other Byte codes in the class (_yz2, _yc, _cc, _zt) have no enum or lookup
        /// attached here, so any value from 0 to 255 is accepted and serialized as a bare number.
        /// </summary>
        private Byte _hkfl_yf = DefaultValue.DefaultValueForByte;
        private String _hjfl = string.Empty;
        private String _jzfl = string.Empty;
        private String _cjfl = string.Empty;
        private Boolean _lddl = false;
        private String _yz = string.Empty;
        private Byte _yz2 = DefaultValue.DefaultValueForByte;
        private Byte _yc = DefaultValue.DefaultValueForByte;
        private Byte _cc = DefaultValue.DefaultValueForByte;
        private String _xx = string.Empty;
        private String _xx_rh = string.Empty;
        /// <summary>
        /// Length and weight are Decimals paired with method strings (_sc_fs, _tz_fs); the class
        /// does not link a number to its method, so setting one leaves the other as it was.
        /// </summary>
        private Decimal _sc = DefaultValue.DefaultValueForDecimal;
        private String _sc_fs = string.Empty;
        private Decimal _tz = DefaultValue.DefaultValueForDecimal;
        private String _tz_fs = string.Empty;
        /// <summary>
        /// The three score Bytes are independent of each other; no member fills a later score from
        /// an earlier one or applies a range check.
        /// </summary>
        private Byte _aspf_cs = DefaultValue.DefaultValueForByte;
        private Byte _aspf_ch5 = DefaultValue.DefaultValueForByte;
        private Byte _aspf_ch10 = DefaultValue.DefaultValueForByte;
        private String _zx = string.Empty;
        private String _fmfs = string.Empty;
        private String _csjj = string.Empty;
        private String _xsezd = string.Empty;
        private String _psf = string.Empty;
        private Boolean _qxe = false;
        private Boolean _xsebfz = false;
        private String _zg = string.Empty;
        /// <summary>
        /// This flag is independent of the death place, cause and time strings after it; setting it
        /// to false does not clear them, and setting it to true does not require them.
        /// </summary>
        private Boolean _zg_sw = false;
        private String _zg_swdd = string.Empty;
        private String _zg_swyy = string.Empty;
        /// <summary>
        /// The time of death is held as three strings, unlike the Byte hour and minute of birth, so
        /// no parsing or range check happens here and any text, including null, can be stored.
        /// </summary>
        private String _zg_swsj = string.Empty;
        private String _zg_swsj_s = string.Empty;
        private String _zg_swsj_f = string.Empty;
        private String _jhr = string.Empty;
        private String _jhr_gx = string.Empty;
        private String _mq_xm = string.Empty;
        private Decimal _mq_sg = DefaultValue.DefaultValueForDecimal;
        private DateTime _mq_csrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Ages sit beside birth dates (_mq_csrq, _fq_csrq) and are not computed from them, so the
        /// two can disagree. The mother's age is a Byte while the father's is an Int32: moving a
        /// father-age value of 300 into MotherAge needs an explicit cast, which in an unchecked
        /// context keeps only the low byte and yields 300 - 256 = 44.
        /// </summary>
        private Byte _mq_nl = DefaultValue.DefaultValueForByte;
        private String _fq_xm = string.Empty;
        private Decimal _fq_sg = DefaultValue.DefaultValueForDecimal;
        private DateTime _fq_csrq = DefaultValue.DefaultValueForNullDate;
        private Int32 _fq_nl = DefaultValue.DefaultValueForInt;
        private String _lxdh = string.Empty;
        private String _lxdh_mq = string.Empty;
        private String _lxdh_fq = string.Empty;
        /// <summary>
        /// Each address group (household, family residence, workplace) keeps a region id, a list of
        /// ids packed into one string and a region name, and the first two add a detail line. The
        /// list is a plain String that is neither split nor checked here, and nothing keeps the id,
        /// list and name of a group in step.
        /// </summary>
        private String _hkdz_dqid = string.Empty;
        private String _hkdz_arrdqid = string.Empty;
        private String _hkdz_dqfhmc = string.Empty;
        private String _hkdz_mx = string.Empty;
        private String _jtzz_dqid = string.Empty;
        private String _jtzz_arrdqid = string.Empty;
        private String _jtzz_dqfhmc = string.Empty;
        private String _jtzz_mx = string.Empty;
        private String _gsd_dqid = string.Empty;
        private String _gsd_arrdqid = string.Empty;
        private String _gsd_dqfhmc = string.Empty;
        /// <summary>
        /// The work unit id and name are separate strings; the name is not looked up from the id.
        /// </summary>
        private String _gsdwid = string.Empty;
        private String _gsdwmc = string.Empty;
        private String _csqk = string.Empty;
        /// <summary>
        /// The normal-condition flag and the detail text in _csqk are set independently; a true
        /// flag does not empty the text.
        /// </summary>
        private Boolean _csqk_zc = false;
        private DateTime _csqk_ycq = DefaultValue.DefaultValueForNullDate;
        private Boolean _jzs = false;
        private String _jzs_sm = string.Empty;
        private String _jzs_qt = string.Empty;
        private String _jzs_hzgx = string.Empty;
        private Boolean _gms = false;
        private String _gms_sm = string.Empty;
        private Boolean _xsesc = false;
        private String _xsesc_sm = string.Empty;
        /// <summary>
        /// Hospital ids and names are stored side by side (_jsyyid with _jsyy, _ebyyid with _ebyy);
        /// the class does not derive a name from its id, so a caller changing one must change the
        /// other.
        /// </summary>
        private String _jsyyid = string.Empty;
        private String _jsjgfl = string.Empty;
        private String _jsyy = string.Empty;
        private String _jsys = string.Empty;
        private String _jsys_zc = string.Empty;
        private String _jsys_lx = string.Empty;
        private String _ebyyid = string.Empty;
        private String _ebyy = string.Empty;
        /// <summary>
        /// The child's identity document, like those of the mother, father and guardian further
        /// down, is a type string and a number string with no format or checksum validation here.
        /// </summary>
        private String _sfz_lx = string.Empty;
        private String _sfz_hm = string.Empty;
        private String _cszm_bh = string.Empty;
        private Boolean _ygjz = false;
        private String _kjm = string.Empty;
        private String _yq_hb = string.Empty;
        private String _yq_gw = string.Empty;
        private String _yq_gwys = string.Empty;
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private String _dwid = string.Empty;
        /// <summary>
        /// Creation, update and deletion each get a date and operator fields, the update group
        /// carrying only an operator name; none of them is filled automatically, so whoever saves
        /// or deletes a record must set them.
        /// </summary>
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private String _cjczyid = string.Empty;
        private String _cjczyxm = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private String _gxczyxm = string.Empty;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private String _scczyid = string.Empty;
        private String _scczyxm = string.Empty;
        private String _jqid = string.Empty;
        /// <summary>
        /// Nothing in the class touches _last_modified when another field changes, so any logic
        /// that relies on it to detect edits must assign it explicitly.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private Boolean _tb_ysc = false;
        private String _cjjqid = string.Empty;
        /// <summary>
        /// _scsc, _ysc and _tb_ysc are three separate flags, and none of them is tied to _scrq;
        /// changing one leaves the others untouched.
        /// </summary>
        private Boolean _scsc = false;
        private Boolean _ysc = false;
        private String _ptbs = string.Empty;
        private String _ptbs_hm = string.Empty;
        private String _jkda_bh = string.Empty;
        /// <summary>
        /// These three flags default to false, which is also what they become when a deserialized
        /// payload omits them, so an absent flag and an explicit false cannot be told apart.
        /// </summary>
        private Boolean _jw_jkda_ysc = false;
        private Boolean _jw_etda_ysc = false;
        private Boolean _jw_etfs_ysc = false;
        private Boolean _only_tz = false;
        private Boolean _lh = false;
        private String _grdm = string.Empty;
        private String _mq_sfz_lx = string.Empty;
        private String _mq_sfz_hm = string.Empty;
        private String _fq_sfz_lx = string.Empty;
        private String _fq_sfz_hm = string.Empty;
        private String _jhr_sfz_lx = string.Empty;
        private String _jhr_sfz_hm = string.Empty;


        /// <summary>
        /// Every property from here on follows this shape: a DataMember with no Order, Name or
        /// IsRequired, so it is written under its property name, members are emitted in
        /// alphabetical order rather than declaration order, and a payload that omits it still
        /// deserializes.
        /// </summary>
        [DataMember()]
        public String UserId
        {
            get { return _yhid; }
            // The setter stores the reference as given, with no trimming or null check, so
            // assigning null replaces the string.Empty default; readers of any string property in
            // this class may therefore see null.
            set { _yhid = value; }
        }

        [DataMember()]
        public String ChildId
        {
            get { return _etid; }
            set { _etid = value; }
        }

        [DataMember()]
        public String PersonId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        [DataMember()]
        public String RecordName
        {
            get { return _sjmc; }
            set { _sjmc = value; }
        }

        /// <summary>
        /// DateTime is a struct, so the getter hands back a copy; changing the returned value does
        /// not alter the record until it is assigned back.
        /// </summary>
        [DataMember()]
        public DateTime RecordTime
        {
            get { return _sjsj; }
            set { _sjsj = value; }
        }

        [DataMember()]
        public String PregnancyFileId
        {
            get { return _ycfid; }
            set { _ycfid = value; }
        }

        [DataMember()]
        public Boolean IsDeliveryRegistered
        {
            get { return _fmdj; }
            set { _fmdj = value; }
        }

        [DataMember()]
        public DateTime BirthDate
        {
            get { return _csrq; }
            set { _csrq = value; }
        }

        /// <summary>
        /// The class never combines this with BirthMinute and BirthDate; a caller doing so might
        /// compute BirthDate.Date.AddHours(BirthHour).AddMinutes(BirthMinute), which for 14 and 30
        /// gives 14:30 on the birth day.
        /// </summary>
        [DataMember()]
        public Byte BirthHour
        {
            get { return _cssj_s; }
            set { _cssj_s = value; }
        }

        [DataMember()]
        public Byte BirthMinute
        {
            get { return _cssj_f; }
            set { _cssj_f = value; }
        }

        [DataMember()]
        public String DeliveryHistory
        {
            get { return _cfts; }
            set { _cfts = value; }
        }

        [DataMember()]
        public String BirthStatus
        {
            get { return _csqx; }
            set { _csqx = value; }
        }

        /// <summary>
        /// Stored and serialized as an Int16 exactly as given; zero and negative values are not
        /// rejected.
        /// </summary>
        [DataMember()]
        public Int16 FetusCount
        {
            get { return _ts; }
            set { _ts = value; }
        }

        [DataMember()]
        public String Name
        {
            get { return _xm; }
            set { _xm = value; }
        }

        [DataMember()]
        public String Gender
        {
            get { return _xb; }
            set { _xb = value; }
        }

        [DataMember()]
        public String Nationality
        {
            get { return _gj; }
            set { _gj = value; }
        }

        [DataMember()]
        public String Ethnicity
        {
            get { return _mz; }
            set { _mz = value; }
        }

        [DataMember()]
        public String UrbanRuralCategory
        {
            get { return _cxfl; }
            set { _cxfl = value; }
        }

        [DataMember()]
        public String HouseholdType
        {
            get { return _hkfl; }
            set { _hkfl = value; }
        }

        [DataMember()]
        public Byte HouseholdChangeReason
        {
            get { return _hkfl_yf; }
            set { _hkfl_yf = value; }
        }

        [DataMember()]
        public String HouseholdRegistrationCategory
        {
            get { return _hjfl; }
            set { _hjfl = value; }
        }

        [DataMember()]
        public String ResidenceType
        {
            get { return _jzfl; }
            set { _jzfl = value; }
        }

        [DataMember()]
        public String DeliveryPlaceCategory
        {
            get { return _cjfl; }
            set { _cjfl = value; }
        }

        [DataMember()]
        public Boolean IsMigrant
        {
            get { return _lddl; }
            set { _lddl = value; }
        }

        [DataMember()]
        public String PostalCode
        {
            get { return _yz; }
            set { _yz = value; }
        }

        [DataMember()]
        public Byte PostalCodeSecondary
        {
            get { return _yz2; }
            set { _yz2 = value; }
        }

        [DataMember()]
        public Byte ExceptionCode
        {
            get { return _yc; }
            set { _yc = value; }
        }

        [DataMember()]
        public Byte ConditionCode
        {
            get { return _cc; }
            set { _cc = value; }
        }

        [DataMember()]
        public String Address
        {
            get { return _xx; }
            set { _xx = value; }
        }

        [DataMember()]
        public String RegisteredAddress
        {
            get { return _xx_rh; }
            set { _xx_rh = value; }
        }

        /// <summary>
        /// Decimal keeps the exact digits assigned, so 50.5 stays 50.5 with no binary rounding on
        /// the way through the serializer.
        /// </summary>
        [DataMember()]
        public Decimal BodyLength
        {
            get { return _sc; }
            set { _sc = value; }
        }

        [DataMember()]
        public String BodyLengthMethod
        {
            get { return _sc_fs; }
            set { _sc_fs = value; }
        }

        [DataMember()]
        public Decimal BodyWeight
        {
            get { return _tz; }
            set { _tz = value; }
        }

        [DataMember()]
        public String BodyWeightMethod
        {
            get { return _tz_fs; }
            set { _tz_fs = value; }
        }

        /// <summary>
        /// Any Byte is accepted, with no check against the other two scores or against a scale
        /// maximum.
        /// </summary>
        [DataMember()]
        public Byte ApgarScoreOneMinute
        {
            get { return _aspf_cs; }
            set { _aspf_cs = value; }
        }

        [DataMember()]
        public Byte ApgarScoreFiveMinutes
        {
            get { return _aspf_ch5; }
            set { _aspf_ch5 = value; }
        }

        [DataMember()]
        public Byte ApgarScoreTenMinutes
        {
            get { return _aspf_ch10; }
            set { _aspf_ch10 = value; }
        }

        [DataMember()]
        public String SpecialtyCode
        {
            get { return _zx; }
            set { _zx = value; }
        }

        [DataMember()]
        public String DeliveryMethod
        {
            get { return _fmfs; }
            set { _fmfs = value; }
        }

        [DataMember()]
        public String BirthOutcome
        {
            get { return _csjj; }
            set { _csjj = value; }
        }

        [DataMember()]
        public String NewbornDiagnosis
        {
            get { return _xsezd; }
            set { _xsezd = value; }
        }

        [DataMember()]
        public String ScreeningResult
        {
            get { return _psf; }
            set { _psf = value; }
        }

        [DataMember()]
        public Boolean HasDefect
        {
            get { return _qxe; }
            set { _qxe = value; }
        }

        [DataMember()]
        public Boolean NewbornFollowUpRequired
        {
            get { return _xsebfz; }
            set { _xsebfz = value; }
        }

        [DataMember()]
        public String Outcome
        {
            get { return _zg; }
            set { _zg = value; }
        }

        /// <summary>
        /// Reading this flag does not consult DeathPlace, DeathCause or DeathTime; a record can
        /// report false while those strings are non-empty.
        /// </summary>
        [DataMember()]
        public Boolean IsDeceased
        {
            get { return _zg_sw; }
            set { _zg_sw = value; }
        }

        [DataMember()]
        public String DeathPlace
        {
            get { return _zg_swdd; }
            set { _zg_swdd = value; }
        }

        [DataMember()]
        public String DeathCause
        {
            get { return _zg_swyy; }
            set { _zg_swyy = value; }
        }

        [DataMember()]
        public String DeathTime
        {
            get { return _zg_swsj; }
            set { _zg_swsj = value; }
        }

        [DataMember()]
        public String DeathHour
        {
            get { return _zg_swsj_s; }
            set { _zg_swsj_s = value; }
        }

        [DataMember()]
        public String DeathMinute
        {
            get { return _zg_swsj_f; }
            set { _zg_swsj_f = value; }
        }

        [DataMember()]
        public String Guardian
        {
            get { return _jhr; }
            set { _jhr = value; }
        }

        [DataMember()]
        public String GuardianRelationship
        {
            get { return _jhr_gx; }
            set { _jhr_gx = value; }
        }

        [DataMember()]
        public String MotherName
        {
            get { return _mq_xm; }
            set { _mq_xm = value; }
        }

        [DataMember()]
        public Decimal MotherHeight
        {
            get { return _mq_sg; }
            set { _mq_sg = value; }
        }

        [DataMember()]
        public DateTime MotherBirthDate
        {
            get { return _mq_csrq; }
            set { _mq_csrq = value; }
        }

        /// <summary>
        /// Not derived from MotherBirthDate, and limited by the Byte type to 0 to 255.
        /// </summary>
        [DataMember()]
        public Byte MotherAge
        {
            get { return _mq_nl; }
            set { _mq_nl = value; }
        }

        [DataMember()]
        public String FatherName
        {
            get { return _fq_xm; }
            set { _fq_xm = value; }
        }

        [DataMember()]
        public Decimal FatherHeight
        {
            get { return _fq_sg; }
            set { _fq_sg = value; }
        }

        [DataMember()]
        public DateTime FatherBirthDate
        {
            get { return _fq_csrq; }
            set { _fq_csrq = value; }
        }

        [DataMember()]
        public Int32 FatherAge
        {
            get { return _fq_nl; }
            set { _fq_nl = value; }
        }

        [DataMember()]
        public String ContactPhone
        {
            get { return _lxdh; }
            set { _lxdh = value; }
        }

        [DataMember()]
        public String MotherContactPhone
        {
            get { return _lxdh_mq; }
            set { _lxdh_mq = value; }
        }

        [DataMember()]
        public String FatherContactPhone
        {
            get { return _lxdh_fq; }
            set { _lxdh_fq = value; }
        }

        [DataMember()]
        public String HouseholdRegionId
        {
            get { return _hkdz_dqid; }
            set { _hkdz_dqid = value; }
        }

        /// <summary>
        /// Returned as one String exactly as stored; turning it into separate ids is not done here.
        /// </summary>
        [DataMember()]
        public String HouseholdRegionIdList
        {
            get { return _hkdz_arrdqid; }
            set { _hkdz_arrdqid = value; }
        }

        [DataMember()]
        public String HouseholdRegionName
        {
            get { return _hkdz_dqfhmc; }
            set { _hkdz_dqfhmc = value; }
        }

        [DataMember()]
        public String HouseholdDetailAddress
        {
            get { return _hkdz_mx; }
            set { _hkdz_mx = value; }
        }

        [DataMember()]
        public String FamilyResidenceRegionId
        {
            get { return _jtzz_dqid; }
            set { _jtzz_dqid = value; }
        }

        [DataMember()]
        public String FamilyResidenceRegionIdList
        {
            get { return _jtzz_arrdqid; }
            set { _jtzz_arrdqid = value; }
        }

        [DataMember()]
        public String FamilyResidenceRegionName
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value; }
        }

        [DataMember()]
        public String FamilyResidenceDetail
        {
            get { return _jtzz_mx; }
            set { _jtzz_mx = value; }
        }

        [DataMember()]
        public String WorkplaceRegionId
        {
            get { return _gsd_dqid; }
            set { _gsd_dqid = value; }
        }

        [DataMember()]
        public String WorkplaceRegionIdList
        {
            get { return _gsd_arrdqid; }
            set { _gsd_arrdqid = value; }
        }

        [DataMember()]
        public String WorkplaceRegionName
        {
            get { return _gsd_dqfhmc; }
            set { _gsd_dqfhmc = value; }
        }

        [DataMember()]
        public String WorkUnitId
        {
            get { return _gsdwid; }
            set { _gsdwid = value; }
        }

        [DataMember()]
        public String WorkUnitName
        {
            get { return _gsdwmc; }
            set { _gsdwmc = value; }
        }

        [DataMember()]
        public String BirthConditionDetail
        {
            get { return _csqk; }
            set { _csqk = value; }
        }

        [DataMember()]
        public Boolean IsBirthConditionNormal
        {
            get { return _csqk_zc; }
            set { _csqk_zc = value; }
        }

        /// <summary>
        /// Starts from DefaultValue.DefaultValueForNullDate like the other dates, and is not
        /// compared with BirthDate anywhere in this class.
        /// </summary>
        [DataMember()]
        public DateTime ExpectedDueDate
        {
            get { return _csqk_ycq; }
            set { _csqk_ycq = value; }
        }

        [DataMember()]
        public Boolean HasFamilyHistory
        {
            get { return _jzs; }
            set { _jzs = value; }
        }

        [DataMember()]
        public String FamilyHistoryDescription
        {
            get { return _jzs_sm; }
            set { _jzs_sm = value; }
        }

        [DataMember()]
        public String FamilyHistoryOther
        {
            get { return _jzs_qt; }
            set { _jzs_qt = value; }
        }

        [DataMember()]
        public String FamilyHistoryRelationship
        {
            get { return _jzs_hzgx; }
            set { _jzs_hzgx = value; }
        }

        [DataMember()]
        public Boolean HasAllergy
        {
            get { return _gms; }
            set { _gms = value; }
        }

        [DataMember()]
        public String AllergyDescription
        {
            get { return _gms_sm; }
            set { _gms_sm = value; }
        }

        /// <summary>
        /// This and xsesc_sm keep their field-style names, which are also their element names on
        /// the wire, so renaming either changes the contract; the flag and its text are set
        /// independently.
        /// </summary>
        [DataMember()]
        public Boolean xsesc
        {
            get { return _xsesc; }
            set { _xsesc = value; }
        }

        [DataMember()]
        public String xsesc_sm
        {
            get { return _xsesc_sm; }
            set { _xsesc_sm = value; }
        }

        [DataMember()]
        public String DeliveryHospitalId
        {
            get { return _jsyyid; }
            set { _jsyyid = value; }
        }

        [DataMember()]
        public String DeliveryInstitutionCategory
        {
            get { return _jsjgfl; }
            set { _jsjgfl = value; }
        }

        [DataMember()]
        public String DeliveryHospital
        {
            get { return _jsyy; }
            set { _jsyy = value; }
        }

        [DataMember()]
        public String DeliveryDoctor
        {
            get { return _jsys; }
            set { _jsys = value; }
        }

        /// <summary>
        /// Like jsys_lx below, a String exposed under its field-style name, which travels unchanged
        /// as the element name.
        /// </summary>
        [DataMember()]
        public String jsys_zc
        {
            get { return _jsys_zc; }
            set { _jsys_zc = value; }
        }

        [DataMember()]
        public String jsys_lx
        {
            get { return _jsys_lx; }
            set { _jsys_lx = value; }
        }

        [DataMember()]
        public String ChildCareHospitalId
        {
            get { return _ebyyid; }
            set { _ebyyid = value; }
        }

        [DataMember()]
        public String ChildCareHospital
        {
            get { return _ebyy; }
            set { _ebyy = value; }
        }

        [DataMember()]
        public String IdCardType
        {
            get { return _sfz_lx; }
            set { _sfz_lx = value; }
        }

        [DataMember()]
        public String IdCardNumber
        {
            get { return _sfz_hm; }
            set { _sfz_hm = value; }
        }

        [DataMember()]
        public String BirthCertificateNumber
        {
            get { return _cszm_bh; }
            set { _cszm_bh = value; }
        }

        [DataMember()]
        public Boolean IsRegistrationConfirmed
        {
            get { return _ygjz; }
            set { _ygjz = value; }
        }

        [DataMember()]
        public String BcgVaccineInfo
        {
            get { return _kjm; }
            set { _kjm = value; }
        }

        [DataMember()]
        public String VaccineHepatitisB
        {
            get { return _yq_hb; }
            set { _yq_hb = value; }
        }

        [DataMember()]
        public String VaccineGwCode
        {
            get { return _yq_gw; }
            set { _yq_gw = value; }
        }

        [DataMember()]
        public String VaccineGwysCode
        {
            get { return _yq_gwys; }
            set { _yq_gwys = value; }
        }

        /// <summary>
        /// A raw Byte with no enum; any value from 0 to 255 is accepted and serialized as a number.
        /// </summary>
        [DataMember()]
        public Byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember()]
        public String UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        [DataMember()]
        public DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value; }
        }

        [DataMember()]
        public String CreatedByUserId
        {
            get { return _cjczyid; }
            set { _cjczyid = value; }
        }

        [DataMember()]
        public String CreatedByUserName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }

        [DataMember()]
        public DateTime UpdatedDate
        {
            get { return _gxrq; }
            set { _gxrq = value; }
        }

        [DataMember()]
        public String UpdatedByUserName
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
        }

        [DataMember()]
        public DateTime DeletedDate
        {
            get { return _scrq; }
            set { _scrq = value; }
        }

        [DataMember()]
        public String DeletedByUserId
        {
            get { return _scczyid; }
            set { _scczyid = value; }
        }

        [DataMember()]
        public String DeletedByUserName
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }

        [DataMember()]
        public String ClientId
        {
            get { return _jqid; }
            set { _jqid = value; }
        }

        /// <summary>
        /// Its name matches the field, so the element on the wire is last_modified; no setter
        /// elsewhere in the class updates it.
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        [DataMember()]
        public Boolean IsSyncDeleted
        {
            get { return _tb_ysc; }
            set { _tb_ysc = value; }
        }

        [DataMember()]
        public String CreatedClientId
        {
            get { return _cjjqid; }
            set { _cjjqid = value; }
        }

        [DataMember()]
        public Boolean IsDeleteMarked
        {
            get { return _scsc; }
            set { _scsc = value; }
        }

        /// <summary>
        /// IsDeleted, IsDeleteMarked and IsSyncDeleted are unrelated here; setting one neither sets
        /// the others nor fills DeletedDate or the deleting operator.
        /// </summary>
        [DataMember()]
        public Boolean IsDeleted
        {
            get { return _ysc; }
            set { _ysc = value; }
        }

        [DataMember()]
        public String ReportIdentifier
        {
            get { return _ptbs; }
            set { _ptbs = value; }
        }

        [DataMember()]
        public String ReportIdentifierNumber
        {
            get { return _ptbs_hm; }
            set { _ptbs_hm = value; }
        }

        [DataMember()]
        public String HealthRecordNumber
        {
            get { return _jkda_bh; }
            set { _jkda_bh = value; }
        }

        [DataMember()]
        public Boolean IsHealthRecordDeleted
        {
            get { return _jw_jkda_ysc; }
            set { _jw_jkda_ysc = value; }
        }

        [DataMember()]
        public Boolean IsChildFileDeleted
        {
            get { return _jw_etda_ysc; }
            set { _jw_etda_ysc = value; }
        }

        /// <summary>
        /// Keeps its field-style name as the wire name, as only_tz below does; an omitted member
        /// deserializes to false, the same value the initializer gives.
        /// </summary>
        [DataMember()]
        public Boolean jw_etfs_ysc
        {
            get { return _jw_etfs_ysc; }
            set { _jw_etfs_ysc = value; }
        }

        /// <summary>
        /// A plain flag with no effect on any other member; setting it does not clear or lock the
        /// weight or other fields.
        /// </summary>
        [DataMember()]
        public Boolean only_tz
        {
            get { return _only_tz; }
            set { _only_tz = value; }
        }

        [DataMember()]
        public Boolean IsLinked
        {
            get { return _lh; }
            set { _lh = value; }
        }

        [DataMember()]
        public String PersonCode
        {
            get { return _grdm; }
            set { _grdm = value; }
        }

        [DataMember()]
        public String MotherIdCardType
        {
            get { return _mq_sfz_lx; }
            set { _mq_sfz_lx = value; }
        }

        [DataMember()]
        public String MotherIdCardNumber
        {
            get { return _mq_sfz_hm; }
            set { _mq_sfz_hm = value; }
        }

        [DataMember()]
        public String FatherIdCardType
        {
            get { return _fq_sfz_lx; }
            set { _fq_sfz_lx = value; }
        }

        [DataMember()]
        public String FatherIdCardNumber
        {
            get { return _fq_sfz_hm; }
            set { _fq_sfz_hm = value; }
        }

        [DataMember()]
        public String GuardianIdCardType
        {
            get { return _jhr_sfz_lx; }
            set { _jhr_sfz_lx = value; }
        }

        /// <summary>
        /// The guardian, mother and father each have a type and number pair of strings; no member
        /// checks that a number comes with a type, so either may be empty while the other is set.
        /// </summary>
        [DataMember()]
        public String GuardianIdCardNumber
        {
            get { return _jhr_sfz_hm; }
            set { _jhr_sfz_hm = value; }
        }

    }
}
