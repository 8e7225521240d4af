/*
 * Holds one gynecological exam entry as a data-contract object. It has forty-six private fields,
 * each behind a get/set property marked DataMember, with no logic in any accessor. It opens with
 * the same eight-property log header as the other record classes here. Exam findings follow,
 * grouped by body site, often as a finding plus a free-text description. Then come clinical
 * diagnosis, exam date, examining unit, examiner, UnitId, State and last_modified. Values are
 * stored and returned exactly as given, null included, so validation beyond the construction
 * defaults belongs to callers.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only DataMember properties are serialized, each under its own property name. With no Order
    /// given, the data-contract serializer writes members alphabetically rather than in declaration
    /// order. So reordering properties here leaves the output unchanged, but renaming any of them
    /// changes it.
    /// </summary>
    [DataContract]
    public class GynecologyExamRecord
    {
        /// <summary>
        /// The string.Empty defaults hold only for objects built with new. The deserializer
        /// bypasses constructors and initializers, so any string absent from the payload
        /// deserializes as null.
        /// </summary>
        private string _rzid=string.Empty;
        private string _czyid=string.Empty;
        private string _czyxm=string.Empty;
        /// <summary>
        /// LogDate and ExamDate start at the shared null-date constant, so "not set" tests must
        /// compare against that constant. A deserialized record that lacks a date carries
        /// default(DateTime) instead.
        /// </summary>
        private System.DateTime _rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _rzbz=string.Empty;
        private string _yhid=string.Empty;
        private string _djid=string.Empty;
        /// <summary>
        /// The vulva, vagina, cervix and uterine-body entries come in pairs: a plain field behind a
        /// ...Finding property and a _sm field behind the matching ...Description property. The two
        /// halves of a pair are stored separately, and setting one leaves the other untouched.
        /// </summary>
        private string _wy=string.Empty;
        private string _wy_sm=string.Empty;
        private string _yd=string.Empty;
        private string _yd_sm=string.Empty;
        private string _fmw=string.Empty;
        private string _fmw_sm=string.Empty;
        private string _zgj=string.Empty;
        private string _zgj_sm=string.Empty;
        /// <summary>
        /// Beyond UterusFinding, the uterus group has five more members. UterusPosition maps to
        /// _zg_zd. Three position properties map to _zg_zw_dx, _zg_zw_xz and _zg_zw_wz.
        /// UterusDescription maps to _zg_sm. Only the property names appear in serialized output.
        /// </summary>
        private string _zg=string.Empty;
        private string _zg_zd=string.Empty;
        private string _zg_zw_dx=string.Empty;
        private string _zg_zw_xz=string.Empty;
        private string _zg_zw_wz=string.Empty;
        private string _zg_sm=string.Empty;
        /// <summary>
        /// Each side of the appendage group has its own three fields: _l_ fields sit behind the
        /// Left... properties and _r_ fields behind the Right... ones. The sides share no storage,
        /// so filling one side leaves the other at its empty default.
        /// </summary>
        private string _fj=string.Empty;
        private string _fj_zw_l_dx=string.Empty;
        private string _fj_zw_l_xz=string.Empty;
        private string _fj_zw_l_wz=string.Empty;
        private string _fj_zw_r_dx=string.Empty;
        private string _fj_zw_r_xz=string.Empty;
        private string _fj_zw_r_wz=string.Empty;
        private string _fj_sm=string.Empty;
        /// <summary>
        /// A second cervix group of six fields sits apart from CervixFinding and CervixDescription.
        /// All eight are independent strings, and nothing here keeps them consistent with each
        /// other.
        /// </summary>
        private string _fmw_qjd=string.Empty;
        private string _fmw_dc=string.Empty;
        private string _fmw_jsjmj=string.Empty;
        private string _fmw_jdnj=string.Empty;
        private string _fmw_xsxb=string.Empty;
        private string _fmw_qt=string.Empty;
        /// <summary>
        /// ClinicalDiagnosisRemark has its own field, so changing or clearing ClinicalDiagnosis
        /// does not affect it.
        /// </summary>
        private string _lczd=string.Empty;
        private string _lczd_bz=string.Empty;
        private System.DateTime _jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _jcdwid=string.Empty;
        private string _jcdwmc=string.Empty;
        private string _jcr=string.Empty;
        private string _jcrid=string.Empty;
        private string _dwid=string.Empty;
        /// <summary>
        /// State is a byte in the range 0 to 255. It starts at the shared byte default, and nothing
        /// here checks or interprets its value.
        /// </summary>
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The empty constructor leaves all defaulting to the field initializers.
        /// </summary>
        public GynecologyExamRecord()
        {
        }

        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid= value; }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid= value; }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm= value; }
        }
        [DataMember]
        public System.DateTime LogDate
        {
            get { return _rq; }
            set { _rq= value; }
        }
        /// <summary>
        /// status keeps its lowercase spelling, which is also its serialized name; jcrid and
        /// last_modified below behave the same way.
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status= value; }
        }
        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz= value; }
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid= value; }
        }
        [DataMember]
        public string RegistrationId
        {
            get { return _djid; }
            set { _djid= value; }
        }
        [DataMember]
        public string VulvaFinding
        {
            get { return _wy; }
            set { _wy= value; }
        }
        [DataMember]
        public string VulvaDescription
        {
            get { return _wy_sm; }
            set { _wy_sm= value; }
        }
        [DataMember]
        public string VaginaFinding
        {
            get { return _yd; }
            set { _yd= value; }
        }
        [DataMember]
        public string VaginaDescription
        {
            get { return _yd_sm; }
            set { _yd_sm= value; }
        }
        [DataMember]
        public string CervixFinding
        {
            get { return _fmw; }
            set { _fmw= value; }
        }
        [DataMember]
        public string CervixDescription
        {
            get { return _fmw_sm; }
            set { _fmw_sm= value; }
        }
        [DataMember]
        public string UterineBodyFinding
        {
            get { return _zgj; }
            set { _zgj= value; }
        }
        [DataMember]
        public string UterineBodyDescription
        {
            get { return _zgj_sm; }
            set { _zgj_sm= value; }
        }
        [DataMember]
        public string UterusFinding
        {
            get { return _zg; }
            set { _zg= value; }
        }
        /// <summary>
        /// UterusPosition and the three position properties after it are plain strings; nothing
        /// here limits which values they accept.
        /// </summary>
        [DataMember]
        public string UterusPosition
        {
            get { return _zg_zd; }
            set { _zg_zd= value; }
        }
        [DataMember]
        public string UterusAnteriorPosition
        {
            get { return _zg_zw_dx; }
            set { _zg_zw_dx= value; }
        }
        [DataMember]
        public string UterusMidPosition
        {
            get { return _zg_zw_xz; }
            set { _zg_zw_xz= value; }
        }
        [DataMember]
        public string UterusPosteriorPosition
        {
            get { return _zg_zw_wz; }
            set { _zg_zw_wz= value; }
        }
        [DataMember]
        public string UterusDescription
        {
            get { return _zg_sm; }
            set { _zg_sm= value; }
        }
        [DataMember]
        public string AppendageFinding
        {
            get { return _fj; }
            set { _fj= value; }
        }
        /// <summary>
        /// The six appendage-side properties run left before right, and each one maps to exactly
        /// one field.
        /// </summary>
        [DataMember]
        public string LeftAppendageAnterior
        {
            get { return _fj_zw_l_dx; }
            set { _fj_zw_l_dx= value; }
        }
        [DataMember]
        public string LeftAppendageMiddle
        {
            get { return _fj_zw_l_xz; }
            set { _fj_zw_l_xz= value; }
        }
        [DataMember]
        public string LeftAppendagePosterior
        {
            get { return _fj_zw_l_wz; }
            set { _fj_zw_l_wz= value; }
        }
        [DataMember]
        public string RightAppendageAnterior
        {
            get { return _fj_zw_r_dx; }
            set { _fj_zw_r_dx= value; }
        }
        [DataMember]
        public string RightAppendageMiddle
        {
            get { return _fj_zw_r_xz; }
            set { _fj_zw_r_xz= value; }
        }
        [DataMember]
        public string RightAppendagePosterior
        {
            get { return _fj_zw_r_wz; }
            set { _fj_zw_r_wz= value; }
        }
        [DataMember]
        public string AppendageDescription
        {
            get { return _fj_sm; }
            set { _fj_sm= value; }
        }
        [DataMember]
        public string CervixBorder
        {
            get { return _fmw_qjd; }
            set { _fmw_qjd= value; }
        }
        [DataMember]
        public string CervixSurface
        {
            get { return _fmw_dc; }
            set { _fmw_dc= value; }
        }
        [DataMember]
        public string CervixSquamousEpithelium
        {
            get { return _fmw_jsjmj; }
            set { _fmw_jsjmj= value; }
        }
        [DataMember]
        public string CervixGlandularEpithelium
        {
            get { return _fmw_jdnj; }
            set { _fmw_jdnj= value; }
        }
        [DataMember]
        public string CervixTransformationZone
        {
            get { return _fmw_xsxb; }
            set { _fmw_xsxb= value; }
        }
        [DataMember]
        public string CervixOther
        {
            get { return _fmw_qt; }
            set { _fmw_qt= value; }
        }
        [DataMember]
        public string ClinicalDiagnosis
        {
            get { return _lczd; }
            set { _lczd= value; }
        }
        [DataMember]
        public string ClinicalDiagnosisRemark
        {
            get { return _lczd_bz; }
            set { _lczd_bz= value; }
        }
        [DataMember]
        public System.DateTime ExamDate
        {
            get { return _jcrq; }
            set { _jcrq= value; }
        }
        /// <summary>
        /// ExamUnitId and ExamUnitName describe the examining unit. They are distinct from UnitId
        /// further down, which stores _dwid, and the two are set independently.
        /// </summary>
        [DataMember]
        public string ExamUnitId
        {
            get { return _jcdwid; }
            set { _jcdwid= value; }
        }
        [DataMember]
        public string ExamUnitName
        {
            get { return _jcdwmc; }
            set { _jcdwmc= value; }
        }
        [DataMember]
        public string Examiner
        {
            get { return _jcr; }
            set { _jcr= value; }
        }
        [DataMember]
        public string jcrid
        {
            get { return _jcrid; }
            set { _jcrid= value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid= value; }
        }
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt= value; }
        }
        /// <summary>
        /// last_modified changes only when a caller assigns it; no other setter here touches it.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified= value; }
        }
    }
}
