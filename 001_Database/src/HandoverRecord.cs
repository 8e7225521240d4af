/*
 * Holds one handover entry as a flat serializable set of values. Each private field backs exactly
 * one public property marked [DataMember], and every getter and setter just reads or writes that
 * field, with no checks, conversions or cross-field logic. Fields start from string.Empty, false
 * or members of eroStandComm's DefaultValue, so a new instance returns no null strings. The
 * log-header members at the top and UnitId, StateCode and last_modified at the end are copied, not
 * inherited, in QualityRecordEntry and VitalSignsRecord, so a change to one copy does not reach
 * the others.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 数据实体类 HandoverRecord
    /// </summary>
    [DataContract]
    public class HandoverRecord
    {
        /// <summary>
        /// String fields start as string.Empty so a new instance can be read or concatenated
        /// without null checks. The setters accept null, so that guarantee ends once a caller
        /// assigns null.
        /// </summary>
        private string _rzid = string.Empty;

        private string _czyid = string.Empty;

        private string _czyxm = string.Empty;

        /// <summary>
        /// DateTime cannot be null, so a date that was never assigned holds
        /// DefaultValue.DefaultValueForNullDate. To test for that state, compare with that same
        /// member rather than with null or default(DateTime).
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;

        private string _status = string.Empty;

        private string _rzbz = string.Empty;

        private string _yhid = string.Empty;

        private string _jjid = string.Empty;

        private string _ckid = string.Empty;

        private string _grid = string.Empty;

        private string _dyb = string.Empty;

        private string _dybid = string.Empty;

        private string _dybsm = string.Empty;

        private DateTime _tbsj = DefaultValue.DefaultValueForNullDate;

        private string _tbhs = string.Empty;

        private string _tbhsid = string.Empty;

        private string _tbksid = string.Empty;

        private string _tbksmc = string.Empty;

        private string _xdbl = string.Empty;

        private string _xdyp = string.Empty;

        /// <summary>
        /// The explicit false equals the bool default. Nothing in this class ties it to ReceiveTime
        /// or Receiver, so the signed flag and the receipt details can disagree unless the caller
        /// sets them together.
        /// </summary>
        private bool _jsqz = false;

        private DateTime _jsjs = DefaultValue.DefaultValueForNullDate;

        private string _jsr = string.Empty;

        private string _jsrid = string.Empty;

        private string _jsksid = string.Empty;

        private string _jsksmc = string.Empty;

        private string _dwid = string.Empty;

        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        ///构造函数
        /// </summary>
        public HandoverRecord()
        {
        }

        /// <summary>
        /// Only [DataMember] members are serialized, each under its property name. With no Order
        /// set, DataContractSerializer writes them in ordinal alphabetical order, so lower-case
        /// names such as dybid, jsrid, last_modified and status follow every capitalized one.
        /// Renaming a property changes its element name and position, and older payloads then lose
        /// that value.
        /// </summary>
        [DataMember]
        public string LogId
        {
            get
            {
                return _rzid;
            }
            set { _rzid = value; }
        }

        /// <summary>
        /// When DataContractSerializer builds an instance, it skips the constructor and field
        /// initializers. Any member absent from the payload therefore comes back as null or
        /// default(T), not string.Empty or a DefaultValue member.
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get
            {
                return _czyid;
            }
            set { _czyid = value; }
        }

        [DataMember]
        public string OperatorName
        {
            get
            {
                return _czyxm;
            }
            set { _czyxm = value; }
        }

        [DataMember]
        public DateTime LogDate
        {
            get
            {
                return _rq;
            }
            set { _rq = value; }
        }

        /// <summary>
        /// The lower-case name status is also its serialized element name. It is a free-text string
        /// kept apart from the byte StateCode, and no code here keeps the two consistent.
        /// </summary>
        [DataMember]
        public string status
        {
            get
            {
                return _status;
            }
            set { _status = value; }
        }

        [DataMember]
        public string LogRemark
        {
            get
            {
                return _rzbz;
            }
            set { _rzbz = value; }
        }

        [DataMember]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set { _yhid = value; }
        }

        [DataMember]
        public string HandoverId
        {
            get
            {
                return _jjid;
            }
            set { _jjid = value; }
        }

        [DataMember]
        public string InspectionId
        {
            get
            {
                return _ckid;
            }
            set { _ckid = value; }
        }

        [DataMember]
        public string GroupId
        {
            get
            {
                return _grid;
            }
            set { _grid = value; }
        }

        [DataMember]
        public string Printer
        {
            get
            {
                return _dyb;
            }
            set { _dyb = value; }
        }

        /// <summary>
        /// Stored independently of Printer, so updating only one of the pair can leave them
        /// mismatched.
        /// </summary>
        [DataMember]
        public string dybid
        {
            get
            {
                return _dybid;
            }
            set { _dybid = value; }
        }

        [DataMember]
        public string PrintNote
        {
            get
            {
                return _dybsm;
            }
            set { _dybsm = value; }
        }

        [DataMember]
        public DateTime SubstituteTime
        {
            get
            {
                return _tbsj;
            }
            set { _tbsj = value; }
        }

        /// <summary>
        /// The name and SubstituteNurseId are separate strings with no cross-check, as are Receiver
        /// and jsrid further down.
        /// </summary>
        [DataMember]
        public string SubstituteNurse
        {
            get
            {
                return _tbhs;
            }
            set { _tbhs = value; }
        }

        [DataMember]
        public string SubstituteNurseId
        {
            get
            {
                return _tbhsid;
            }
            set { _tbhsid = value; }
        }

        [DataMember]
        public string tbksid
        {
            get
            {
                return _tbksid;
            }
            set { _tbksid = value; }
        }

        [DataMember]
        public string SubstituteDeptName
        {
            get
            {
                return _tbksmc;
            }
            set { _tbksmc = value; }
        }

        [DataMember]
        public string OrderRecord
        {
            get
            {
                return _xdbl;
            }
            set { _xdbl = value; }
        }

        [DataMember]
        public string OrderItem
        {
            get
            {
                return _xdyp;
            }
            set { _xdyp = value; }
        }

        [DataMember]
        public bool IsSigned
        {
            get
            {
                return _jsqz;
            }
            set { _jsqz = value; }
        }

        [DataMember]
        public DateTime ReceiveTime
        {
            get
            {
                return _jsjs;
            }
            set { _jsjs = value; }
        }

        [DataMember]
        public string Receiver
        {
            get
            {
                return _jsr;
            }
            set { _jsr = value; }
        }

        [DataMember]
        public string jsrid
        {
            get
            {
                return _jsrid;
            }
            set { _jsrid = value; }
        }

        [DataMember]
        public string jsksid
        {
            get
            {
                return _jsksid;
            }
            set { _jsksid = value; }
        }

        [DataMember]
        public string ReceiverDeptName
        {
            get
            {
                return _jsksmc;
            }
            set { _jsksmc = value; }
        }

        [DataMember]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set { _dwid = value; }
        }

        /// <summary>
        /// A byte holds 0 to 255. Code storing an int here needs a cast, and in an unchecked
        /// context (byte)256 wraps to 0, silently changing an out-of-range code.
        /// </summary>
        [DataMember]
        public byte StateCode
        {
            get
            {
                return _zt;
            }
            set { _zt = value; }
        }

        /// <summary>
        /// No other setter updates this value, so it changes only when a caller assigns it
        /// directly.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set { _last_modified = value; }
        }
    }
}
