/*
 * Defines a serializable data contract for one report row tied to a visit and a person. It holds
 * the report's name, type, institution, link, creator, reason and creation date as plain fields
 * behind pass-through [DataMember] properties. The VisitId, PersonId and ArchiveId members use the
 * same wire names as in VisitRecord, so payloads of the two contracts can be related by those
 * values, though nothing here enforces the link.
 */
namespace Database {
    using Microsoft.VisualBasic;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.Serialization;

    /// <summary>
    /// The fixed contract Name and shared Namespace define the wire type independently of the class
    /// name.
    /// </summary>
    [DataContract(Name = "rz_sj_fybj_jzjl_wybg", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class VisitLabReport {
        /// <summary>
        /// String fields start empty on construction only. A DataContractSerializer-created
        /// instance skips these initializers, so absent members come back null, 0 or
        /// DateTime.MinValue.
        /// </summary>
        private string _logId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _logRemark = string.Empty;
        private string _userId = string.Empty;
        private string _dataId = string.Empty;
        private string _visitId = string.Empty;
        private string _personId = string.Empty;
        private string _archiveId = string.Empty;
        private string _reportName = string.Empty;
        private string _reportType = string.Empty;
        private string _reportInstitution = string.Empty;
        private string _remark = string.Empty;
        private string _reportUrl = string.Empty;
        private string _creatorDoctor = string.Empty;
        private string _scysid = string.Empty;
        private string _creationReason = string.Empty;
        private string _creationReasonId = string.Empty;
        private DateTime _creationDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _unitId = string.Empty;
        private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Each property stores its value unchecked, null included. Elements are emitted in
        /// alphabetical wire-name order, and DataContractSerializer ignores any that arrive out of
        /// that order.
        /// </summary>
        [DataMember(Name = "rzid")]
        public string LogId {
            get {
                return this._logId;
            }
            set {
                this._logId = value;
            }
        }

        [DataMember(Name = "czyid")]
        public string OperatorId {
            get {
                return this._operatorId;
            }
            set {
                this._operatorId = value;
            }
        }

        [DataMember(Name = "czyxm")]
        public string OperatorName {
            get {
                return this._operatorName;
            }
            set {
                this._operatorName = value;
            }
        }

        [DataMember(Name = "rq")]
        public DateTime RecordDate {
            get {
                return this._recordDate;
            }
            set {
                this._recordDate = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so the lowercase property name itself is the case-sensitive wire
        /// element.
        /// </summary>
        [DataMember]
        public string status {
            get {
                return this._status;
            }
            set {
                this._status = value;
            }
        }

        [DataMember(Name = "rzbz")]
        public string LogRemark {
            get {
                return this._logRemark;
            }
            set {
                this._logRemark = value;
            }
        }

        [DataMember(Name = "yhid")]
        public string UserId {
            get {
                return this._userId;
            }
            set {
                this._userId = value;
            }
        }

        [DataMember(Name = "sjid")]
        public string DataId {
            get {
                return this._dataId;
            }
            set {
                this._dataId = value;
            }
        }

        /// <summary>
        /// The wire name jzid matches VisitRecord.VisitId. Nothing here checks that the referenced
        /// visit exists.
        /// </summary>
        [DataMember(Name = "jzid")]
        public string VisitId {
            get {
                return this._visitId;
            }
            set {
                this._visitId = value;
            }
        }

        [DataMember(Name = "grid")]
        public string PersonId {
            get {
                return this._personId;
            }
            set {
                this._personId = value;
            }
        }

        [DataMember(Name = "daid")]
        public string ArchiveId {
            get {
                return this._archiveId;
            }
            set {
                this._archiveId = value;
            }
        }

        [DataMember(Name = "bgmc")]
        public string ReportName {
            get {
                return this._reportName;
            }
            set {
                this._reportName = value;
            }
        }

        [DataMember(Name = "bglx")]
        public string ReportType {
            get {
                return this._reportType;
            }
            set {
                this._reportType = value;
            }
        }

        [DataMember(Name = "bgjg")]
        public string ReportInstitution {
            get {
                return this._reportInstitution;
            }
            set {
                this._reportInstitution = value;
            }
        }

        /// <summary>
        /// The wire name here is bzsm, not the bz used by Remark in HealthServiceRecord and
        /// PersonalInfoArchive. Copying attributes between contracts by property name would
        /// silently change the wire format.
        /// </summary>
        [DataMember(Name = "bzsm")]
        public string Remark {
            get {
                return this._remark;
            }
            set {
                this._remark = value;
            }
        }

        /// <summary>
        /// The report location is a plain string, never parsed as a Uri, so malformed or relative
        /// values are stored as given.
        /// </summary>
        [DataMember(Name = "bgurl")]
        public string ReportUrl {
            get {
                return this._reportUrl;
            }
            set {
                this._reportUrl = value;
            }
        }

        [DataMember(Name = "scys")]
        public string CreatorDoctor {
            get {
                return this._creatorDoctor;
            }
            set {
                this._creatorDoctor = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so its wire element is the property name. It is kept separately
        /// from CreatorDoctor, with nothing linking the two.
        /// </summary>
        [DataMember]
        public string scysid {
            get {
                return this._scysid;
            }
            set {
                this._scysid = value;
            }
        }

        [DataMember(Name = "scyy")]
        public string CreationReason {
            get {
                return this._creationReason;
            }
            set {
                this._creationReason = value;
            }
        }

        /// <summary>
        /// The reason text and its id are set independently, and nothing resolves one from the
        /// other.
        /// </summary>
        [DataMember(Name = "scyyid")]
        public string CreationReasonId {
            get {
                return this._creationReasonId;
            }
            set {
                this._creationReasonId = value;
            }
        }

        /// <summary>
        /// CreationDate and RecordDate are separate dates, and neither is stamped automatically.
        /// </summary>
        [DataMember(Name = "scrq")]
        public DateTime CreationDate {
            get {
                return this._creationDate;
            }
            set {
                this._creationDate = value;
            }
        }

        [DataMember(Name = "dwid")]
        public string UnitId {
            get {
                return this._unitId;
            }
            set {
                this._unitId = value;
            }
        }

        /// <summary>
        /// Being a byte, State holds only 0 to 255, shares the wire name zt with the other three
        /// contracts, and wraps on unchecked casts.
        /// </summary>
        [DataMember(Name = "zt")]
        public byte State {
            get {
                return this._state;
            }
            set {
                this._state = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so the wire element keeps the underscore; only explicit
        /// assignment changes it.
        /// </summary>
        [DataMember]
        public DateTime last_modified {
            get {
                return this._last_modified;
            }
            set {
                this._last_modified = value;
            }
        }
    }
}
