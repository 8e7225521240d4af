/*
 * Holds one record of forty fields as a data contract, each behind a property that returns or
 * stores its value with no logic. The fields fall into groups: identity and contact data,
 * registration details, three release-reason strings, a management block and a transfer block.
 * Each block is led by a bool flag that nothing ties to its dates, names or ids. A data contract
 * serializer carries the values under the attribute names in ordinal order. New instances start
 * from empty strings, false and the DefaultValue members; deserialized ones start from the type
 * defaults.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Name and Namespace identify the type to peers; the class name is not part of the serialized
    /// form.
    /// </summary>
    [DataContract(Name = "rz_sj_ycf_yqgl", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class EpidemicRecord
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _yqid = string.Empty;
        private string _grid = string.Empty;
        /// <summary>
        /// ContactNumber is a string, so leading zeros and any separators survive as assigned; no
        /// format check is made.
        /// </summary>
        private string _lxdh = string.Empty;
        /// <summary>
        /// RegisterDate, ReportDate, ManageDate and TransferDate start at the DefaultValue date
        /// only for new instances. If absent from deserialized data they are default(DateTime).
        /// </summary>
        private DateTime _djrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// RegisterPeriod is a byte holding 0 to 255, and a cast like (byte)256 wraps to 0 before
        /// the setter sees it.
        /// </summary>
        private byte _djnl = DefaultValue.DefaultValueForByte;
        private DateTime _mcyj = DefaultValue.DefaultValueForNullDate;
        private string _ycq = string.Empty;
        /// <summary>
        /// RegisterMark is a string while RegisterMarkSecond is a byte. They are serialized as
        /// "djyz" and "djyz2", and no code here relates them.
        /// </summary>
        private string _djyz = string.Empty;
        private byte _djyz2 = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// AbnormalFlag and ContactFlag are bytes rather than bools, so values other than 0 and 1
        /// are stored as given.
        /// </summary>
        private byte _yc = DefaultValue.DefaultValueForByte;
        private byte _cc = DefaultValue.DefaultValueForByte;
        private string _djr = string.Empty;
        private string _djrid = string.Empty;
        private string _djjgmc = string.Empty;
        private string _djjgid = string.Empty;
        /// <summary>
        /// ReleaseReason, ReleaseReasonId and ReleaseReasonOther are three unrelated strings.
        /// Setting the id does not fill the text, and the other-reason text is kept even when an id
        /// is present.
        /// </summary>
        private string _yxjdyy = string.Empty;
        private string _yxjdyyid = string.Empty;
        private string _yxjdyy_wdyy = string.Empty;
        /// <summary>
        /// IsManaged starts false, and its block (ManageDate, ManageUnit, gldwid, ManageDoctor,
        /// glysid) keeps whatever was assigned; clearing the flag does not reset those values.
        /// </summary>
        private bool _gl = false;
        private DateTime _gl_rq = DefaultValue.DefaultValueForNullDate;
        private string _gldw = string.Empty;
        private string _gldwid = string.Empty;
        private string _glys = string.Empty;
        private string _glysid = string.Empty;
        /// <summary>
        /// IsTransferred works the same way for its transfer date, reason, person and gl_zz_zzrid:
        /// the flag and the details are set independently.
        /// </summary>
        private bool _gl_zz = false;
        private DateTime _gl_zz_rq = DefaultValue.DefaultValueForNullDate;
        private string _gl_zz_yy = string.Empty;
        private string _gl_zz_zzr = string.Empty;
        private string _gl_zz_zzrid = string.Empty;
        /// <summary>
        /// IsCompleted is not computed from the other flags; it holds only the last value assigned.
        /// </summary>
        private bool _wcbj = false;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember(Name = "rzid")]
        public string LogId {
            get {
                return _rzid;
            }
            set {
                _rzid = value;
            }
        }
        [DataMember(Name = "czyid")]
        public string OperatorId {
            get {
                return _czyid;
            }
            set {
                _czyid = value;
            }
        }
        [DataMember(Name = "czyxm")]
        public string OperatorName {
            get {
                return _czyxm;
            }
            set {
                _czyxm = value;
            }
        }
        [DataMember(Name = "rq")]
        public DateTime RecordDate {
            get {
                return _rq;
            }
            set {
                _rq = value;
            }
        }
        [DataMember]
        public string status {
            get {
                return _status;
            }
            set {
                _status = value;
            }
        }
        [DataMember(Name = "rzbz")]
        public string LogRemark {
            get {
                return _rzbz;
            }
            set {
                _rzbz = value;
            }
        }
        [DataMember(Name = "yhid")]
        public string UserId {
            get {
                return _yhid;
            }
            set {
                _yhid = value;
            }
        }
        [DataMember(Name = "yqid")]
        public string EpidemicId {
            get {
                return _yqid;
            }
            set {
                _yqid = value;
            }
        }
        /// <summary>
        /// PersonId ("grid") and UserId ("yhid") are separate identifiers; nothing here checks that
        /// they agree.
        /// </summary>
        [DataMember(Name = "grid")]
        public string PersonId {
            get {
                return _grid;
            }
            set {
                _grid = value;
            }
        }
        [DataMember(Name = "lxdh")]
        public string ContactNumber {
            get {
                return _lxdh;
            }
            set {
                _lxdh = value;
            }
        }
        [DataMember(Name = "djrq")]
        public DateTime RegisterDate {
            get {
                return _djrq;
            }
            set {
                _djrq = value;
            }
        }
        [DataMember(Name = "djnl")]
        public byte RegisterPeriod {
            get {
                return _djnl;
            }
            set {
                _djnl = value;
            }
        }
        /// <summary>
        /// ReportDate is serialized as "mcyj"; no order between it and RegisterDate is checked.
        /// </summary>
        [DataMember(Name = "mcyj")]
        public DateTime ReportDate {
            get {
                return _mcyj;
            }
            set {
                _mcyj = value;
            }
        }
        [DataMember(Name = "ycq")]
        public string AbnormalArea {
            get {
                return _ycq;
            }
            set {
                _ycq = value;
            }
        }
        [DataMember(Name = "djyz")]
        public string RegisterMark {
            get {
                return _djyz;
            }
            set {
                _djyz = value;
            }
        }
        [DataMember(Name = "djyz2")]
        public byte RegisterMarkSecond {
            get {
                return _djyz2;
            }
            set {
                _djyz2 = value;
            }
        }
        [DataMember(Name = "yc")]
        public byte AbnormalFlag {
            get {
                return _yc;
            }
            set {
                _yc = value;
            }
        }
        [DataMember(Name = "cc")]
        public byte ContactFlag {
            get {
                return _cc;
            }
            set {
                _cc = value;
            }
        }
        /// <summary>
        /// Registrar and djrid, like RegistrarOrgName and RegistrarOrgId, are name and id pairs
        /// stored separately; changing a name never updates its id.
        /// </summary>
        [DataMember(Name = "djr")]
        public string Registrar {
            get {
                return _djr;
            }
            set {
                _djr = value;
            }
        }
        /// <summary>
        /// djrid, gldwid, glysid and gl_zz_zzrid have no Name, so each serializes under its
        /// property name, and renaming one changes the contract.
        /// </summary>
        [DataMember]
        public string djrid {
            get {
                return _djrid;
            }
            set {
                _djrid = value;
            }
        }
        [DataMember(Name = "djjgmc")]
        public string RegistrarOrgName {
            get {
                return _djjgmc;
            }
            set {
                _djjgmc = value;
            }
        }
        [DataMember(Name = "djjgid")]
        public string RegistrarOrgId {
            get {
                return _djjgid;
            }
            set {
                _djjgid = value;
            }
        }
        [DataMember(Name = "yxjdyy")]
        public string ReleaseReason {
            get {
                return _yxjdyy;
            }
            set {
                _yxjdyy = value;
            }
        }
        [DataMember(Name = "yxjdyyid")]
        public string ReleaseReasonId {
            get {
                return _yxjdyyid;
            }
            set {
                _yxjdyyid = value;
            }
        }
        [DataMember(Name = "yxjdyy_wdyy")]
        public string ReleaseReasonOther {
            get {
                return _yxjdyy_wdyy;
            }
            set {
                _yxjdyy_wdyy = value;
            }
        }
        /// <summary>
        /// Ordinal ordering puts "gl" first, then "gl_rq", "gl_zz", "gl_zz_rq", "gl_zz_yy",
        /// "gl_zz_zzr" and "gl_zz_zzrid", and only then "gldw", because '_' sorts before 'd'.
        /// </summary>
        [DataMember(Name = "gl")]
        public bool IsManaged {
            get {
                return _gl;
            }
            set {
                _gl = value;
            }
        }
        [DataMember(Name = "gl_rq")]
        public DateTime ManageDate {
            get {
                return _gl_rq;
            }
            set {
                _gl_rq = value;
            }
        }
        [DataMember(Name = "gldw")]
        public string ManageUnit {
            get {
                return _gldw;
            }
            set {
                _gldw = value;
            }
        }
        [DataMember]
        public string gldwid {
            get {
                return _gldwid;
            }
            set {
                _gldwid = value;
            }
        }
        [DataMember(Name = "glys")]
        public string ManageDoctor {
            get {
                return _glys;
            }
            set {
                _glys = value;
            }
        }
        [DataMember]
        public string glysid {
            get {
                return _glysid;
            }
            set {
                _glysid = value;
            }
        }
        [DataMember(Name = "gl_zz")]
        public bool IsTransferred {
            get {
                return _gl_zz;
            }
            set {
                _gl_zz = value;
            }
        }
        [DataMember(Name = "gl_zz_rq")]
        public DateTime TransferDate {
            get {
                return _gl_zz_rq;
            }
            set {
                _gl_zz_rq = value;
            }
        }
        [DataMember(Name = "gl_zz_yy")]
        public string TransferReason {
            get {
                return _gl_zz_yy;
            }
            set {
                _gl_zz_yy = value;
            }
        }
        [DataMember(Name = "gl_zz_zzr")]
        public string TransferPerson {
            get {
                return _gl_zz_zzr;
            }
            set {
                _gl_zz_zzr = value;
            }
        }
        [DataMember]
        public string gl_zz_zzrid {
            get {
                return _gl_zz_zzrid;
            }
            set {
                _gl_zz_zzrid = value;
            }
        }
        [DataMember(Name = "wcbj")]
        public bool IsCompleted {
            get {
                return _wcbj;
            }
            set {
                _wcbj = value;
            }
        }
        /// <summary>
        /// UnitId, RegistrarOrgId and gldwid are separate strings; none is copied into another.
        /// </summary>
        [DataMember(Name = "dwid")]
        public string UnitId {
            get {
                return _dwid;
            }
            set {
                _dwid = value;
            }
        }
        /// <summary>
        /// State takes any byte; if it is missing from deserialized data it is 0.
        /// </summary>
        [DataMember(Name = "zt")]
        public byte State {
            get {
                return _zt;
            }
            set {
                _zt = value;
            }
        }
        /// <summary>
        /// No setter in this class refreshes last_modified; it changes only when assigned directly
        /// or by the serializer.
        /// </summary>
        [DataMember]
        public DateTime last_modified {
            get {
                return _last_modified;
            }
            set {
                _last_modified = value;
            }
        }
    }
}
