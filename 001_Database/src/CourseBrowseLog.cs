/*
 * Carries one entry of its record type as a data contract with seventeen fields, each wrapped by a
 * property that only reads or stores it. A data contract serializer carries the values set in code
 * unchanged, under the wire names on the DataMember attributes and in ordinal order of those
 * names. Strings start empty, and dates and bytes start at the DefaultValue members. This holds
 * only for instances made with new, because the serializer skips field initializers.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract Name differs from the class name, while the Namespace is the same one the other
    /// record types use. If the Name changes, data written under the old Name no longer maps onto
    /// this type.
    /// </summary>
    [DataContract(Name = "rz_sj_ycf_yfxx_kcfb_lljl", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class CourseBrowseLog
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _llid = string.Empty;
        private string _kcid = string.Empty;
        private string _llfs = string.Empty;
        private DateTime _llsj = DefaultValue.DefaultValueForNullDate;
        private string _llr = string.Empty;
        private string _llrid = string.Empty;
        /// <summary>
        /// CourseRating and State accept any byte from 0 to 255; nothing here limits them further.
        /// </summary>
        private byte _kcpj = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Code uses LogId while serialized data uses "rzid". Renaming the property keeps the wire
        /// name; changing Name does not.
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
        /// The string is kept as given, including null if a caller assigns null, because the setter
        /// makes no check.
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
        [DataMember(Name = "llid")]
        public string BrowseId {
            get {
                return _llid;
            }
            set {
                _llid = value;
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
        [DataMember(Name = "llfs")]
        public string BrowseMethod {
            get {
                return _llfs;
            }
            set {
                _llfs = value;
            }
        }
        [DataMember(Name = "llsj")]
        public DateTime BrowseTime {
            get {
                return _llsj;
            }
            set {
                _llsj = value;
            }
        }
        /// <summary>
        /// Browser and llrid are independent strings; assigning one leaves the other as it was.
        /// </summary>
        [DataMember(Name = "llr")]
        public string Browser {
            get {
                return _llr;
            }
            set {
                _llr = value;
            }
        }
        /// <summary>
        /// Unlike its neighbours this property has no Name, so its lowercase property name is also
        /// its wire name and cannot be renamed without changing the contract.
        /// </summary>
        [DataMember]
        public string llrid {
            get {
                return _llrid;
            }
            set {
                _llrid = value;
            }
        }
        [DataMember(Name = "kcpj")]
        public byte CourseRating {
            get {
                return _kcpj;
            }
            set {
                _kcpj = value;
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
        /// Nothing here stamps this date when another property changes, so it holds only what a
        /// caller or the serializer assigned.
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
