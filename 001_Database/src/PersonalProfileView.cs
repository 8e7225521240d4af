/*
 * Flattens one person's profile into a single data contract covering photo, identity, birth and
 * age, education, household and nationality, a postgraduate block, and a large block of ycs byte
 * and string members. It also holds community and service fields plus registration and family
 * address fields. Every member is an independent pass-through with no cross-field logic, so
 * CurrentAge is never computed from BirthDate here and can disagree with it. Most members carry an
 * explicit wire Name matching the short backing-field name, so the English property names exist
 * only on the C# side.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Deserialization skips the constructor and the field initializers below. A member absent from
    /// the incoming data therefore ends up null, 0, false or DateTime.MinValue rather than the
    /// empty-string or eroStandComm default.
    /// </summary>
    [DataContractAttribute(Name = "vw_ycf_mzgzt_grxx", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class PersonalProfileView
    {
        #region Constructure
        public PersonalProfileView() { }
        #endregion

        #region Public Properties

        /// <summary>
        /// Photo is only a string; the class does not load, size-check or decode whatever it holds.
        /// </summary>
        [DataMember(Name = "img")]
        public string Photo { get { return _img; } set { _img = value; } }
        [DataMember(Name = "yhid")]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        /// <summary>
        /// PersonId and UserId are separate strings, and nothing here requires either to be
        /// non-empty or to relate to the other.
        /// </summary>
        [DataMember(Name = "grid")]
        public string PersonId { get { return _grid; } set { _grid = value; } }
        [DataMember(Name = "xm")]
        public string FullName { get { return _xm; } set { _xm = value; } }
        /// <summary>
        /// IdNumber is kept as a string, so leading zeros and non-digit characters survive
        /// unchanged; nothing here checks its length or format.
        /// </summary>
        [DataMember(Name = "sfz_hm")]
        public string IdNumber { get { return _sfz_hm; } set { _sfz_hm = value; } }
        /// <summary>
        /// BirthDate and CurrentAge are strings rather than DateTime and int. They pass through as
        /// text, and this class does no parsing or validation of either.
        /// </summary>
        [DataMember(Name = "csrq")]
        public string BirthDate { get { return _csrq; } set { _csrq = value; } }
        [DataMember(Name = "dqnl")]
        public string CurrentAge { get { return _dqnl; } set { _dqnl = value; } }
        [DataMember(Name = "whcd")]
        public string EducationLevel { get { return _whcd; } set { _whcd = value; } }
        [DataMember(Name = "hjfl")]
        public string HouseholdCategory { get { return _hjfl; } set { _hjfl = value; } }
        [DataMember(Name = "gj")]
        public string Nationality { get { return _gj; } set { _gj = value; } }
        [DataMember(Name = "mz")]
        public string Ethnicity { get { return _mz; } set { _mz = value; } }
        [DataMember(Name = "hkdz_dqfhmc")]
        public string RegistrationRegionName { get { return _hkdz_dqfhmc; } set { _hkdz_dqfhmc = value; } }
        [DataMember(Name = "yjs")]
        public string PostgraduateInfo { get { return _yjs; } set { _yjs = value; } }
        /// <summary>
        /// PostgraduateLevel is a byte while the surrounding postgraduate members are strings. A
        /// wire value that is not a number from 0 to 255 fails deserialization instead of being
        /// stored.
        /// </summary>
        [DataMember(Name = "yjs_cc")]
        public byte PostgraduateLevel { get { return _yjs_cc; } set { _yjs_cc = value; } }
        [DataMember(Name = "yjs_jq")]
        public string PostgraduateSchool { get { return _yjs_jq; } set { _yjs_jq = value; } }
        [DataMember(Name = "yjs_zq")]
        public string PostgraduateDirection { get { return _yjs_zq; } set { _yjs_zq = value; } }
        [DataMember(Name = "yjs_l")]
        public string PostgraduateCategory { get { return _yjs_l; } set { _yjs_l = value; } }
        [DataMember(Name = "yjs_s")]
        public string PostgraduateSpecialty { get { return _yjs_s; } set { _yjs_s = value; } }
        [DataMember(Name = "yjs_tj")]
        public string PostgraduateTrainingMode { get { return _yjs_tj; } set { _yjs_tj = value; } }
        [DataMember(Name = "yjs_xk")]
        public string PostgraduateDiscipline { get { return _yjs_xk; } set { _yjs_xk = value; } }
        /// <summary>
        /// AbnormalCategory is a string, but the ycs members that follow are bytes, each limited to
        /// 0 to 255 and starting at the shared byte default. The class does not tie any of them to
        /// AbnormalCategory.
        /// </summary>
        [DataMember(Name = "ycc")]
        public string AbnormalCategory { get { return _ycc; } set { _ycc = value; } }
        [DataMember(Name = "ycs_yc")]
        public byte AbnormalYc { get { return _ycs_yc; } set { _ycs_yc = value; } }
        [DataMember(Name = "ycs_cc")]
        public byte AbnormalCc { get { return _ycs_cc; } set { _ycs_cc = value; } }
        [DataMember(Name = "ycs_lc")]
        public byte AbnormalLc { get { return _ycs_lc; } set { _ycs_lc = value; } }
        [DataMember(Name = "ycs_ydzc")]
        public byte AbnormalYdzc { get { return _ycs_ydzc; } set { _ycs_ydzc = value; } }
        [DataMember(Name = "ycs_zrlc")]
        public byte AbnormalZrlc { get { return _ycs_zrlc; } set { _ycs_zrlc = value; } }
        [DataMember(Name = "ycs_rglc")]
        public byte AbnormalRglc { get { return _ycs_rglc; } set { _ycs_rglc = value; } }
        [DataMember(Name = "ycs_ywlc")]
        public byte AbnormalYwlc { get { return _ycs_ywlc; } set { _ycs_ywlc = value; } }
        [DataMember(Name = "ycs_zqyc")]
        public byte AbnormalZqyc { get { return _ycs_zqyc; } set { _ycs_zqyc = value; } }
        [DataMember(Name = "ycs_pgc")]
        public byte AbnormalPgc { get { return _ycs_pgc; } set { _ycs_pgc = value; } }
        [DataMember(Name = "ycs_gwy")]
        public byte AbnormalGwy { get { return _ycs_gwy; } set { _ycs_gwy = value; } }
        [DataMember(Name = "ycs_zc")]
        public byte AbnormalZc { get { return _ycs_zc; } set { _ycs_zc = value; } }
        [DataMember(Name = "ycs_st")]
        public byte AbnormalSt { get { return _ycs_st; } set { _ycs_st = value; } }
        [DataMember(Name = "ycs_sc")]
        public byte AbnormalSc { get { return _ycs_sc; } set { _ycs_sc = value; } }
        /// <summary>
        /// Each handling and restore pair keeps a string method and a DateTime date side by side,
        /// with no rule that a date is set only when its method is. An unset date holds the
        /// null-date constant, or DateTime.MinValue when a serializer created the object without
        /// that member.
        /// </summary>
        [DataMember(Name = "ycs_mcfmfs")]
        public string AbnormalHandlingMethod { get { return _ycs_mcfmfs; } set { _ycs_mcfmfs = value; } }
        [DataMember(Name = "ycs_mcfmsj")]
        public DateTime AbnormalHandlingDate { get { return _ycs_mcfmsj; } set { _ycs_mcfmsj = value; } }
        [DataMember(Name = "ycs_qc_rszzfs")]
        public string AbnormalRestoreMethod { get { return _ycs_qc_rszzfs; } set { _ycs_qc_rszzfs = value; } }
        [DataMember(Name = "ycs_qc_rszzsj")]
        public DateTime AbnormalRestoreDate { get { return _ycs_qc_rszzsj; } set { _ycs_qc_rszzsj = value; } }
        [DataMember(Name = "ycs_qt")]
        public string AbnormalOther { get { return _ycs_qt; } set { _ycs_qt = value; } }
        /// <summary>
        /// The address and community members from here to ServiceRecipientsCount are all free
        /// strings. ServiceRecipientsCount is text too, so it is neither summed nor range-checked
        /// as a number.
        /// </summary>
        [DataMember(Name = "gmy")]
        public string Occupation { get { return _gmy; } set { _gmy = value; } }
        [DataMember(Name = "sxs")]
        public string ProvinceCity { get { return _sxs; } set { _sxs = value; } }
        [DataMember(Name = "gms")]
        public string Street { get { return _gms; } set { _gms = value; } }
        [DataMember(Name = "jws")]
        public string Community { get { return _jws; } set { _jws = value; } }
        [DataMember(Name = "jbs")]
        public string HouseholdUnit { get { return _jbs; } set { _jbs = value; } }
        [DataMember(Name = "jzs_mq")]
        public string ResidenceAddressPrimary { get { return _jzs_mq; } set { _jzs_mq = value; } }
        [DataMember(Name = "jzs_fq")]
        public string ResidenceAddressSecondary { get { return _jzs_fq; } set { _jzs_fq = value; } }
        [DataMember(Name = "sss")]
        public string ServiceStation { get { return _sss; } set { _sss = value; } }
        [DataMember(Name = "bs_grs")]
        public string ServiceRecipientsCount { get { return _bs_grs; } set { _bs_grs = value; } }
        /// <summary>
        /// Status is a byte here, as in the other contracts except BusinessTabFlags, whose Status
        /// is an int.
        /// </summary>
        [DataMember(Name = "zt")]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember(Name = "xb")]
        public string Gender { get { return _xb; } set { _xb = value; } }
        [DataMember(Name = "sfz_lx")]
        public string IdType { get { return _sfz_lx; } set { _sfz_lx = value; } }
        /// <summary>
        /// RegistrationCategory and PermanentResidenceCategory sit beside HouseholdCategory as
        /// three separate strings, with no check that they agree.
        /// </summary>
        [DataMember(Name = "cxfl")]
        public string RegistrationCategory { get { return _cxfl; } set { _cxfl = value; } }
        [DataMember(Name = "czfl")]
        public string PermanentResidenceCategory { get { return _czfl; } set { _czfl = value; } }
        [DataMember(Name = "hkdz_dqid")]
        public string RegistrationRegionId { get { return _hkdz_dqid; } set { _hkdz_dqid = value; } }
        /// <summary>
        /// RegistrationRegionIds is one string next to the single RegistrationRegionId, and any
        /// list format inside it is neither split nor checked by this class.
        /// </summary>
        [DataMember(Name = "hkdz_arrdqid")]
        public string RegistrationRegionIds { get { return _hkdz_arrdqid; } set { _hkdz_arrdqid = value; } }
        [DataMember(Name = "hkdz_mx")]
        public string RegistrationAddressDetail { get { return _hkdz_mx; } set { _hkdz_mx = value; } }
        [DataMember(Name = "jtzz_dqid")]
        public string FamilyRegionId { get { return _jtzz_dqid; } set { _jtzz_dqid = value; } }
        /// <summary>
        /// The family address block mirrors the registration block field for field (region id,
        /// region ids, region name, detail), but the two sets are independent values with no
        /// copying between them.
        /// </summary>
        [DataMember(Name = "jtzz_arrdqid")]
        public string FamilyRegionIds { get { return _jtzz_arrdqid; } set { _jtzz_arrdqid = value; } }
        [DataMember(Name = "jtzz_dqfhmc")]
        public string FamilyRegionName { get { return _jtzz_dqfhmc; } set { _jtzz_dqfhmc = value; } }
        [DataMember(Name = "jtzz_mx")]
        public string FamilyAddressDetail { get { return _jtzz_mx; } set { _jtzz_mx = value; } }
        /// <summary>
        /// The postgraduate award block mixes two bools that start false, a string note and a byte
        /// PostgraduateAwardYear limited to 0 to 255.
        /// </summary>
        [DataMember(Name = "yjs_jj")]
        public bool IsPostgraduateAwarded { get { return _yjs_jj; } set { _yjs_jj = value; } }
        [DataMember(Name = "yjs_jj_n")]
        public string PostgraduateAwardNote { get { return _yjs_jj_n; } set { _yjs_jj_n = value; } }
        [DataMember(Name = "yjs_jj_y")]
        public byte PostgraduateAwardYear { get { return _yjs_jj_y; } set { _yjs_jj_y = value; } }
        [DataMember(Name = "yjs_jj_ssjj")]
        public bool IsPostgraduateAwardRetained { get { return _yjs_jj_ssjj; } set { _yjs_jj_ssjj = value; } }
        /// <summary>
        /// AbnormalPtt, AbnormalNc and AbnormalSsc extend the byte block declared earlier. Their
        /// later position does not affect wire order, which DataContractSerializer sets
        /// alphabetically by name.
        /// </summary>
        [DataMember(Name = "ycs_ptt")]
        public byte AbnormalPtt { get { return _ycs_ptt; } set { _ycs_ptt = value; } }
        [DataMember(Name = "ycs_nc")]
        public byte AbnormalNc { get { return _ycs_nc; } set { _ycs_nc = value; } }
        [DataMember(Name = "ycs_ssc")]
        public byte AbnormalSsc { get { return _ycs_ssc; } set { _ycs_ssc = value; } }
        /// <summary>
        /// ycs_xsesw is the one ycs member without a Name, so it is serialized under its property
        /// name. Renaming it alters the format, while renaming its neighbours does not.
        /// </summary>
        [DataMember]
        public byte ycs_xsesw { get { return _ycs_xsesw; } set { _ycs_xsesw = value; } }
        /// <summary>
        /// AbnormalQxeCount is a byte and AbnormalQxeReason a string, stored independently, so a
        /// zero count with a reason, or a count with no reason, is accepted as given.
        /// </summary>
        [DataMember(Name = "ycs_qxe_sl")]
        public byte AbnormalQxeCount { get { return _ycs_qxe_sl; } set { _ycs_qxe_sl = value; } }
        [DataMember(Name = "ycs_qxe_qxys")]
        public string AbnormalQxeReason { get { return _ycs_qxe_qxys; } set { _ycs_qxe_qxys = value; } }
        [DataMember(Name = "ycs_zn_n")]
        public byte AbnormalZnN { get { return _ycs_zn_n; } set { _ycs_zn_n = value; } }
        [DataMember(Name = "ycs_zn_v")]
        public byte AbnormalZnV { get { return _ycs_zn_v; } set { _ycs_zn_v = value; } }
        /// <summary>
        /// Remarks is free text; like every string here it starts empty when built with the
        /// constructor and accepts null from its setter.
        /// </summary>
        [DataMember(Name = "bz")]
        public string Remarks { get { return _bz; } set { _bz = value; } }
        [DataMember(Name = "dwid")]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        /// <summary>
        /// last_modified has no Name and goes on the wire under that exact property name, as in the
        /// other contracts.
        /// </summary>
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
        #endregion

        #region Private Properties
        /// <summary>
        /// Backing fields carry the wire names, so each can be matched to its DataMember Name
        /// above. Strings start empty, bytes and dates use eroStandComm.DefaultValue, and the two
        /// bools start false.
        /// </summary>
        private string _img = string.Empty;
        private string _yhid = string.Empty;
        private string _grid = string.Empty;
        private string _xm = string.Empty;
        private string _sfz_hm = string.Empty;
        private string _csrq = string.Empty;
        private string _dqnl = string.Empty;
        private string _whcd = string.Empty;
        private string _hjfl = string.Empty;
        private string _gj = string.Empty;
        private string _mz = string.Empty;
        private string _hkdz_dqfhmc = string.Empty;
        private string _yjs = string.Empty;
        private byte _yjs_cc = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _yjs_jq = string.Empty;
        private string _yjs_zq = string.Empty;
        private string _yjs_l = string.Empty;
        private string _yjs_s = string.Empty;
        private string _yjs_tj = string.Empty;
        private string _yjs_xk = string.Empty;
        private string _ycc = string.Empty;
        private byte _ycs_yc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_cc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_lc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_ydzc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_zrlc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_rglc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_ywlc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_zqyc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_pgc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_gwy = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_zc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_st = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_sc = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _ycs_mcfmfs = string.Empty;
        /// <summary>
        /// Both DateTime fields share the null-date constant with last_modified, so code comparing
        /// against that constant treats all three alike.
        /// </summary>
        private DateTime _ycs_mcfmsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _ycs_qc_rszzfs = string.Empty;
        private DateTime _ycs_qc_rszzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _ycs_qt = string.Empty;
        private string _gmy = string.Empty;
        private string _sxs = string.Empty;
        private string _gms = string.Empty;
        private string _jws = string.Empty;
        private string _jbs = string.Empty;
        private string _jzs_mq = string.Empty;
        private string _jzs_fq = string.Empty;
        private string _sss = string.Empty;
        private string _bs_grs = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _xb = string.Empty;
        private string _sfz_lx = string.Empty;
        private string _cxfl = string.Empty;
        private string _czfl = string.Empty;
        private string _hkdz_dqid = string.Empty;
        private string _hkdz_arrdqid = string.Empty;
        private string _hkdz_mx = string.Empty;
        private string _jtzz_dqid = string.Empty;
        private string _jtzz_arrdqid = string.Empty;
        private string _jtzz_dqfhmc = string.Empty;
        private string _jtzz_mx = string.Empty;
        private bool _yjs_jj = false;
        private string _yjs_jj_n = string.Empty;
        private byte _yjs_jj_y = eroStandComm.DefaultValue.DefaultValueForByte;
        private bool _yjs_jj_ssjj = false;
        private byte _ycs_ptt = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_nc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_ssc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_xsesw = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_qxe_sl = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _ycs_qxe_qxys = string.Empty;
        private byte _ycs_zn_n = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _ycs_zn_v = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _bz = string.Empty;
        private string _dwid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion
    }
}
