/*
 * Models an outbound slip as a flat serializable record. The issue, dispatch and receipt details
 * each have their own group of fields, all defaulted at construction and exposed through get/set
 * properties marked DataMember. Nothing here moves a slip from one stage to the next: setting
 * Received, ReceiptDate or js_status leaves the other receipt fields untouched, so callers fill
 * each group themselves. The serializer maps the properties by name, so the property names form
 * the exchanged shape.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the DataMember properties below are serialized. The contract name comes from the class
    /// name and the CLR namespace Database.
    /// </summary>
    [DataContract()]
    public class MaterialOutboundSlip
    {
        private string _yhid = string.Empty;
        private string _lzid = string.Empty;
        private string _lzm = string.Empty;
        private string _mkid = string.Empty;
        private string _wzid = string.Empty;
        private string _wzmc = string.Empty;
        private string _gys = string.Empty;
        private string _scc = string.Empty;
        private string _pch = string.Empty;
        /// <summary>
        /// The quantity is stored as given, with no range check or unit conversion. How it is read
        /// depends on the separate Unit string.
        /// </summary>
        private Int32 _lzsl = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _unit = string.Empty;
        private string _lzlx = string.Empty;
        private string _lzfs = string.Empty;
        /// <summary>
        /// OutboundDate, DispatchDate and ReceiptDate are separate fields, and none is derived from
        /// another. Each keeps the null-date default until set.
        /// </summary>
        private DateTime _lzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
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
        /// Starts false, and a slip deserialized without this member also reads false, matching a
        /// newly built one.
        /// </summary>
        private bool _js = false;
        private DateTime _js_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _js_status = string.Empty;
        private string _js_sm = string.Empty;
        /// <summary>
        /// One byte, 0 to 255. Callers holding an int must cast, and in an unchecked context 300
        /// becomes 44.
        /// </summary>
        private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The serializer does not call this constructor, so after deserialization a missing string
        /// member is null rather than empty.
        /// </summary>
        public MaterialOutboundSlip()
        {
        }

        /// <summary>
        /// Each property name is its serialized name, and members are written in name order.
        /// Renaming UserId, for example, changes the element peers read.
        /// </summary>
        [DataMember()]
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
        [DataMember()]
        public string OutboundId
        {
            get
            {
                return _lzid;
            }
            set
            {
                _lzid = value;
            }
        }
        [DataMember()]
        public string OutboundNumber
        {
            get
            {
                return _lzm;
            }
            set
            {
                _lzm = value;
            }
        }
        [DataMember()]
        public string ModuleId
        {
            get
            {
                return _mkid;
            }
            set
            {
                _mkid = value;
            }
        }
        [DataMember()]
        public string MaterialId
        {
            get
            {
                return _wzid;
            }
            set
            {
                _wzid = value;
            }
        }
        [DataMember()]
        public string MaterialName
        {
            get
            {
                return _wzmc;
            }
            set
            {
                _wzmc = value;
            }
        }
        [DataMember()]
        public string SupplierName
        {
            get
            {
                return _gys;
            }
            set
            {
                _gys = value;
            }
        }
        [DataMember()]
        public string ManufacturerName
        {
            get
            {
                return _scc;
            }
            set
            {
                _scc = value;
            }
        }
        [DataMember()]
        public string BatchNumber
        {
            get
            {
                return _pch;
            }
            set
            {
                _pch = value;
            }
        }
        [DataMember()]
        public Int32 OutboundQuantity
        {
            get
            {
                return _lzsl;
            }
            // Zero and negative values are stored as they come.
            set
            {
                _lzsl = value;
            }
        }
        [DataMember()]
        public string Unit
        {
            get
            {
                return _unit;
            }
            set
            {
                _unit = value;
            }
        }
        [DataMember()]
        public string OutboundType
        {
            get
            {
                return _lzlx;
            }
            set
            {
                _lzlx = value;
            }
        }
        [DataMember()]
        public string OutboundMethod
        {
            get
            {
                return _lzfs;
            }
            set
            {
                _lzfs = value;
            }
        }
        [DataMember()]
        public DateTime OutboundDate
        {
            get
            {
                return _lzrq;
            }
            set
            {
                _lzrq = value;
            }
        }
        /// <summary>
        /// dc_dwid keeps this lower-case name on the wire.
        /// </summary>
        [DataMember()]
        public string dc_dwid
        {
            get
            {
                return _dc_dwid;
            }
            set
            {
                _dc_dwid = value;
            }
        }
        [DataMember()]
        public string DispatchUnitName
        {
            get
            {
                return _dc_dwmc;
            }
            set
            {
                _dc_dwmc = value;
            }
        }
        [DataMember()]
        public DateTime DispatchDate
        {
            get
            {
                return _dc_rq;
            }
            set
            {
                _dc_rq = value;
            }
        }
        [DataMember()]
        public string DispatchNote
        {
            get
            {
                return _dc_sm;
            }
            set
            {
                _dc_sm = value;
            }
        }
        [DataMember()]
        public string HandlerName
        {
            get
            {
                return _jbr;
            }
            set
            {
                _jbr = value;
            }
        }
        /// <summary>
        /// Serialized under exactly the name jbrid.
        /// </summary>
        [DataMember()]
        public string jbrid
        {
            get
            {
                return _jbrid;
            }
            set
            {
                _jbrid = value;
            }
        }
        [DataMember()]
        public string KeeperName
        {
            get
            {
                return _kg;
            }
            set
            {
                _kg = value;
            }
        }
        /// <summary>
        /// Stored apart from KeeperName; setting one neither looks up nor changes the other.
        /// </summary>
        [DataMember()]
        public string KeeperId
        {
            get
            {
                return _kgid;
            }
            set
            {
                _kgid = value;
            }
        }
        /// <summary>
        /// js_dwid is serialized under this exact name.
        /// </summary>
        [DataMember()]
        public string js_dwid
        {
            get
            {
                return _js_dwid;
            }
            set
            {
                _js_dwid = value;
            }
        }
        [DataMember()]
        public string ReceivingUnitName
        {
            get
            {
                return _js_dwmc;
            }
            set
            {
                _js_dwmc = value;
            }
        }
        [DataMember()]
        public string RecipientName
        {
            get
            {
                return _jsr;
            }
            set
            {
                _jsr = value;
            }
        }
        /// <summary>
        /// jsrid keeps its lower-case name on the wire.
        /// </summary>
        [DataMember()]
        public string jsrid
        {
            get
            {
                return _jsrid;
            }
            set
            {
                _jsrid = value;
            }
        }
        /// <summary>
        /// Received is a plain flag. Setting it true does not fill ReceiptDate, js_status or the
        /// recipient fields.
        /// </summary>
        [DataMember()]
        public bool Received
        {
            get
            {
                return _js;
            }
            set
            {
                _js = value;
            }
        }
        [DataMember()]
        public DateTime ReceiptDate
        {
            get
            {
                return _js_rq;
            }
            set
            {
                _js_rq = value;
            }
        }
        /// <summary>
        /// A free string with no tie to Received, so Received can be true while js_status is still
        /// empty.
        /// </summary>
        [DataMember()]
        public string js_status
        {
            get
            {
                return _js_status;
            }
            set
            {
                _js_status = value;
            }
        }
        [DataMember()]
        public string ReceiptNote
        {
            get
            {
                return _js_sm;
            }
            set
            {
                _js_sm = value;
            }
        }
        [DataMember()]
        public Byte State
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
        /// UnitId is held apart from dc_dwid and js_dwid, and none of the three is copied into
        /// another.
        /// </summary>
        [DataMember()]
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
        /// No setter in the class updates this timestamp; only callers change it.
        /// </summary>
        [DataMember()]
        public DateTime last_modified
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
