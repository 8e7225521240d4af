/*
 * Carries one person's profile record as a data contract, covering identity, contact, address,
 * archive, service-institution and creation details. Every private field backs one public property
 * whose getter returns it and whose setter replaces it. Every property carries [DataMember], so a
 * data contract serializer reads and writes it under the key set by Name or, where Name is absent,
 * under the property name. Many unprefixed person members have an n_-prefixed twin of the same
 * type, and address and institution members come in fixed groups of related keys. No member is
 * derived from another and nothing is validated, so callers keep groups consistent.
 */
using System;
using System.Runtime.Serialization;
using System.Data.SqlClient;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: only properties with [DataMember] travel, and the
    /// private fields are never serialized on their own, so adding a value here means adding both a
    /// field and an attributed property.
    /// </summary>
    [DataContract]
    public class PersonProfile
    {
        #region private members...
        /// <summary>
        /// Field initializers run only for objects made through the constructor. A data contract
        /// serializer creates instances without running the constructor or these initializers, so
        /// any key absent from incoming data leaves that string null and that DateTime at
        /// DateTime.MinValue, not string.Empty or the null-date constant; code reading deserialized
        /// profiles cannot rely on these defaults.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// Each DateTime field starts at the shared DefaultValueForNullDate constant because
        /// DateTime cannot be null; to tell an unset date from a real one, compare with that
        /// constant.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _daid = string.Empty;
        /// <summary>
        /// _grid and _n_grid are independent strings exposed as PersonId and n_grid; nothing here
        /// copies one into the other or requires them to match.
        /// </summary>
        private string _grid = string.Empty;
        private string _n_grid = string.Empty;
        /// <summary>
        /// _xm through _xygx form the unprefixed person block, and _n_xm through _n_xygx repeat
        /// most of it with the n_ prefix and the same types. _xb and _lxkkh have no n_ counterpart,
        /// so code copying one block into the other has no target for those two fields.
        /// </summary>
        private string _xm = string.Empty;
        private string _xb = string.Empty;
        private string _sfz_lx = string.Empty;
        private string _sfz_hm = string.Empty;
        /// <summary>
        /// _csrq is a DateTime while _nl is a string; no code here computes the age from the birth
        /// date, so the two can disagree unless the caller sets both. The same holds for _n_csrq
        /// and _n_nl.
        /// </summary>
        private DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _nl = string.Empty;
        private string _lxdh = string.Empty;
        private string _gj = string.Empty;
        private string _mz = string.Empty;
        private string _whcd = string.Empty;
        private string _zy = string.Empty;
        /// <summary>
        /// Each address is stored as four strings sharing a prefix and ending in arrdqid, dqid,
        /// dqfhmc and mx. The hkdz_ and xzdz_ groups and their n_ twins all use this layout, so
        /// keeping the four groups alike means repeating any change to one group's shape in the
        /// other three.
        /// </summary>
        private string _hkdz_arrdqid = string.Empty;
        private string _hkdz_dqid = string.Empty;
        private string _hkdz_dqfhmc = string.Empty;
        private string _hkdz_mx = string.Empty;
        private string _hkxz = string.Empty;
        private string _xzdz_arrdqid = string.Empty;
        private string _xzdz_dqid = string.Empty;
        private string _xzdz_dqfhmc = string.Empty;
        private string _xzdz_mx = string.Empty;
        private string _dabh = string.Empty;
        private string _lxkkh = string.Empty;
        private string _xygx = string.Empty;
        private string _n_xm = string.Empty;
        private string _n_sfz_lx = string.Empty;
        private string _n_sfz_hm = string.Empty;
        private DateTime _n_csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _n_nl = string.Empty;
        private string _n_lxdh = string.Empty;
        private string _n_gj = string.Empty;
        private string _n_hkdz_arrdqid = string.Empty;
        private string _n_hkdz_dqid = string.Empty;
        private string _n_hkdz_dqfhmc = string.Empty;
        private string _n_hkdz_mx = string.Empty;
        private string _n_mz = string.Empty;
        private string _n_hkxz = string.Empty;
        private string _n_whcd = string.Empty;
        private string _n_zy = string.Empty;
        private string _n_xzdz_arrdqid = string.Empty;
        private string _n_xzdz_dqid = string.Empty;
        private string _n_xzdz_dqfhmc = string.Empty;
        private string _n_xzdz_mx = string.Empty;
        private string _n_dabh = string.Empty;
        private string _n_xygx = string.Empty;
        /// <summary>
        /// _jhsj is a DateTime with the null-date default, and no code ties it to the service and
        /// fill dates below.
        /// </summary>
        private DateTime _jhsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _qsqk = string.Empty;
        private string _ldrkqk = string.Empty;
        /// <summary>
        /// _fwjg and _fwjgmc are followed by four level groups with the infixes sheng, shi, xian
        /// and xiang. Every level has a dqid and a dqmc field; only xian and xiang add a dwid and
        /// dwmc pair, giving twelve level fields in all. Ids and names are separate strings, so
        /// setting an id does not fill its name.
        /// </summary>
        private string _fwjg = string.Empty;
        private string _fwjgmc = string.Empty;
        private string _fwjg_sheng_dqid = string.Empty;
        private string _fwjg_sheng_dqmc = string.Empty;
        private string _fwjg_shi_dqid = string.Empty;
        private string _fwjg_shi_dqmc = string.Empty;
        private string _fwjg_xian_dqid = string.Empty;
        private string _fwjg_xian_dqmc = string.Empty;
        private string _fwjg_xian_dwid = string.Empty;
        private string _fwjg_xian_dwmc = string.Empty;
        private string _fwjg_xiang_dqid = string.Empty;
        private string _fwjg_xiang_dqmc = string.Empty;
        private string _fwjg_xiang_dwid = string.Empty;
        private string _fwjg_xiang_dwmc = string.Empty;
        /// <summary>
        /// _fwrq, _fwys and _fwysid hold a date, a name and an id that are set independently, so a
        /// name can be present without its id.
        /// </summary>
        private DateTime _fwrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _fwys = string.Empty;
        private string _fwysid = string.Empty;
        /// <summary>
        /// _txrq and _txys are a date and a name kept apart from the _fwrq group.
        /// </summary>
        private DateTime _txrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _txys = string.Empty;
        private string _ckid = string.Empty;
        private string _ycfid = string.Empty;
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm = string.Empty;
        private string _cjczyid = string.Empty;
        /// <summary>
        /// _zt is a byte that starts at DefaultValueForByte; this class assigns no meaning to any
        /// value.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion

        #region constructor and destructor...
        /// <summary>
        /// PersonProfile
        /// </summary>
        public PersonProfile()
        {
        }
        #endregion

        #region private members mapping to the table's fields...
        /// <summary>
        /// Name decouples the key from the property name: renaming RecordId keeps the key rzid,
        /// while editing Name changes the key that every producer and consumer must use. With no
        /// Order given, members are serialized in alphabetical key order, not in declaration order.
        /// </summary>
        [DataMember(Name = "rzid")]
        public string RecordId
        {
            get
            {
                return _rzid;
            }
            // Setters store values exactly as given, with no null, trim or format check; assigning
            // null replaces the empty-string default, and readers and the serializer then see
            // null. Every other setter in this class behaves the same way.
            set
            {
                _rzid = value;
            }
        }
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
         [DataMember(Name = "rq")]
        public DateTime RecordDate
        {
            get
            {
                return _rq;
            }
            set
            {
                _rq = value;
            }
        }
         /// <summary>
         /// [DataMember] without Name takes the property name as the key, so renaming status
         /// changes the contract; the lowercase properties below, such as n_grid, n_dabh and the
         /// fwjg_ level members, work the same way.
         /// </summary>
         [DataMember]
        public string status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }
         [DataMember(Name = "rzbz")]
        public string RecordRemark
        {
            get
            {
                return _rzbz;
            }
            set
            {
                _rzbz = value;
            }
        }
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
         [DataMember(Name = "daid")]
        public string ArchiveId
        {
            get
            {
                return _daid;
            }
            set
            {
                _daid = value;
            }
        }
         /// <summary>
         /// PersonId uses the key grid, while the next property, n_grid, has no Name and so
         /// serializes under n_grid; the two values are not linked.
         /// </summary>
         [DataMember(Name = "grid")]
        public string PersonId
        {
            get
            {
                return _grid;
            }
            set
            {
                _grid = value;
            }
        }
         [DataMember]
        public string n_grid
        {
            get
            {
                return _n_grid;
            }
            set
            {
                _n_grid = value;
            }
        }
         [DataMember(Name = "xm")]
        public string Name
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
         /// IdCardType and IdCardNumber are separate strings; nothing checks that the number fits
         /// the type or has any particular length.
         /// </summary>
         [DataMember(Name = "sfz_lx")]
        public string IdCardType
        {
            get
            {
                return _sfz_lx;
            }
            set
            {
                _sfz_lx = value;
            }
        }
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
         [DataMember(Name = "csrq")]
        public DateTime BirthDate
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
         /// Age is a string, so it may hold any text; it is not computed from BirthDate.
         /// </summary>
         [DataMember(Name = "nl")]
        public string Age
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
         [DataMember(Name = "lxdh")]
        public string PhoneNumber
        {
            get
            {
                return _lxdh;
            }
            set
            {
                _lxdh = value;
            }
        }
         [DataMember(Name = "gj")]
        public string Nationality
        {
            get
            {
                return _gj;
            }
            set
            {
                _gj = value;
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
         [DataMember(Name = "whcd")]
        public string EducationLevel
        {
            get
            {
                return _whcd;
            }
            set
            {
                _whcd = value;
            }
        }
         [DataMember(Name = "zy")]
        public string Occupation
        {
            get
            {
                return _zy;
            }
            set
            {
                _zy = value;
            }
        }
         /// <summary>
         /// The four Registered* properties expose the hkdz_ address group and keep its key
         /// suffixes; RegisteredAreaName is stored separately from RegisteredAreaId, so changing
         /// the id does not update the name.
         /// </summary>
         [DataMember(Name = "hkdz_arrdqid")]
        public string RegisteredRegionId
        {
            get
            {
                return _hkdz_arrdqid;
            }
            set
            {
                _hkdz_arrdqid = value;
            }
        }
         [DataMember(Name = "hkdz_dqid")]
        public string RegisteredAreaId
        {
            get
            {
                return _hkdz_dqid;
            }
            set
            {
                _hkdz_dqid = value;
            }
        }
         [DataMember(Name = "hkdz_dqfhmc")]
        public string RegisteredAreaName
        {
            get
            {
                return _hkdz_dqfhmc;
            }
            set
            {
                _hkdz_dqfhmc = value;
            }
        }
         [DataMember(Name = "hkdz_mx")]
        public string RegisteredAddressDetail
        {
            get
            {
                return _hkdz_mx;
            }
            set
            {
                _hkdz_mx = value;
            }
        }
         /// <summary>
         /// RegistrationType (key hkxz) stands alone between the two address groups and belongs to
         /// neither.
         /// </summary>
         [DataMember(Name = "hkxz")]
        public string RegistrationType
        {
            get
            {
                return _hkxz;
            }
            set
            {
                _hkxz = value;
            }
        }
         /// <summary>
         /// The Current* properties mirror the Registered* group for the xzdz_ keys, with the same
         /// four-part layout and the same lack of any link between id and name.
         /// </summary>
         [DataMember(Name = "xzdz_arrdqid")]
        public string CurrentRegionId
        {
            get
            {
                return _xzdz_arrdqid;
            }
            set
            {
                _xzdz_arrdqid = value;
            }
        }
         [DataMember(Name = "xzdz_dqid")]
        public string CurrentAreaId
        {
            get
            {
                return _xzdz_dqid;
            }
            set
            {
                _xzdz_dqid = value;
            }
        }
         [DataMember(Name = "xzdz_dqfhmc")]
        public string CurrentAreaName
        {
            get
            {
                return _xzdz_dqfhmc;
            }
            set
            {
                _xzdz_dqfhmc = value;
            }
        }
         [DataMember(Name = "xzdz_mx")]
        public string CurrentAddressDetail
        {
            get
            {
                return _xzdz_mx;
            }
            set
            {
                _xzdz_mx = value;
            }
        }
         /// <summary>
         /// ArchiveNumber serializes under dabh. Its twin is exposed as n_dabh without a Name, so
         /// that key still reads n_dabh, but the property name breaks the Original* naming used by
         /// the other twins.
         /// </summary>
         [DataMember(Name = "dabh")]
        public string ArchiveNumber
        {
            get
            {
                return _dabh;
            }
            set
            {
                _dabh = value;
            }
        }
         /// <summary>
         /// ContactCardNumber (key lxkkh) has no n_ twin, unlike most person members around it.
         /// </summary>
         [DataMember(Name = "lxkkh")]
        public string ContactCardNumber
        {
            get
            {
                return _lxkkh;
            }
            set
            {
                _lxkkh = value;
            }
        }
         [DataMember(Name = "xygx")]
        public string RelationshipToHead
        {
            get
            {
                return _xygx;
            }
            set
            {
                _xygx = value;
            }
        }
         /// <summary>
         /// From here to OriginalRelationshipToHead, most property names start with Original while
         /// their keys start with n_, so a search by key and a search by property name find
         /// different text. Each twin matches the type of its unprefixed counterpart, including
         /// OriginalBirthDate as a DateTime.
         /// </summary>
         [DataMember(Name = "n_xm")]
        public string OriginalName
        {
            get
            {
                return _n_xm;
            }
            set
            {
                _n_xm = value;
            }
        }
         [DataMember(Name = "n_sfz_lx")]
        public string OriginalIdCardType
        {
            get
            {
                return _n_sfz_lx;
            }
            set
            {
                _n_sfz_lx = value;
            }
        }
         [DataMember(Name = "n_sfz_hm")]
        public string OriginalIdCardNumber
        {
            get
            {
                return _n_sfz_hm;
            }
            set
            {
                _n_sfz_hm = value;
            }
        }
         /// <summary>
         /// OriginalBirthDate starts at the null-date constant like BirthDate; the two dates are
         /// stored separately and never compared here.
         /// </summary>
         [DataMember(Name = "n_csrq")]
        public DateTime OriginalBirthDate
        {
            get
            {
                return _n_csrq;
            }
            set
            {
                _n_csrq = value;
            }
        }
         [DataMember(Name = "n_nl")]
        public string OriginalAge
        {
            get
            {
                return _n_nl;
            }
            set
            {
                _n_nl = value;
            }
        }
         [DataMember(Name = "n_lxdh")]
        public string OriginalPhoneNumber
        {
            get
            {
                return _n_lxdh;
            }
            set
            {
                _n_lxdh = value;
            }
        }
         [DataMember(Name = "n_gj")]
        public string OriginalNationality
        {
            get
            {
                return _n_gj;
            }
            set
            {
                _n_gj = value;
            }
        }
         /// <summary>
         /// The OriginalRegistered* and OriginalCurrent* properties carry the n_hkdz_ and n_xzdz_
         /// address groups with the same four-part layout as the unprefixed addresses.
         /// </summary>
         [DataMember(Name = "n_hkdz_arrdqid")]
        public string OriginalRegisteredRegionId
        {
            get
            {
                return _n_hkdz_arrdqid;
            }
            set
            {
                _n_hkdz_arrdqid = value;
            }
        }
         [DataMember(Name = "n_hkdz_dqid")]
        public string OriginalRegisteredAreaId
        {
            get
            {
                return _n_hkdz_dqid;
            }
            set
            {
                _n_hkdz_dqid = value;
            }
        }
         [DataMember(Name = "n_hkdz_dqfhmc")]
        public string OriginalRegisteredAreaName
        {
            get
            {
                return _n_hkdz_dqfhmc;
            }
            set
            {
                _n_hkdz_dqfhmc = value;
            }
        }
         [DataMember(Name = "n_hkdz_mx")]
        public string OriginalRegisteredAddressDetail
        {
            get
            {
                return _n_hkdz_mx;
            }
            set
            {
                _n_hkdz_mx = value;
            }
        }
         [DataMember(Name = "n_mz")]
        public string OriginalEthnicity
        {
            get
            {
                return _n_mz;
            }
            set
            {
                _n_mz = value;
            }
        }
         [DataMember(Name = "n_hkxz")]
        public string OriginalRegistrationType
        {
            get
            {
                return _n_hkxz;
            }
            set
            {
                _n_hkxz = value;
            }
        }
         [DataMember(Name = "n_whcd")]
        public string OriginalEducationLevel
        {
            get
            {
                return _n_whcd;
            }
            set
            {
                _n_whcd = value;
            }
        }
         [DataMember(Name = "n_zy")]
        public string OriginalOccupation
        {
            get
            {
                return _n_zy;
            }
            set
            {
                _n_zy = value;
            }
        }
         [DataMember(Name = "n_xzdz_arrdqid")]
        public string OriginalCurrentRegionId
        {
            get
            {
                return _n_xzdz_arrdqid;
            }
            set
            {
                _n_xzdz_arrdqid = value;
            }
        }
         [DataMember(Name = "n_xzdz_dqid")]
        public string OriginalCurrentAreaId
        {
            get
            {
                return _n_xzdz_dqid;
            }
            set
            {
                _n_xzdz_dqid = value;
            }
        }
         [DataMember(Name = "n_xzdz_dqfhmc")]
        public string OriginalCurrentAreaName
        {
            get
            {
                return _n_xzdz_dqfhmc;
            }
            set
            {
                _n_xzdz_dqfhmc = value;
            }
        }
         [DataMember(Name = "n_xzdz_mx")]
        public string OriginalCurrentAddressDetail
        {
            get
            {
                return _n_xzdz_mx;
            }
            set
            {
                _n_xzdz_mx = value;
            }
        }
         /// <summary>
         /// n_dabh has no Name, so its key is the property name itself; unlike its Original*
         /// neighbours, renaming this property changes the serialized contract.
         /// </summary>
         [DataMember]
        public string n_dabh
        {
            get
            {
                return _n_dabh;
            }
            set
            {
                _n_dabh = value;
            }
        }
         [DataMember(Name = "n_xygx")]
        public string OriginalRelationshipToHead
        {
            get
            {
                return _n_xygx;
            }
            set
            {
                _n_xygx = value;
            }
        }
         /// <summary>
         /// PlannedDate (key jhsj) is a DateTime kept independent of ServiceDate and FillDate.
         /// </summary>
         [DataMember(Name = "jhsj")]
        public DateTime PlannedDate
        {
            get
            {
                return _jhsj;
            }
            set
            {
                _jhsj = value;
            }
        }
         /// <summary>
         /// SignatureStatus and FloatingPopulationStatus are free strings; this class defines no
         /// allowed values for either.
         /// </summary>
         [DataMember(Name = "qsqk")]
        public string SignatureStatus
        {
            get
            {
                return _qsqk;
            }
            set
            {
                _qsqk = value;
            }
        }
         [DataMember(Name = "ldrkqk")]
        public string FloatingPopulationStatus
        {
            get
            {
                return _ldrkqk;
            }
            set
            {
                _ldrkqk = value;
            }
        }
         /// <summary>
         /// ServiceInstitutionId and ServiceInstitutionName are set separately, so one can change
         /// without the other; the level groups that follow are likewise independent.
         /// </summary>
         [DataMember(Name = "fwjg")]
        public string ServiceInstitutionId
        {
            get
            {
                return _fwjg;
            }
            set
            {
                _fwjg = value;
            }
        }
         [DataMember(Name = "fwjgmc")]
        public string ServiceInstitutionName
        {
            get
            {
                return _fwjgmc;
            }
            set
            {
                _fwjgmc = value;
            }
        }
         /// <summary>
         /// The sheng level has no Name and uses its keys as property names, while the shi level
         /// below uses ServiceCity* properties with Name. Both levels end up with keys in the same
         /// fwjg_ level and suffix pattern, so only the C# names differ.
         /// </summary>
         [DataMember]
        public string fwjg_sheng_dqid
        {
            get
            {
                return _fwjg_sheng_dqid;
            }
            set
            {
                _fwjg_sheng_dqid = value;
            }
        }
         [DataMember]
        public string fwjg_sheng_dqmc
        {
            get
            {
                return _fwjg_sheng_dqmc;
            }
            set
            {
                _fwjg_sheng_dqmc = value;
            }
        }
         /// <summary>
         /// ServiceCityId and ServiceCityName keep the keys fwjg_shi_dqid and fwjg_shi_dqmc through
         /// Name.
         /// </summary>
         [DataMember(Name = "fwjg_shi_dqid")]
        public string ServiceCityId
        {
            get
            {
                return _fwjg_shi_dqid;
            }
            set
            {
                _fwjg_shi_dqid = value;
            }
        }
         [DataMember(Name = "fwjg_shi_dqmc")]
        public string ServiceCityName
        {
            get
            {
                return _fwjg_shi_dqmc;
            }
            set
            {
                _fwjg_shi_dqmc = value;
            }
        }
         /// <summary>
         /// The xian level starts its dqid and dqmc pair here.
         /// </summary>
         [DataMember]
        public string fwjg_xian_dqid
        {
            get
            {
                return _fwjg_xian_dqid;
            }
            set
            {
                _fwjg_xian_dqid = value;
            }
        }
         [DataMember]
        public string fwjg_xian_dqmc
        {
            get
            {
                return _fwjg_xian_dqmc;
            }
            set
            {
                _fwjg_xian_dqmc = value;
            }
        }
         /// <summary>
         /// Only the xian and xiang levels have this dwid and dwmc pair, so code handling the four
         /// levels the same way finds no dwid or dwmc at sheng and shi.
         /// </summary>
         [DataMember]
        public string fwjg_xian_dwid
        {
            get
            {
                return _fwjg_xian_dwid;
            }
            set
            {
                _fwjg_xian_dwid = value;
            }
        }
         [DataMember]
        public string fwjg_xian_dwmc
        {
            get
            {
                return _fwjg_xian_dwmc;
            }
            set
            {
                _fwjg_xian_dwmc = value;
            }
        }
         /// <summary>
         /// The xiang level repeats the xian layout of four strings.
         /// </summary>
         [DataMember]
        public string fwjg_xiang_dqid
        {
            get
            {
                return _fwjg_xiang_dqid;
            }
            set
            {
                _fwjg_xiang_dqid = value;
            }
        }
         [DataMember]
        public string fwjg_xiang_dqmc
        {
            get
            {
                return _fwjg_xiang_dqmc;
            }
            set
            {
                _fwjg_xiang_dqmc = value;
            }
        }
         [DataMember]
        public string fwjg_xiang_dwid
        {
            get
            {
                return _fwjg_xiang_dwid;
            }
            set
            {
                _fwjg_xiang_dwid = value;
            }
        }
         [DataMember]
        public string fwjg_xiang_dwmc
        {
            get
            {
                return _fwjg_xiang_dwmc;
            }
            set
            {
                _fwjg_xiang_dwmc = value;
            }
        }
         /// <summary>
         /// ServiceDate (key fwrq) is stored apart from ServiceProvider and fwysid, which follow
         /// it.
         /// </summary>
         [DataMember(Name = "fwrq")]
        public DateTime ServiceDate
        {
            get
            {
                return _fwrq;
            }
            set
            {
                _fwrq = value;
            }
        }
         [DataMember(Name = "fwys")]
        public string ServiceProvider
        {
            get
            {
                return _fwys;
            }
            set
            {
                _fwys = value;
            }
        }
         /// <summary>
         /// fwysid serializes under its property name and shares a key prefix with ServiceProvider
         /// (key fwys); nothing keeps the id and the name in step.
         /// </summary>
         [DataMember]
        public string fwysid
        {
            get
            {
                return _fwysid;
            }
            set
            {
                _fwysid = value;
            }
        }
         /// <summary>
         /// FillDate and FillerName (keys txrq and txys) are separate from the service fields and
         /// from CreatedDate.
         /// </summary>
         [DataMember(Name = "txrq")]
        public DateTime FillDate
        {
            get
            {
                return _txrq;
            }
            set
            {
                _txrq = value;
            }
        }
         [DataMember(Name = "txys")]
        public string FillerName
        {
            get
            {
                return _txys;
            }
            set
            {
                _txys = value;
            }
        }
         /// <summary>
         /// ReferenceId and ExternalRecordId are opaque strings here; no format check or lookup is
         /// applied.
         /// </summary>
         [DataMember(Name = "ckid")]
        public string ReferenceId
        {
            get
            {
                return _ckid;
            }
            set
            {
                _ckid = value;
            }
        }
         [DataMember(Name = "ycfid")]
        public string ExternalRecordId
        {
            get
            {
                return _ycfid;
            }
            set
            {
                _ycfid = value;
            }
        }
         /// <summary>
         /// The creation members are a date plus an operator name and id. Unlike AssessmentReport,
         /// this class has no update or deletion members, and nothing fills the creation members
         /// automatically.
         /// </summary>
         [DataMember(Name = "cjrq")]
        public DateTime CreatedDate
        {
            get
            {
                return _cjrq;
            }
            set
            {
                _cjrq = value;
            }
        }
         [DataMember(Name = "cjczyxm")]
        public string CreatorName
        {
            get
            {
                return _cjczyxm;
            }
            set
            {
                _cjczyxm = value;
            }
        }
         [DataMember(Name = "cjczyid")]
        public string CreatorId
        {
            get
            {
                return _cjczyid;
            }
            set
            {
                _cjczyid = value;
            }
        }
         /// <summary>
         /// RecordState exposes the byte _zt under the key zt and is independent of every other
         /// member.
         /// </summary>
         [DataMember(Name = "zt")]
        public byte RecordState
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
         /// UnitId (key dwid) is a plain string with no link to the fwjg_ dwid members.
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
         /// <summary>
         /// last_modified serializes under its own property name and is only stored, so it is not
         /// refreshed when other properties change.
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
        #endregion
    }

}
