/*
 * Carries one assessment record as a data contract. Every private field backs one public property
 * whose getter returns it and whose setter replaces it. Every property is marked [DataMember], so
 * a data contract serializer reads and writes it, mostly under a short key set by Name. Fields
 * start at string.Empty or at constants from eroStandComm.DefaultValue, so an instance made with
 * new reads no nulls until a caller assigns one. Nothing is computed, validated or linked between
 * members, so callers alone keep related groups, such as the creation, update and deletion
 * details, consistent.
 */
using System;
using System.Runtime.Serialization;
using System.Data.SqlClient;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: only members marked [DataMember] are written or
    /// read, and the private fields are never serialized directly, so a new value needs both a
    /// property and the attribute to appear in serialized output.
    /// </summary>
    [DataContract]
    public class AssessmentReport
    {
        #region private members...
        /// <summary>
        /// These initializers apply only to objects created through the constructor. A data
        /// contract serializer builds instances without running constructors or field initializers,
        /// so a key missing from incoming data leaves its string at null and its DateTime at
        /// DateTime.MinValue rather than at the defaults set here.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// DateTime cannot hold null, so an unset date is represented by the shared
        /// DefaultValueForNullDate constant; code checking whether RecordDate or any other date
        /// here was filled has to compare against that same constant, not against null.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _daid = string.Empty;
        private string _n_grid = string.Empty;
        private string _grid = string.Empty;
        private string _jcjg = string.Empty;
        private string _jgpd = string.Empty;
        private string _yxyj = string.Empty;
        private string _ysjy = string.Empty;
        /// <summary>
        /// Unlike the other dates, _fxrq is a string, so whatever text is assigned is kept and
        /// serialized as is, with no parsing or date check.
        /// </summary>
        private string _fxrq = string.Empty;
        private string _zxzdjg = string.Empty;
        private string _qz_qm = string.Empty;
        private DateTime _qz_txrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _zf_qm = string.Empty;
        private DateTime _zf_txrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _pgqk = string.Empty;
        private string _ysqm = string.Empty;
        private DateTime _ys_txrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyxm = string.Empty;
        private string _cjczyid = string.Empty;
        private DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private string _gxczyid = string.Empty;
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        /// <summary>
        /// _zt is a byte starting at DefaultValueForByte; this class gives no meaning to any
        /// particular value and limits its range only by the byte type.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion

        #region constructor and destructor...
        /// <summary>
        /// AssessmentReport
        /// </summary>
        public AssessmentReport()
        {
        }
        #endregion

        #region private members mapping to the table's fields...
        /// <summary>
        /// Name fixes the serialized key independently of the property name: renaming RecordId
        /// leaves the key rzid unchanged, while editing Name changes the key that every producer
        /// and consumer of this contract must use.
        /// </summary>
        [DataMember(Name = "rzid")]
        public string RecordId
        {
            get
            {
                return _rzid;
            }
            // The setter stores the value exactly as given, with no null, length or trim check;
            // assigning null replaces the empty-string default, and later readers and the
            // serializer then see null. All other setters here behave the same way.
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
         /// [DataMember] without Name uses the property name itself as the key, so here the key is
         /// status and renaming the property changes the contract; n_grid and last_modified follow
         /// the same rule. With no Order set, members are serialized in alphabetical key order, not
         /// in declaration order.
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
         [DataMember(Name = "sjid")]
        public string ReportId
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
         /// n_grid and PersonId (key grid) are stored side by side as independent strings; nothing
         /// here copies one into the other or checks that they agree.
         /// </summary>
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
         [DataMember(Name = "jcjg")]
        public string InspectionResult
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
         [DataMember(Name = "jgpd")]
        public string JudgmentConclusion
        {
            get
            {
                return _jgpd;
            }
            set
            {
                _jgpd = value;
            }
        }
         [DataMember(Name = "yxyj")]
        public string OpinionText
        {
            get
            {
                return _yxyj;
            }
            set
            {
                _yxyj = value;
            }
        }
         [DataMember(Name = "ysjy")]
        public string ReviewOpinion
        {
            get
            {
                return _ysjy;
            }
            set
            {
                _ysjy = value;
            }
        }
         /// <summary>
         /// AnalysisDate exposes the string field _fxrq, so callers format and parse its text
         /// themselves.
         /// </summary>
         [DataMember(Name = "fxrq")]
        public string AnalysisDate
        {
            get
            {
                return _fxrq;
            }
            set
            {
                _fxrq = value;
            }
        }
         [DataMember(Name = "zxzdjg")]
        public string FinalDiagnosis
        {
            get
            {
                return _zxzdjg;
            }
            set
            {
                _zxzdjg = value;
            }
        }
         /// <summary>
         /// Signatures and their fill dates come in three pairs: SignerSignature with
         /// SignerFillDate, ReviewerSignature with ReviewerFillDate, and AcceptorSignature with
         /// AcceptorFillDate. Each half is set on its own, so a signature can be present while its
         /// date still holds the null-date constant.
         /// </summary>
         [DataMember(Name = "qz_qm")]
        public string SignerSignature
        {
            get
            {
                return _qz_qm;
            }
            set
            {
                _qz_qm = value;
            }
        }
         [DataMember(Name = "qz_txrq")]
        public DateTime SignerFillDate
        {
            get
            {
                return _qz_txrq;
            }
            set
            {
                _qz_txrq = value;
            }
        }
         [DataMember(Name = "zf_qm")]
        public string ReviewerSignature
        {
            get
            {
                return _zf_qm;
            }
            set
            {
                _zf_qm = value;
            }
        }
         [DataMember(Name = "zf_txrq")]
        public DateTime ReviewerFillDate
        {
            get
            {
                return _zf_txrq;
            }
            set
            {
                _zf_txrq = value;
            }
        }
         [DataMember(Name = "pgqk")]
        public string AssessmentStatus
        {
            get
            {
                return _pgqk;
            }
            set
            {
                _pgqk = value;
            }
        }
         [DataMember(Name = "ysqm")]
        public string AcceptorSignature
        {
            get
            {
                return _ysqm;
            }
            set
            {
                _ysqm = value;
            }
        }
         [DataMember(Name = "ys_txrq")]
        public DateTime AcceptorFillDate
        {
            get
            {
                return _ys_txrq;
            }
            set
            {
                _ys_txrq = value;
            }
        }
         /// <summary>
         /// Creation, update and deletion details each consist of a date plus an operator name and
         /// id; nothing here fills them automatically, so CreatedDate and UpdatedDate keep their
         /// defaults until a caller sets them.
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
         [DataMember(Name = "gxrq")]
        public DateTime UpdatedDate
        {
            get
            {
                return _gxrq;
            }
            set
            {
                _gxrq = value;
            }
        }
         [DataMember(Name = "gxczyxm")]
        public string UpdaterName
        {
            get
            {
                return _gxczyxm;
            }
            set
            {
                _gxczyxm = value;
            }
        }
         [DataMember(Name = "gxczyid")]
        public string UpdaterId
        {
            get
            {
                return _gxczyid;
            }
            set
            {
                _gxczyid = value;
            }
        }
         /// <summary>
         /// Setting DeletedDate, DeleterId or DeleterName does not change RecordState, and changing
         /// RecordState does not clear them; any link between the deletion details and the state
         /// byte lives outside this class.
         /// </summary>
         [DataMember(Name = "scrq")]
        public DateTime DeletedDate
        {
            get
            {
                return _scrq;
            }
            set
            {
                _scrq = value;
            }
        }
         [DataMember(Name = "scczyid")]
        public string DeleterId
        {
            get
            {
                return _scczyid;
            }
            set
            {
                _scczyid = value;
            }
        }
         [DataMember(Name = "scczyxm")]
        public string DeleterName
        {
            get
            {
                return _scczyxm;
            }
            set
            {
                _scczyxm = value;
            }
        }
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
         /// last_modified is serialized under its own property name; like every member it is only
         /// stored, so it is not refreshed when other properties change.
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
