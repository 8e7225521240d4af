/*
 * Represents one release entry as a data contract with twenty-six fields, each read and written
 * through a property that holds no logic. Besides identifiers and names it keeps two int bounds,
 * three bool flags, and free text for title and description. A data contract serializer carries
 * all of them under the attribute names. New instances start with empty strings, false flags and
 * the DefaultValue members; deserialized ones skip those initializers, and no member validates or
 * derives another.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Readers and writers of this data match on this Name and the shared Namespace; the class name
    /// plays no part on the wire.
    /// </summary>
    [DataContract(Name = "rz_sj_ycf_yfxx_kcfb", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class CourseReleaseRecord
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _kcid = string.Empty;
        private DateTime _fbrq = DefaultValue.DefaultValueForNullDate;
        private string _fbr = string.Empty;
        private string _fbrid = string.Empty;
        private string _rqfl = string.Empty;
        private string _qz = string.Empty;
        /// <summary>
        /// Both ints start at DefaultValue.DefaultValueForInt when built with new, but at 0 when a
        /// serializer creates the object and the element is missing.
        /// </summary>
        private int _qsz = DefaultValue.DefaultValueForInt;
        private int _zzz = DefaultValue.DefaultValueForInt;
        private string _dw = string.Empty;
        private string _kcjs = string.Empty;
        private string _kcjsid = string.Empty;
        private string _title = string.Empty;
        private string _description = string.Empty;
        /// <summary>
        /// The initializer false equals default(bool), so these three flags read the same whether
        /// the object was built with new or by a serializer.
        /// </summary>
        private bool _video = false;
        private bool _picture = false;
        private bool _words = false;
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
        /// PublishDate is independent of RecordDate; both start at the DefaultValue date and are
        /// set separately.
        /// </summary>
        [DataMember(Name = "fbrq")]
        public DateTime PublishDate {
            get {
                return _fbrq;
            }
            set {
                _fbrq = value;
            }
        }
        [DataMember(Name = "fbr")]
        public string Publisher {
            get {
                return _fbr;
            }
            set {
                _fbr = value;
            }
        }
        /// <summary>
        /// fbrid uses its property name on the wire, while Publisher beside it is mapped to "fbr".
        /// </summary>
        [DataMember]
        public string fbrid {
            get {
                return _fbrid;
            }
            set {
                _fbrid = value;
            }
        }
        [DataMember(Name = "rqfl")]
        public string DateCategory {
            get {
                return _rqfl;
            }
            set {
                _rqfl = value;
            }
        }
        /// <summary>
        /// Held as a string, not a number, so sorting or comparing these values is textual: "10"
        /// orders before "9".
        /// </summary>
        [DataMember(Name = "qz")]
        public string CourseWeight {
            get {
                return _qz;
            }
            set {
                _qz = value;
            }
        }
        /// <summary>
        /// StartSection and EndSection are stored independently, and no relation between them is
        /// checked. A record with StartSection 5 and EndSection 3 is kept as given.
        /// </summary>
        [DataMember(Name = "qsz")]
        public int StartSection {
            get {
                return _qsz;
            }
            set {
                _qsz = value;
            }
        }
        [DataMember(Name = "zzz")]
        public int EndSection {
            get {
                return _zzz;
            }
            set {
                _zzz = value;
            }
        }
        /// <summary>
        /// Unit and UnitId are separate strings serialized as "dw" and "dwid"; changing one leaves
        /// the other untouched.
        /// </summary>
        [DataMember(Name = "dw")]
        public string Unit {
            get {
                return _dw;
            }
            set {
                _dw = value;
            }
        }
        [DataMember(Name = "kcjs")]
        public string CourseTeacher {
            get {
                return _kcjs;
            }
            set {
                _kcjs = value;
            }
        }
        [DataMember(Name = "kcjsid")]
        public string CourseTeacherId {
            get {
                return _kcjsid;
            }
            set {
                _kcjsid = value;
            }
        }
        /// <summary>
        /// title, description, video, picture and words have no Name, so each serializes under its
        /// property name, and renaming any of them changes the contract.
        /// </summary>
        [DataMember]
        public string title {
            get {
                return _title;
            }
            set {
                _title = value;
            }
        }
        /// <summary>
        /// No length limit is applied here; the string is kept whole.
        /// </summary>
        [DataMember]
        public string description {
            get {
                return _description;
            }
            set {
                _description = value;
            }
        }
        [DataMember]
        public bool video {
            get {
                return _video;
            }
            set {
                _video = value;
            }
        }
        [DataMember]
        public bool picture {
            get {
                return _picture;
            }
            set {
                _picture = value;
            }
        }
        [DataMember]
        public bool words {
            get {
                return _words;
            }
            set {
                _words = value;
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
        /// Nothing updates this when another property is set; it carries only the value last
        /// assigned.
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
