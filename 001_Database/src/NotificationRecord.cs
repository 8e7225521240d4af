/*
 * Holds one notification record as a data contract. Private fields start at defaults, with strings
 * empty and dates and the byte state taken from eroStandComm's DefaultValue constants. Each field
 * is exposed through a get/set property marked DataMember, which DataContractSerializer writes
 * under its exact name in ordinal alphabetical order. Nothing is validated or derived: each setter
 * stores what it is given and each getter returns it. Sender, receiver and unit fields are
 * independent copies, so keeping ids and names consistent falls to callers.
 */
using eroStandComm;

namespace Database {
    /// <summary>
    /// Without Name or Order on the members, property names and their sort order form the
    /// serialized contract.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class NotificationRecord
    {
        /// <summary>
        /// DataContractSerializer bypasses the constructor and these initializers, so deserialized
        /// members missing from the payload are null or default, not string.Empty.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private System.DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _tzid = string.Empty;
        private string _xxlx = string.Empty;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private string _xxtitle = string.Empty;
        private string _xxlr = string.Empty;
        /// <summary>
        /// SendDate and ValidUntil both start at the null-date constant. A record built with new
        /// and never given dates holds that value in both.
        /// </summary>
        private System.DateTime _fsrq = DefaultValue.DefaultValueForNullDate;
        private string _fsdwid = string.Empty;
        private string _fsdwmc = string.Empty;
        private string _fsryid = string.Empty;
        private string _fsryxm = string.Empty;
        private string _jsdwid = string.Empty;
        private string _jsdwmc = string.Empty;
        private System.DateTime _yxq = DefaultValue.DefaultValueForNullDate;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        /// <summary>
        /// The empty constructor leaves all defaults to the field initializers.
        /// </summary>
        public NotificationRecord() {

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
        /// The lowercase status is its own string member, distinct from the byte State.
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
        /// <summary>
        /// MessageType is free text, with no fixed set of values enforced here.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string MessageType
        {
            get
            {
                return _xxlx;
            }
            set
            {
                _xxlx = value;
            }
        }
        /// <summary>
        /// RelatedTable and dybid are separate strings, and nothing checks that they are set
        /// together.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string RelatedTable
        {
            get
            {
                return _dyb;
            }
            set
            {
                _dyb = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string dybid
        {
            get
            {
                return _dybid;
            }
            set
            {
                _dybid = value;
            }
        }
        /// <summary>
        /// xxtitle keeps its lowercase field-style name on the wire. MessageContent beside it has
        /// no length limit here.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string xxtitle
        {
            get
            {
                return _xxtitle;
            }
            set
            {
                _xxtitle = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string MessageContent
        {
            get
            {
                return _xxlr;
            }
            set
            {
                _xxlr = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public System.DateTime SendDate
        {
            get
            {
                return _fsrq;
            }
            set
            {
                _fsrq = value;
            }
        }
        /// <summary>
        /// SenderUnitId and SenderUnitName are stored separately, so changing the id leaves the
        /// name as it was. The sender person pair behaves the same way.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string SenderUnitId
        {
            get
            {
                return _fsdwid;
            }
            set
            {
                _fsdwid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string SenderUnitName
        {
            get
            {
                return _fsdwmc;
            }
            set
            {
                _fsdwmc = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string SenderId
        {
            get
            {
                return _fsryid;
            }
            set
            {
                _fsryid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string SenderName
        {
            get
            {
                return _fsryxm;
            }
            set
            {
                _fsryxm = value;
            }
        }
        /// <summary>
        /// The receiver pair works like the sender pair, and neither is compared with the other.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ReceiverUnitId
        {
            get
            {
                return _jsdwid;
            }
            set
            {
                _jsdwid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string ReceiverUnitName
        {
            get
            {
                return _jsdwmc;
            }
            set
            {
                _jsdwmc = value;
            }
        }
        /// <summary>
        /// ValidUntil is never compared with SendDate, so a ValidUntil earlier than SendDate is
        /// stored as given.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime ValidUntil
        {
            get
            {
                return _yxq;
            }
            set
            {
                _yxq = value;
            }
        }
        /// <summary>
        /// UnitId is separate from SenderUnitId and ReceiverUnitId, and nothing copies one into
        /// another.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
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
        /// State is a byte, so values must fit in 0 to 255. An unset state equals
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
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
        /// last_modified is only changed by its own setter, so callers must refresh it when editing
        /// the record.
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
