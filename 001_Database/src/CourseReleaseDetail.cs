/*
 * Stores one detail entry as a data contract of fifteen fields, each behind a property that only
 * gets or sets it. A data contract serializer moves these values under the wire names on the
 * attributes. Members without a Name, such as type, msg and url, use their property names. Nothing
 * checks, trims or derives any value.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Identity on the wire comes from this Name and Namespace pair, so both must match whatever
    /// produced or will read the data.
    /// </summary>
    [DataContract(Name = "rz_sj_ycf_yfxx_kcfb_mx", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class CourseReleaseDetail
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _kcid = string.Empty;
        private string _type = string.Empty;
        private string _msg = string.Empty;
        private string _url = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The initializers on these fields run only for new instances. After deserialization a
        /// missing last_modified is default(DateTime), missing strings are null and a missing State
        /// is 0.
        /// </summary>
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
        /// <summary>
        /// EventId and CourseId are separate keys; setting one does not look up or change the
        /// other.
        /// </summary>
        [DataMember(Name = "sjid")]
        public string EventId {
            get {
                return _sjid;
            }
            set {
                _sjid = value;
            }
        }
        [DataMember(Name = "kcid")]
        public string CourseId {
            get {
                return _kcid;
            }
            set {
                _kcid = value;
            }
        }
        /// <summary>
        /// type is a plain string; any value, empty or not, is accepted, and nothing maps it to a
        /// fixed set.
        /// </summary>
        [DataMember]
        public string type {
            get {
                return _type;
            }
            set {
                _type = value;
            }
        }
        [DataMember]
        public string msg {
            get {
                return _msg;
            }
            set {
                _msg = value;
            }
        }
        /// <summary>
        /// Stored as text with no format check, so a malformed or relative address is kept exactly
        /// as assigned.
        /// </summary>
        [DataMember]
        public string url {
            get {
                return _url;
            }
            set {
                _url = value;
            }
        }
        /// <summary>
        /// Serialized as "dwid"; the wire name does not depend on the UnitId property name.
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
