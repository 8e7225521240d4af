/*
 * Holds one notification read record as a data contract. Private fields start at defaults and are
 * exposed through get/set properties marked DataMember, which DataContractSerializer writes under
 * their exact names in ordinal alphabetical order. Properties store and return values unchanged,
 * with no validation, and none affects another.
 */
using eroStandComm;

namespace Database {
    /// <summary>
    /// With no Name or Order on any DataMember, renaming a property changes the serialized name and
    /// sort position.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class NotificationReadRecord
    {
        /// <summary>
        /// These defaults apply only to instances made with new. Deserialization skips the
        /// initializers, so members absent from the payload stay null or default.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private System.DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _tzid = string.Empty;
        private string _ryid = string.Empty;
        /// <summary>
        /// IsRead starts false and ReadDate starts at the null-date constant. Setting IsRead does
        /// not fill ReadDate, so marking a record read takes both setters.
        /// </summary>
        private bool _yd = false;
        private System.DateTime _yd_rq = DefaultValue.DefaultValueForNullDate;
        private string _yd_bz = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        /// <summary>
        /// The empty constructor relies entirely on the field initializers above.
        /// </summary>
        public NotificationReadRecord() {

        }




        [System.Runtime.Serialization.DataMember]
        public string LogId
        {
            get
            {
                return _rzid;
            }
            set
            {
                _rzid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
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
        [System.Runtime.Serialization.DataMember]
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
        [System.Runtime.Serialization.DataMember]
        public System.DateTime Date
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
        /// The lowercase status is separate from State. The first is a string and the second a byte
        /// in _zt.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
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
        [System.Runtime.Serialization.DataMember]
        public string LogRemark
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
        [System.Runtime.Serialization.DataMember]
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
        /// <summary>
        /// NotifyId and PersonId are plain strings, and nothing checks that either is non-empty.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string NotifyId
        {
            get
            {
                return _tzid;
            }
            set
            {
                _tzid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string PersonId
        {
            get
            {
                return _ryid;
            }
            set
            {
                _ryid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public bool IsRead
        {
            get
            {
                return _yd;
            }
            set
            {
                _yd = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public System.DateTime ReadDate
        {
            get
            {
                return _yd_rq;
            }
            set
            {
                _yd_rq = value;
            }
        }
        /// <summary>
        /// ReadRemark accepts any string, including null, which then replaces its empty default.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ReadRemark
        {
            get
            {
                return _yd_bz;
            }
            set
            {
                _yd_bz = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public byte State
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
        /// <summary>
        /// last_modified changes only when set directly. No other setter updates it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified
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
    }
}
