/*
 * Carries one examination log entry as a data contract and has no behaviour: private fields with
 * initializers back public [DataMember] properties. After the shared log header come two blocks,
 * one prefixed Left and one prefixed Right, in which each Left member has a Right twin with the
 * same suffix, type and initializer. These are followed by single-valued report and examination
 * members and the UnitId, State and last_modified tail. No member sets IsRequired, so a sender may
 * omit any of them, and no member validates or derives from another.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class rz_sj_lasc_rxa_rxcc
    {
        /// <summary>
        /// The header from RecordId through UserId repeats the names, types and initializers used
        /// by the other log classes in this namespace, so the same element names appear in each
        /// contract, though nothing in code ties the classes together.
        /// </summary>
        private string _rzid = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        private string _czyid = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        private string _czyxm = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _rzbz = string.Empty;
        [DataMember]
        public string RecordRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        private string _yhid = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// RegistrationId uses the same name and string type as in DiagnosisRecordLog; nothing here
        /// enforces that both hold the same value.
        /// </summary>
        private string _djid = string.Empty;
        [DataMember]
        public string RegistrationId
        {
            get { return _djid; }
            set { _djid = value; }
        }
        /// <summary>
        /// Start of the Left block, which runs to LeftAppendix. A member added to or removed from
        /// one side has to be mirrored on the other to keep the blocks symmetric, because nothing
        /// checks that they match.
        /// </summary>
        private string _l_csms = string.Empty;
        [DataMember]
        public string LeftDescription
        {
            get { return _l_csms; }
            set { _l_csms = value; }
        }
        private string _l_csms_zs = string.Empty;
        [DataMember]
        public string LeftDescriptionSummary
        {
            get { return _l_csms_zs; }
            set { _l_csms_zs = value; }
        }
        /// <summary>
        /// Although named as a flag, this is a string with no allowed values checked, so any text,
        /// or null through the setter, is accepted; it is empty on a new object.
        /// </summary>
        private string _l_csms_rdgkz = string.Empty;
        [DataMember]
        public string LeftDescriptionFlag
        {
            get { return _l_csms_rdgkz; }
            set { _l_csms_rdgkz = value; }
        }
        private string _l_csms_nz = string.Empty;
        [DataMember]
        public string LeftDescriptionInternal
        {
            get { return _l_csms_nz; }
            set { _l_csms_nz = value; }
        }
        /// <summary>
        /// LeftFindings is one string, and its site, size, shape, margin and other details are
        /// stored as separate members below rather than parsed from it, so nothing keeps this text
        /// and those details in agreement.
        /// </summary>
        private string _l_zkms_zk = string.Empty;
        [DataMember]
        public string LeftFindings
        {
            get { return _l_zkms_zk; }
            set { _l_zkms_zk = value; }
        }
        private string _l_zkms_zk_bw = string.Empty;
        [DataMember]
        public string LeftFindingsSite
        {
            get { return _l_zkms_zk_bw; }
            set { _l_zkms_zk_bw = value; }
        }
        private string _l_zkms_zk_xx = string.Empty;
        [DataMember]
        public string LeftFindingsDetail
        {
            get { return _l_zkms_zk_xx; }
            set { _l_zkms_zk_xx = value; }
        }
        /// <summary>
        /// The size is held twice: as a byte here and as a decimal in LeftFindingsSizeValue.
        /// Nothing keeps them consistent, and the byte only spans 0 to 255, so casting 300 to byte
        /// stores 44 unless done in a checked context.
        /// </summary>
        private byte _l_zkms_zk_sz = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte LeftFindingsSize
        {
            get { return _l_zkms_zk_sz; }
            set { _l_zkms_zk_sz = value; }
        }
        /// <summary>
        /// A decimal keeps base-10 digits exactly, so 12.5 is stored and serialized as 12.5 with no
        /// binary rounding; there is no range or sign check, so negative values pass.
        /// </summary>
        private decimal _l_zksm_zk_sz_jl = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal LeftFindingsSizeValue
        {
            get { return _l_zksm_zk_sz_jl; }
            set { _l_zksm_zk_sz_jl = value; }
        }
        private string _l_zkms_zk_dx = string.Empty;
        [DataMember]
        public string LeftFindingsShape
        {
            get { return _l_zkms_zk_dx; }
            set { _l_zkms_zk_dx = value; }
        }
        private string _l_zkms_zk_xz = string.Empty;
        [DataMember]
        public string LeftFindingsNature
        {
            get { return _l_zkms_zk_xz; }
            set { _l_zkms_zk_xz = value; }
        }
        private string _l_zkms_zk_fx = string.Empty;
        [DataMember]
        public string LeftFindingsDirection
        {
            get { return _l_zkms_zk_fx; }
            set { _l_zkms_zk_fx = value; }
        }
        private string _l_zkms_zk_bj = string.Empty;
        [DataMember]
        public string LeftFindingsMargin
        {
            get { return _l_zkms_zk_bj; }
            set { _l_zkms_zk_bj = value; }
        }
        /// <summary>
        /// LeftFindingsEchoType and LeftFindingsEchoFeature are separate strings with no link, so
        /// setting one neither clears nor validates the other.
        /// </summary>
        private string _l_zkms_zk_hslx = string.Empty;
        [DataMember]
        public string LeftFindingsEchoType
        {
            get { return _l_zkms_zk_hslx; }
            set { _l_zkms_zk_hslx = value; }
        }
        private string _l_zkms_zk_hstz = string.Empty;
        [DataMember]
        public string LeftFindingsEchoFeature
        {
            get { return _l_zkms_zk_hstz; }
            set { _l_zkms_zk_hstz = value; }
        }
        private string _l_zkms_zk_xlfb = string.Empty;
        [DataMember]
        public string LeftFindingsBloodFlow
        {
            get { return _l_zkms_zk_xlfb; }
            set { _l_zkms_zk_xlfb = value; }
        }
        private string _l_zkms_zk_bytz = string.Empty;
        [DataMember]
        public string LeftFindingsOtherFeature
        {
            get { return _l_zkms_zk_bytz; }
            set { _l_zkms_zk_bytz = value; }
        }
        private string _l_zkms_zk_gh = string.Empty;
        [DataMember]
        public string LeftFindingsCalcification
        {
            get { return _l_zkms_zk_gh; }
            set { _l_zkms_zk_gh = value; }
        }
        private string _l_zkms_zk_zwzz = string.Empty;
        [DataMember]
        public string LeftFindingsSurroundingTissue
        {
            get { return _l_zkms_zk_zwzz; }
            set { _l_zkms_zk_zwzz = value; }
        }
        /// <summary>
        /// LeftSpecialCondition, LeftLymphNodeFlag and LeftAppendix are free strings with empty
        /// defaults. Readers have to handle both empty and null, the latter arising when a received
        /// message omits them.
        /// </summary>
        private string _l_zkms_tsqk = string.Empty;
        [DataMember]
        public string LeftSpecialCondition
        {
            get { return _l_zkms_tsqk; }
            set { _l_zkms_tsqk = value; }
        }
        private string _l_zkms_yelbj = string.Empty;
        [DataMember]
        public string LeftLymphNodeFlag
        {
            get { return _l_zkms_yelbj; }
            set { _l_zkms_yelbj = value; }
        }
        private string _l_zkms_fj = string.Empty;
        [DataMember]
        public string LeftAppendix
        {
            get { return _l_zkms_fj; }
            set { _l_zkms_fj = value; }
        }
        /// <summary>
        /// Start of the Right block, which mirrors the Left block member for member down to
        /// RightAppendix; the same rules on strings, the byte size and the decimal size apply here.
        /// </summary>
        private string _r_csms = string.Empty;
        [DataMember]
        public string RightDescription
        {
            get { return _r_csms; }
            set { _r_csms = value; }
        }
        private string _r_csms_zs = string.Empty;
        [DataMember]
        public string RightDescriptionSummary
        {
            get { return _r_csms_zs; }
            set { _r_csms_zs = value; }
        }
        private string _r_csms_rdgkz = string.Empty;
        [DataMember]
        public string RightDescriptionFlag
        {
            get { return _r_csms_rdgkz; }
            set { _r_csms_rdgkz = value; }
        }
        private string _r_csms_nz = string.Empty;
        [DataMember]
        public string RightDescriptionInternal
        {
            get { return _r_csms_nz; }
            set { _r_csms_nz = value; }
        }
        private string _r_zkms_zk = string.Empty;
        [DataMember]
        public string RightFindings
        {
            get { return _r_zkms_zk; }
            set { _r_zkms_zk = value; }
        }
        private string _r_zkms_zk_bw = string.Empty;
        [DataMember]
        public string RightFindingsSite
        {
            get { return _r_zkms_zk_bw; }
            set { _r_zkms_zk_bw = value; }
        }
        private string _r_zkms_zk_xx = string.Empty;
        [DataMember]
        public string RightFindingsDetail
        {
            get { return _r_zkms_zk_xx; }
            set { _r_zkms_zk_xx = value; }
        }
        /// <summary>
        /// The size is stored twice, as on the left: a byte from 0 to 255 here and a decimal in
        /// RightFindingsSizeValue, with nothing reconciling them.
        /// </summary>
        private byte _r_zkms_zk_sz = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte RightFindingsSize
        {
            get { return _r_zkms_zk_sz; }
            set { _r_zkms_zk_sz = value; }
        }
        private decimal _r_zksm_zk_sz_jl = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal RightFindingsSizeValue
        {
            get { return _r_zksm_zk_sz_jl; }
            set { _r_zksm_zk_sz_jl = value; }
        }
        private string _r_zkms_zk_dx = string.Empty;
        [DataMember]
        public string RightFindingsShape
        {
            get { return _r_zkms_zk_dx; }
            set { _r_zkms_zk_dx = value; }
        }
        private string _r_zkms_zk_xz = string.Empty;
        [DataMember]
        public string RightFindingsNature
        {
            get { return _r_zkms_zk_xz; }
            set { _r_zkms_zk_xz = value; }
        }
        private string _r_zkms_zk_fx = string.Empty;
        [DataMember]
        public string RightFindingsDirection
        {
            get { return _r_zkms_zk_fx; }
            set { _r_zkms_zk_fx = value; }
        }
        private string _r_zkms_zk_bj = string.Empty;
        [DataMember]
        public string RightFindingsMargin
        {
            get { return _r_zkms_zk_bj; }
            set { _r_zkms_zk_bj = value; }
        }
        private string _r_zkms_zk_hslx = string.Empty;
        [DataMember]
        public string RightFindingsEchoType
        {
            get { return _r_zkms_zk_hslx; }
            set { _r_zkms_zk_hslx = value; }
        }
        private string _r_zkms_zk_hstz = string.Empty;
        [DataMember]
        public string RightFindingsEchoFeature
        {
            get { return _r_zkms_zk_hstz; }
            set { _r_zkms_zk_hstz = value; }
        }
        private string _r_zkms_zk_xlfb = string.Empty;
        [DataMember]
        public string RightFindingsBloodFlow
        {
            get { return _r_zkms_zk_xlfb; }
            set { _r_zkms_zk_xlfb = value; }
        }
        private string _r_zkms_zk_bytz = string.Empty;
        [DataMember]
        public string RightFindingsOtherFeature
        {
            get { return _r_zkms_zk_bytz; }
            set { _r_zkms_zk_bytz = value; }
        }
        private string _r_zkms_zk_gh = string.Empty;
        [DataMember]
        public string RightFindingsCalcification
        {
            get { return _r_zkms_zk_gh; }
            set { _r_zkms_zk_gh = value; }
        }
        private string _r_zkms_zk_zwzz = string.Empty;
        [DataMember]
        public string RightFindingsSurroundingTissue
        {
            get { return _r_zkms_zk_zwzz; }
            set { _r_zkms_zk_zwzz = value; }
        }
        private string _r_zkms_tsqk = string.Empty;
        [DataMember]
        public string RightSpecialCondition
        {
            get { return _r_zkms_tsqk; }
            set { _r_zkms_tsqk = value; }
        }
        private string _r_zkms_yelbj = string.Empty;
        [DataMember]
        public string RightLymphNodeFlag
        {
            get { return _r_zkms_yelbj; }
            set { _r_zkms_yelbj = value; }
        }
        private string _r_zkms_fj = string.Empty;
        [DataMember]
        public string RightAppendix
        {
            get { return _r_zkms_fj; }
            set { _r_zkms_fj = value; }
        }
        /// <summary>
        /// From here the members describe the report and examination as a whole and have no Left or
        /// Right twin.
        /// </summary>
        private string _bcdh = string.Empty;
        [DataMember]
        public string ReportNumber
        {
            get { return _bcdh; }
            set { _bcdh = value; }
        }
        private string _jcbw = string.Empty;
        [DataMember]
        public string ExamSite
        {
            get { return _jcbw; }
            set { _jcbw = value; }
        }
        /// <summary>
        /// ExamResult and ExamResultNote are independent strings; nothing requires a note when a
        /// result is set, or the reverse.
        /// </summary>
        private string _jcjg = string.Empty;
        [DataMember]
        public string ExamResult
        {
            get { return _jcjg; }
            set { _jcjg = value; }
        }
        private string _jcjg_sm = string.Empty;
        [DataMember]
        public string ExamResultNote
        {
            get { return _jcjg_sm; }
            set { _jcjg_sm = value; }
        }
        private string _clyj = string.Empty;
        [DataMember]
        public string Recommendation
        {
            get { return _clyj; }
            set { _clyj = value; }
        }
        /// <summary>
        /// ExamDate is separate from RecordDate and last_modified, and no code orders them, so an
        /// exam date later than the record date is accepted.
        /// </summary>
        private DateTime _jcrq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ExamDate
        {
            get { return _jcrq; }
            set { _jcrq = value; }
        }
        private string _jcys = string.Empty;
        [DataMember]
        public string Examiner
        {
            get { return _jcys; }
            set { _jcys = value; }
        }
        /// <summary>
        /// jcysid is serialized under that lowercase name. Members are sorted by ordinal name
        /// comparison, so the lowercase names come after every capitalized one, and the tail of the
        /// XML is jcysid, last_modified, status.
        /// </summary>
        private string _jcysid = string.Empty;
        [DataMember]
        public string jcysid
        {
            get { return _jcysid; }
            set { _jcysid = value; }
        }
        /// <summary>
        /// ExamUnitId and ExamUnitName are stored independently of UnitId, so the examining unit
        /// and the record's unit can differ without any check.
        /// </summary>
        private string _jcdwid = string.Empty;
        [DataMember]
        public string ExamUnitId
        {
            get { return _jcdwid; }
            set { _jcdwid = value; }
        }
        private string _jcdwmc = string.Empty;
        [DataMember]
        public string ExamUnitName
        {
            get { return _jcdwmc; }
            set { _jcdwmc = value; }
        }
        /// <summary>
        /// Remark is a different member from RecordRemark in the header; both are serialized, under
        /// separate element names.
        /// </summary>
        private string _bz = string.Empty;
        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }
        private string _dwid = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// State is a byte, so an out-of-range number in incoming XML fails deserialization rather
        /// than being clamped.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// last_modified is only stored: no setter here stamps it when other members change, so
        /// callers have to assign it themselves.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
