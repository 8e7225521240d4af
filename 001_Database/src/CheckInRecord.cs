/*
 * Holds one record as a data contract: sixteen private fields, each exposed by a public property
 * whose getter returns the field and whose setter stores the value unchanged. Code that builds an
 * instance with new gets empty strings, and the DefaultValue members for the dates and the byte. A
 * data contract serializer reads and writes the same values through these properties, under the
 * wire names given on the attributes. Nothing is validated or derived, so pairs such as OperatorId
 * and OperatorName agree only if callers set both.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Peers match this type by the contract Name and Namespace, not by the class name. Renaming
    /// the class leaves the serialized form unchanged, while editing either string breaks exchange
    /// with data written under the old ones.
    /// </summary>
    [DataContract(Name = "rz_sj_ycf_yfxx_qdjl", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class CheckInRecord
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// A data contract serializer builds instances without running these initializers, so a
        /// date absent from incoming data stays default(DateTime) rather than
        /// DefaultValue.DefaultValueForNullDate.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _qdid = string.Empty;
        private string _tzid = string.Empty;
        private DateTime _qdsj = DefaultValue.DefaultValueForNullDate;
        private string _qdr = string.Empty;
        private string _qdrid = string.Empty;
        private string _qdfs = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// With no Order set, members are written in ordinal order of their wire names, so "czyid"
        /// goes out before "rzid" even though LogId is declared first.
        /// </summary>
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
        /// <summary>
        /// No Name is set, so the wire name is the property name itself, and renaming status
        /// changes the contract.
        /// </summary>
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
        [DataMember(Name = "qdid")]
        public string CheckInId {
            get {
                return _qdid;
            }
            set {
                _qdid = value;
            }
        }
        [DataMember(Name = "tzid")]
        public string NoticeId {
            get {
                return _tzid;
            }
            set {
                _tzid = value;
            }
        }
        [DataMember(Name = "qdsj")]
        public DateTime CheckInTime {
            get {
                return _qdsj;
            }
            set {
                _qdsj = value;
            }
        }
        /// <summary>
        /// CheckInPerson and CheckInPersonId are independent strings; assigning one leaves the
        /// other as it was.
        /// </summary>
        [DataMember(Name = "qdr")]
        public string CheckInPerson {
            get {
                return _qdr;
            }
            set {
                _qdr = value;
            }
        }
        [DataMember(Name = "qdrid")]
        public string CheckInPersonId {
            get {
                return _qdrid;
            }
            set {
                _qdrid = value;
            }
        }
        [DataMember(Name = "qdfs")]
        public string CheckInMethod {
            get {
                return _qdfs;
            }
            set {
                _qdfs = value;
            }
        }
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
        /// Holds 0 to 255; an unchecked cast such as (byte)300 wraps to 44 before it reaches this
        /// setter.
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
