/*
 * Keeps one notice entry as a data contract of eighteen fields, each behind a property that stores
 * and returns its value without checks. Four dates sit side by side (RecordDate, SendTime,
 * StartTime and last_modified), and no order among them is enforced. A data contract serializer
 * carries every member under its attribute name, or under the property name where no Name is
 * given, as for fbrid.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// This Name and the shared Namespace are what other parties match against; renaming the class
    /// does not affect them.
    /// </summary>
    [DataContract(Name = "rz_sj_ycf_yfxx_kktz", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class CourseStartNotice
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _tzid = string.Empty;
        private string _kcid = string.Empty;
        private string _fbr = string.Empty;
        private string _fbrid = string.Empty;
        /// <summary>
        /// For new instances SendTime and StartTime both start at the DefaultValue date. A
        /// StartTime earlier than SendTime is stored without complaint.
        /// </summary>
        private DateTime _fbsj = DefaultValue.DefaultValueForNullDate;
        private DateTime _kksj = DefaultValue.DefaultValueForNullDate;
        private string _kkdd = string.Empty;
        /// <summary>
        /// CourseHours is a byte, so it holds only whole values from 0 to 255; fractional durations
        /// cannot be represented.
        /// </summary>
        private byte _kcsc = DefaultValue.DefaultValueForByte;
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
        /// <summary>
        /// RecordDate is serialized as "rq" and is not derived from SendTime or StartTime.
        /// </summary>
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
        /// NoticeId is serialized as "tzid". The check-in record uses the same wire name, but
        /// nothing here links the two types.
        /// </summary>
        [DataMember(Name = "tzid")]
        public string NoticeId {
            get {
                return _tzid;
            }
            set {
                _tzid = value;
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
        /// Publisher ("fbr") and fbrid are separate strings; the setter of one never fills the
        /// other.
        /// </summary>
        [DataMember(Name = "fbr")]
        public string Publisher {
            get {
                return _fbr;
            }
            set {
                _fbr = value;
            }
        }
        [DataMember]
        public string fbrid {
            get {
                return _fbrid;
            }
            set {
                _fbrid = value;
            }
        }
        [DataMember(Name = "fbsj")]
        public DateTime SendTime {
            get {
                return _fbsj;
            }
            set {
                _fbsj = value;
            }
        }
        [DataMember(Name = "kksj")]
        public DateTime StartTime {
            get {
                return _kksj;
            }
            set {
                _kksj = value;
            }
        }
        /// <summary>
        /// StartPlace is free text, kept exactly as assigned with no trimming.
        /// </summary>
        [DataMember(Name = "kkdd")]
        public string StartPlace {
            get {
                return _kkdd;
            }
            set {
                _kkdd = value;
            }
        }
        [DataMember(Name = "kcsc")]
        public byte CourseHours {
            get {
                return _kcsc;
            }
            set {
                _kcsc = value;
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
        /// State takes any byte; a serializer that finds no "zt" element leaves it at 0 rather than
        /// DefaultValue.DefaultValueForByte.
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
        /// Members are written in ordinal order of wire names, so "last_modified" goes out between
        /// "kksj" and "rq".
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
