/*
 * Carries one person-level record as a data contract. Sixty-five private fields hold the values,
 * and each is exposed through a [DataMember] property with a plain getter and setter, so
 * DataContractSerializer reads and writes the record only through those properties. No member
 * validates, converts or derives anything, and every property returns exactly what was last
 * assigned. The fields mix identifiers and free text (strings), dates, a few numeric codes and a
 * long run of bool flags. Each field gets a starting value from string.Empty, false or a
 * DefaultValue constant, so a newly constructed instance holds no null strings.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// DataContractSerializer creates instances without running constructors or field initializers.
    /// A member missing from an incoming payload is therefore left at its CLR default (null, false,
    /// 0 or DateTime.MinValue), not at the starting values assigned below.
    /// </summary>
    [DataContract]
    public class PersonRecord2
    {
        /// <summary>
        /// Identifier strings start as string.Empty rather than null, so a record built in code can
        /// have string methods called on unset ids. The setters still accept null, so that holds
        /// only until something assigns null.
        /// </summary>
        private string _yhid = string.Empty;
        private string _etid = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so an unset date is held as
        /// DefaultValue.DefaultValueForNullDate. Code that tests whether a date was supplied has to
        /// compare against that same constant, and must also expect DateTime.MinValue on
        /// deserialized records.
        /// </summary>
        private DateTime _lrglrq = DefaultValue.DefaultValueForNullDate;
        private string _lrgldwmc = string.Empty;
        /// <summary>
        /// Seeded from DefaultValue.DefaultValueForInt rather than a literal, so a check for an
        /// unset number needs to use that constant too.
        /// </summary>
        private int _bh = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// From here through _xs_qt runs an unbroken block of bool flags, all defaulting to false.
        /// A flag that was never set reads the same as one explicitly cleared, so consumers cannot
        /// tell the two apart.
        /// </summary>
        private bool _xm = false;
        private bool _xb = false;
        private bool _csrq = false;
        private bool _fq_xm = false;
        private bool _mq_xm = false;
        private bool _lxdh = false;
        private bool _jtzz_dqid = false;
        private bool _jtzz_dqfhmc = false;
        private bool _jtzz_mx = false;
        private bool _cxfl = false;
        private bool _tz = false;
        private bool _sc = false;
        private bool _csqx = false;
        private bool _xsepsf = false;
        private bool _zg_etsw = false;
        private bool _zg_swrq = false;
        private bool _zg_xsesw = false;
        private bool _zg_xsesw_7t = false;
        private bool _xs_bbtnz = false;
        private bool _xs_jd = false;
        private bool _xs_tlsc = false;
        private bool _xs_qt = false;
        /// <summary>
        /// A date placed inside the flag block; it follows the same unset-date convention as
        /// _lrglrq.
        /// </summary>
        private DateTime _jkda_jdrq = DefaultValue.DefaultValueForNullDate;
        private bool _jkdabh = false;
        private string _xsefs = string.Empty;
        private string _lywyfs = string.Empty;
        private int _nf = DefaultValue.DefaultValueForInt;
        private string _dwid = string.Empty;
        /// <summary>
        /// Byte, so only 0 to 255 fit; an int assigned through an explicit cast wraps in unchecked
        /// code, for example 300 becomes 44.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// _ja and _zc each pair with a date and a reason string further down (_jarq/_jayy and
        /// _zcrq/_zcyy). No setter keeps a flag and its date in step, so setting one leaves the
        /// other untouched.
        /// </summary>
        private bool _ja = false;
        private bool _zc = false;
        private string _bz = string.Empty;
        private DateTime _jarq = DefaultValue.DefaultValueForNullDate;
        private string _jayy = string.Empty;
        private DateTime _zcrq = DefaultValue.DefaultValueForNullDate;
        private string _zcyy = string.Empty;
        private string _gsdwid = string.Empty;
        private bool _hc = false;
        private string _lydm = string.Empty;
        private string _ly = string.Empty;
        /// <summary>
        /// _scrq, _scczyxm and _scyy are stored independently of _zt, and changing any one of them
        /// changes nothing else.
        /// </summary>
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyxm = string.Empty;
        private string _scyy = string.Empty;
        /// <summary>
        /// Four parallel strings sharing the tj_ prefix, each surfaced through its own StatCode
        /// property with no shared logic.
        /// </summary>
        private string _tj_ybb = string.Empty;
        private string _tj_jdbb = string.Empty;
        private string _tj_bnbb = string.Empty;
        private string _tj_nbb = string.Empty;
        /// <summary>
        /// _sd, _sdczyid, _sdczyjb and _sdsj are exposed as IsSealed, SealedById, SealedLevel and
        /// SealedDate. The class does not require them to be filled together, so a record can carry
        /// the flag without an id or date.
        /// </summary>
        private bool _sd = false;
        private string _sdczyid = string.Empty;
        /// <summary>
        /// Byte level, range 0 to 255, seeded from DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _sdczyjb = DefaultValue.DefaultValueForByte;
        private DateTime _sdsj = DefaultValue.DefaultValueForNullDate;
        private bool _bxian = false;
        private string _hklb = string.Empty;
        private string _hkdz_dqid = string.Empty;
        private string _hkdz_dqfhmc = string.Empty;
        private string _hkdz_mx = string.Empty;
        /// <summary>
        /// _jsczyid and _jssj pair an id with a timestamp, but neither setter touches the other.
        /// </summary>
        private string _jsczyid = string.Empty;
        private DateTime _jssj = DefaultValue.DefaultValueForNullDate;
        private bool _lset = false;
        private string _zrys = string.Empty;
        /// <summary>
        /// The DataMember gives no Name, so the property name UserId, not the field name, becomes
        /// the serialized element name. Renaming this or any other property here changes the
        /// contract for anything exchanging these records.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string EntryId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        [DataMember]
        public DateTime EntryDate
        {
            get { return _lrglrq; }
            set { _lrglrq = value; }
        }
        [DataMember]
        public string EntryUnitName
        {
            get { return _lrgldwmc; }
            set { _lrgldwmc = value; }
        }
        [DataMember]
        public int Number
        {
            get { return _bh; }
            set { _bh = value; }
        }
        /// <summary>
        /// HasName through HasHealthFileNumber only expose stored bools. They hold whatever the
        /// caller assigns and are never computed from the record's other fields.
        /// </summary>
        [DataMember]
        public bool HasName
        {
            get { return _xm; }
            set { _xm = value; }
        }
        [DataMember]
        public bool HasGender
        {
            get { return _xb; }
            set { _xb = value; }
        }
        [DataMember]
        public bool HasBirthDate
        {
            get { return _csrq; }
            set { _csrq = value; }
        }
        [DataMember]
        public bool HasFatherName
        {
            get { return _fq_xm; }
            set { _fq_xm = value; }
        }
        [DataMember]
        public bool HasMotherName
        {
            get { return _mq_xm; }
            set { _mq_xm = value; }
        }
        [DataMember]
        public bool HasPhone
        {
            get { return _lxdh; }
            set { _lxdh = value; }
        }
        [DataMember]
        public bool HasHomeRegionId
        {
            get { return _jtzz_dqid; }
            set { _jtzz_dqid = value; }
        }
        [DataMember]
        public bool HasHomeRegionName
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value; }
        }
        [DataMember]
        public bool HasHomeAddress
        {
            get { return _jtzz_mx; }
            set { _jtzz_mx = value; }
        }
        [DataMember]
        public bool HasDivisionFlag
        {
            get { return _cxfl; }
            set { _cxfl = value; }
        }
        [DataMember]
        public bool HasTreatment
        {
            get { return _tz; }
            set { _tz = value; }
        }
        [DataMember]
        public bool HasSurgery
        {
            get { return _sc; }
            set { _sc = value; }
        }
        [DataMember]
        public bool HasBirthPermit
        {
            get { return _csqx; }
            set { _csqx = value; }
        }
        [DataMember]
        public bool HasSpecialPolicy
        {
            get { return _xsepsf; }
            set { _xsepsf = value; }
        }
        /// <summary>
        /// The property keeps the field's lowercase spelling, and since DataMember has no Name,
        /// that exact spelling is what the serializer writes and expects on input; the same holds
        /// for zg_xsesw, zg_xsesw_7t and xsefs.
        /// </summary>
        [DataMember]
        public bool zg_etsw
        {
            get { return _zg_etsw; }
            set { _zg_etsw = value; }
        }
        [DataMember]
        public bool HasDeathDate
        {
            get { return _zg_swrq; }
            set { _zg_swrq = value; }
        }
        [DataMember]
        public bool zg_xsesw
        {
            get { return _zg_xsesw; }
            set { _zg_xsesw = value; }
        }
        [DataMember]
        public bool zg_xsesw_7t
        {
            get { return _zg_xsesw_7t; }
            set { _zg_xsesw_7t = value; }
        }
        [DataMember]
        public bool HasMaternalCheck
        {
            get { return _xs_bbtnz; }
            set { _xs_bbtnz = value; }
        }
        [DataMember]
        public bool HasGrowthCheck
        {
            get { return _xs_jd; }
            set { _xs_jd = value; }
        }
        [DataMember]
        public bool HasBreastfeeding
        {
            get { return _xs_tlsc; }
            set { _xs_tlsc = value; }
        }
        [DataMember]
        public bool HasOtherCheck
        {
            get { return _xs_qt; }
            set { _xs_qt = value; }
        }
        [DataMember]
        public DateTime HealthFileDate
        {
            get { return _jkda_jdrq; }
            set { _jkda_jdrq = value; }
        }
        [DataMember]
        public bool HasHealthFileNumber
        {
            get { return _jkdabh; }
            set { _jkdabh = value; }
        }
        [DataMember]
        public string xsefs
        {
            get { return _xsefs; }
            set { _xsefs = value; }
        }
        [DataMember]
        public string SourceMethod
        {
            get { return _lywyfs; }
            set { _lywyfs = value; }
        }
        [DataMember]
        public int Year
        {
            get { return _nf; }
            set { _nf = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// No DataMember sets Order, so DataContractSerializer writes members in alphabetical order
        /// rather than declaration order. Moving a property within the file changes nothing in the
        /// output, but renaming one can change its position.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public bool HasMoved
        {
            get { return _ja; }
            set { _ja = value; }
        }
        [DataMember]
        public bool HasRegistered
        {
            get { return _zc; }
            set { _zc = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }
        [DataMember]
        public DateTime MoveInDate
        {
            get { return _jarq; }
            set { _jarq = value; }
        }
        [DataMember]
        public string MoveReason
        {
            get { return _jayy; }
            set { _jayy = value; }
        }
        [DataMember]
        public DateTime RegisterDate
        {
            get { return _zcrq; }
            set { _zcrq = value; }
        }
        [DataMember]
        public string RegisterReason
        {
            get { return _zcyy; }
            set { _zcyy = value; }
        }
        [DataMember]
        public string ParentUnitId
        {
            get { return _gsdwid; }
            set { _gsdwid = value; }
        }
        [DataMember]
        public bool HasRecord
        {
            get { return _hc; }
            set { _hc = value; }
        }
        [DataMember]
        public string SourceCode
        {
            get { return _lydm; }
            set { _lydm = value; }
        }
        [DataMember]
        public string Source
        {
            get { return _ly; }
            set { _ly = value; }
        }
        [DataMember]
        public DateTime DeleteDate
        {
            get { return _scrq; }
            set { _scrq = value; }
        }
        [DataMember]
        public string DeletedByName
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
        [DataMember]
        public string DeleteReason
        {
            get { return _scyy; }
            set { _scyy = value; }
        }
        [DataMember]
        public string StatCodeA
        {
            get { return _tj_ybb; }
            set { _tj_ybb = value; }
        }
        [DataMember]
        public string StatCodeB
        {
            get { return _tj_jdbb; }
            set { _tj_jdbb = value; }
        }
        [DataMember]
        public string StatCodeC
        {
            get { return _tj_bnbb; }
            set { _tj_bnbb = value; }
        }
        [DataMember]
        public string StatCodeD
        {
            get { return _tj_nbb; }
            set { _tj_nbb = value; }
        }
        [DataMember]
        public bool IsSealed
        {
            get { return _sd; }
            set { _sd = value; }
        }
        [DataMember]
        public string SealedById
        {
            get { return _sdczyid; }
            set { _sdczyid = value; }
        }
        [DataMember]
        public byte SealedLevel
        {
            get { return _sdczyjb; }
            set { _sdczyjb = value; }
        }
        [DataMember]
        public DateTime SealedDate
        {
            get { return _sdsj; }
            set { _sdsj = value; }
        }
        [DataMember]
        public bool HasInsurance
        {
            get { return _bxian; }
            set { _bxian = value; }
        }
        [DataMember]
        public string RegistrationType
        {
            get { return _hklb; }
            set { _hklb = value; }
        }
        [DataMember]
        public string RegistrationRegionId
        {
            get { return _hkdz_dqid; }
            set { _hkdz_dqid = value; }
        }
        [DataMember]
        public string RegistrationRegionName
        {
            get { return _hkdz_dqfhmc; }
            set { _hkdz_dqfhmc = value; }
        }
        [DataMember]
        public string RegistrationAddress
        {
            get { return _hkdz_mx; }
            set { _hkdz_mx = value; }
        }
        [DataMember]
        public string SettledById
        {
            get { return _jsczyid; }
            set { _jsczyid = value; }
        }
        [DataMember]
        public DateTime SettledDate
        {
            get { return _jssj; }
            set { _jssj = value; }
        }
        [DataMember]
        public bool IsLocked
        {
            get { return _lset; }
            set { _lset = value; }
        }
        [DataMember]
        public string ResponsiblePhysician
        {
            get { return _zrys; }
            set { _zrys = value; }
        }
    }

}
