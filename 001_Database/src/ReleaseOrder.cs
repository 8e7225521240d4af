/*
 * Describes one release order as a serializable data object, covering a numbered certificate
 * range, its export side, the people handling it and its receipt. Every value is a private field
 * behind a [DataMember] property whose setter stores the value unchanged, so the object applies no
 * rules. Range consistency, receipt state and dates are whatever the caller assigns. Strings start
 * empty, the receipt flag starts false, and numbers, dates and state start from
 * eroStandComm.DefaultValue.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    [DataContract]
    public class ReleaseOrder
    {
        private string _yhid = string.Empty;
        private string _lzid = string.Empty;
        private string _qz = string.Empty;
        private string _hz = string.Empty;
        /// <summary>
        /// Start, end and count are three separate ints, and nothing recomputes Count from the
        /// range: with StartNumber 101 and EndNumber 110, Count still returns whatever was last
        /// assigned to it.
        /// </summary>
        private int _qsh = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// No check keeps EndNumber at or above StartNumber; either order is stored as given.
        /// </summary>
        private int _zzh = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zs = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _lzlx = string.Empty;
        private string _lzfs = string.Empty;
        private DateTime _yxq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _lzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The export and receiving units each carry an id and a name in separate fields. Changing
        /// one does not change the other, so the two can disagree if only one is updated.
        /// </summary>
        private string _dc_dwid = string.Empty;
        private string _dc_dwmc = string.Empty;
        private DateTime _dc_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _dc_sm = string.Empty;
        private string _jbr = string.Empty;
        private string _jbrid = string.Empty;
        private string _kg = string.Empty;
        private string _kgid = string.Empty;
        private string _js_dwid = string.Empty;
        private string _js_dwmc = string.Empty;
        private string _jsr = string.Empty;
        private string _jsrid = string.Empty;
        /// <summary>
        /// The receipt flag, date, status and remark are independent: Received can be true while
        /// ReceivedDate still holds its initial default.
        /// </summary>
        private bool _js = false;
        private DateTime _js_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _js_status = string.Empty;
        private string _js_sm = string.Empty;
        /// <summary>
        /// State is a byte, so only values from 0 to 255 fit.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// DataContractSerializer does not call this constructor or run the field initializers, so
        /// members absent from incoming data deserialize as null or as their type's default, not as
        /// the values set above.
        /// </summary>
        public ReleaseOrder()
        {
        }

        /// <summary>
        /// Contract member names come from the property names, so renaming a property such as
        /// dc_dwid or jsrid changes the serialized member and breaks existing consumers.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string ReleaseId
        {
            get { return _lzid; }
            set { _lzid = value; }
        }

        [DataMember]
        public string Prefix
        {
            get { return _qz; }
            set { _qz = value; }
        }

        [DataMember]
        public string Suffix
        {
            get { return _hz; }
            set { _hz = value; }
        }

        [DataMember]
        public int StartNumber
        {
            get { return _qsh; }
            set { _qsh = value; }
        }

        [DataMember]
        public int EndNumber
        {
            get { return _zzh; }
            set { _zzh = value; }
        }

        [DataMember]
        public int Count
        {
            get { return _zs; }
            set { _zs = value; }
        }

        [DataMember]
        public string ReleaseType
        {
            get { return _lzlx; }
            set { _lzlx = value; }
        }

        [DataMember]
        public string ReleaseMethod
        {
            get { return _lzfs; }
            set { _lzfs = value; }
        }

        [DataMember]
        public DateTime ValidUntil
        {
            get { return _yxq; }
            set { _yxq = value; }
        }

        [DataMember]
        public DateTime ReleaseDate
        {
            get { return _lzrq; }
            set { _lzrq = value; }
        }

        [DataMember]
        public string dc_dwid
        {
            get { return _dc_dwid; }
            set { _dc_dwid = value; }
        }

        [DataMember]
        public string ExportUnitName
        {
            get { return _dc_dwmc; }
            set { _dc_dwmc = value; }
        }

        [DataMember]
        public DateTime ExportDate
        {
            get { return _dc_rq; }
            set { _dc_rq = value; }
        }

        [DataMember]
        public string ExportRemark
        {
            get { return _dc_sm; }
            set { _dc_sm = value; }
        }

        [DataMember]
        public string HandlerName
        {
            get { return _jbr; }
            set { _jbr = value; }
        }

        [DataMember]
        public string jbrid
        {
            get { return _jbrid; }
            set { _jbrid = value; }
        }

        [DataMember]
        public string KeeperName
        {
            get { return _kg; }
            set { _kg = value; }
        }

        [DataMember]
        public string KeeperId
        {
            get { return _kgid; }
            set { _kgid = value; }
        }

        [DataMember]
        public string js_dwid
        {
            get { return _js_dwid; }
            set { _js_dwid = value; }
        }

        [DataMember]
        public string ReceivingUnitName
        {
            get { return _js_dwmc; }
            set { _js_dwmc = value; }
        }

        [DataMember]
        public string ReceiverName
        {
            get { return _jsr; }
            set { _jsr = value; }
        }

        [DataMember]
        public string jsrid
        {
            get { return _jsrid; }
            set { _jsrid = value; }
        }

        [DataMember]
        public bool Received
        {
            get { return _js; }
            set { _js = value; }
        }

        [DataMember]
        public DateTime ReceivedDate
        {
            get { return _js_rq; }
            set { _js_rq = value; }
        }

        [DataMember]
        public string js_status
        {
            get { return _js_status; }
            set { _js_status = value; }
        }

        [DataMember]
        public string ReceiptRemark
        {
            get { return _js_sm; }
            set { _js_sm = value; }
        }

        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// The caller must set this explicitly; no setter in this class updates it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }

}
