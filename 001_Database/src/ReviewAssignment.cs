/*
 * Carries one review assignment as a data contract: archive and reviewer keys, an issue with its
 * date, criterion and time, a decision with level and reason, and rectification and enforcement
 * follow-up values. Values live in private fields and reach the serialized form only through the
 * [DataMember] properties. No property validates or derives anything. Flags, timestamps and
 * name-and-id pairs are set one by one and stay consistent only through the caller. Booleans start
 * false, strings empty, and numbers, dates and bytes from DefaultValue members.
 */
namespace Database
{
    using eroStandComm;
    using System;
    using System.Runtime.Serialization;

    [DataContract]
    public class ReviewAssignment
    {
        private string _yhid = string.Empty;
        /// <summary>
        /// Booleans are initialized to false, which equals default(bool), so a flag missing from a
        /// deserialized payload reads the same as on a constructed instance. Only the string, date,
        /// decimal, int and byte fields can differ between the two routes.
        /// </summary>
        private bool _kyyx = false;
        private string _gwlb = string.Empty;
        private string _gwycfid = string.Empty;
        private string _gwycfysid = string.Empty;
        private string _gwys = string.Empty;
        private string _gwzg = string.Empty;
        private string _glyd = string.Empty;
        private System.DateTime _fxrq = DefaultValue.DefaultValueForNullDate;
        private string _fxyz = string.Empty;
        /// <summary>
        /// The int in _fxyz2 sits beside the text in _fxyz and the unit text in _fxyzdw, and all
        /// three are stored separately. For example, text of "5" alongside a number still at
        /// DefaultValue.DefaultValueForInt is a possible state.
        /// </summary>
        private int _fxyz2 = DefaultValue.DefaultValueForInt;
        private string _fxyzdw = string.Empty;
        /// <summary>
        /// The time is kept as a string in _fxsj while the date is a DateTime in _fxrq. Nothing
        /// parses or combines them, so no format is enforced on the time text.
        /// </summary>
        private string _fxsj = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// Decimal stores values such as 0.1 exactly rather than as a binary approximation. A
        /// constructed record starts from DefaultValue.DefaultValueForDecimal, while a deserialized
        /// record missing Score gets 0m.
        /// </summary>
        private decimal _pf = DefaultValue.DefaultValueForDecimal;
        private bool _qzyx = false;
        /// <summary>
        /// The enforcement time is a separate value from the _qzyx flag and is not stamped when
        /// that flag changes.
        /// </summary>
        private System.DateTime _qzyx_sj = DefaultValue.DefaultValueForNullDate;
        private string _qzys_qzys = string.Empty;
        private string _qzys_qzyy = string.Empty;
        private string _qzys_qzjg = string.Empty;
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private string _ysid = string.Empty;
        private string _ysdm = string.Empty;
        private string _zdjb_mc = string.Empty;
        private string _zdys = string.Empty;
        private string _zdysid = string.Empty;
        /// <summary>
        /// The level is a byte with its text name held separately in _zdjb_mc. Changing
        /// DecisionLevel does not update DecisionLevelName, and any value from 0 to 255 is
        /// accepted.
        /// </summary>
        private byte _zdjb = DefaultValue.DefaultValueForByte;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _zdyyid = string.Empty;
        private string _zdyymc = string.Empty;
        /// <summary>
        /// _zg, _zg_sd, _zgsm and _zgsj are independent. Setting IsRectified to true leaves
        /// RectificationTime at its start date unless the caller assigns one, and clearing the flag
        /// resets neither the time nor the texts.
        /// </summary>
        private bool _zg = false;
        private string _zg_sd = string.Empty;
        private string _zgsm = string.Empty;
        private System.DateTime _zgsj = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// UserId, ArchiveId, UnitId, Status and last_modified use the same property names as the
        /// other record classes in this namespace, so they serialize under identical member names.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return this._yhid;
            }
            set
            {
                this._yhid = value;
            }
        }
        /// <summary>
        /// ArchiveReviewId and ArchiveId are two separate string keys, neither generated here. A
        /// new instance has both empty until a caller assigns them.
        /// </summary>
        [DataMember]
        public string ArchiveReviewId
        {
            get
            {
                return this._gwycfysid;
            }
            set
            {
                this._gwycfysid = value;
            }
        }
        [DataMember]
        public string ArchiveId
        {
            get
            {
                return this._gwycfid;
            }
            set
            {
                this._gwycfid = value;
            }
        }
        [DataMember]
        public string ArchiveCategory
        {
            get
            {
                return this._gwlb;
            }
            set
            {
                this._gwlb = value;
            }
        }
        [DataMember]
        public string ArchiveReviewer
        {
            get
            {
                return this._gwys;
            }
            set
            {
                this._gwys = value;
            }
        }
        /// <summary>
        /// ReviewerId and ReviewerCode are separate strings with no link to ArchiveReviewer, so any
        /// combination is accepted, including an id without a name.
        /// </summary>
        [DataMember]
        public string ReviewerId
        {
            get
            {
                return this._ysid;
            }
            set
            {
                this._ysid = value;
            }
        }
        [DataMember]
        public string ReviewerCode
        {
            get
            {
                return this._ysdm;
            }
            set
            {
                this._ysdm = value;
            }
        }
        /// <summary>
        /// IssueDate keeps whatever DateTime is assigned, including its Kind; this class does no
        /// conversion between local and UTC time.
        /// </summary>
        [DataMember]
        public System.DateTime IssueDate
        {
            get
            {
                return this._fxrq;
            }
            set
            {
                this._fxrq = value;
            }
        }
        [DataMember]
        public string IssueCriterion
        {
            get
            {
                return this._fxyz;
            }
            set
            {
                this._fxyz = value;
            }
        }
        [DataMember]
        public int IssueCriterionNumber
        {
            get
            {
                return this._fxyz2;
            }
            set
            {
                this._fxyz2 = value;
            }
        }
        [DataMember]
        public string IssueCriterionUnit
        {
            get
            {
                return this._fxyzdw;
            }
            set
            {
                this._fxyzdw = value;
            }
        }
        [DataMember]
        public string IssueTime
        {
            get
            {
                return this._fxsj;
            }
            set
            {
                this._fxsj = value;
            }
        }
        /// <summary>
        /// No range is imposed, so negative scores and extra decimal places are kept exactly as
        /// set.
        /// </summary>
        [DataMember]
        public decimal Score
        {
            get
            {
                return this._pf;
            }
            set
            {
                this._pf = value;
            }
        }
        /// <summary>
        /// DecisionReasonId and DecisionReasonName, like DecisionReviewer and DecisionReviewerId,
        /// are independent strings; updating one never refreshes its partner.
        /// </summary>
        [DataMember]
        public string DecisionReasonId
        {
            get
            {
                return this._zdyyid;
            }
            set
            {
                this._zdyyid = value;
            }
        }
        [DataMember]
        public string DecisionReasonName
        {
            get
            {
                return this._zdyymc;
            }
            set
            {
                this._zdyymc = value;
            }
        }
        [DataMember]
        public string DecisionReviewer
        {
            get
            {
                return this._zdys;
            }
            set
            {
                this._zdys = value;
            }
        }
        [DataMember]
        public string DecisionReviewerId
        {
            get
            {
                return this._zdysid;
            }
            set
            {
                this._zdysid = value;
            }
        }
        [DataMember]
        public byte DecisionLevel
        {
            get
            {
                return this._zdjb;
            }
            set
            {
                this._zdjb = value;
            }
        }
        [DataMember]
        public string DecisionLevelName
        {
            get
            {
                return this._zdjb_mc;
            }
            set
            {
                this._zdjb_mc = value;
            }
        }
        [DataMember]
        public string ManagementRemark
        {
            get
            {
                return this._glyd;
            }
            set
            {
                this._glyd = value;
            }
        }
        [DataMember]
        public string ArchiveRectification
        {
            get
            {
                return this._gwzg;
            }
            set
            {
                this._gwzg = value;
            }
        }
        [DataMember]
        public bool IsRectified
        {
            get
            {
                return this._zg;
            }
            set
            {
                this._zg = value;
            }
        }
        [DataMember]
        public System.DateTime RectificationTime
        {
            get
            {
                return this._zgsj;
            }
            set
            {
                this._zgsj = value;
            }
        }
        [DataMember]
        public string RectificationExplanation
        {
            get
            {
                return this._zgsm;
            }
            set
            {
                this._zgsm = value;
            }
        }
        [DataMember]
        public string RectificationNote
        {
            get
            {
                return this._zg_sd;
            }
            set
            {
                this._zg_sd = value;
            }
        }
        /// <summary>
        /// IsAvailable and IsEnforceable are separate flags, so both, either or neither may be true
        /// at once.
        /// </summary>
        [DataMember]
        public bool IsAvailable
        {
            get
            {
                return this._kyyx;
            }
            set
            {
                this._kyyx = value;
            }
        }
        [DataMember]
        public bool IsEnforceable
        {
            get
            {
                return this._qzyx;
            }
            set
            {
                this._qzyx = value;
            }
        }
        /// <summary>
        /// While IsEnforceable is true, EnforceTime still holds its start value from
        /// DefaultValue.DefaultValueForNullDate unless a caller sets it, so code reading the time
        /// cannot rely on the flag alone.
        /// </summary>
        [DataMember]
        public System.DateTime EnforceTime
        {
            get
            {
                return this._qzyx_sj;
            }
            set
            {
                this._qzyx_sj = value;
            }
        }
        /// <summary>
        /// The enforcement officer, reason and result are free text. An empty string marks them
        /// unset on a constructed instance, and null does so after deserializing a payload without
        /// these members.
        /// </summary>
        [DataMember]
        public string EnforcementOfficer
        {
            get
            {
                return this._qzys_qzys;
            }
            set
            {
                this._qzys_qzys = value;
            }
        }
        [DataMember]
        public string EnforcementReason
        {
            get
            {
                return this._qzys_qzyy;
            }
            set
            {
                this._qzys_qzyy = value;
            }
        }
        [DataMember]
        public string EnforcementResult
        {
            get
            {
                return this._qzys_qzjg;
            }
            set
            {
                this._qzys_qzjg = value;
            }
        }
        [DataMember]
        public string UnitId
        {
            get
            {
                return this._dwid;
            }
            set
            {
                this._dwid = value;
            }
        }
        [DataMember]
        public byte Status
        {
            get
            {
                return this._zt;
            }
            set
            {
                this._zt = value;
            }
        }
        /// <summary>
        /// Changing any other property leaves last_modified as it was, because no accessor here
        /// touches it.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get
            {
                return this._last_modified;
            }
            set
            {
                this._last_modified = value;
            }
        }
    }
}
