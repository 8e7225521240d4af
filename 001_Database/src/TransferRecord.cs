/*
 * Holds one transfer record as a data contract. It stores archive, event and record keys, the
 * sending unit, department, officer and phone, the receiving unit and department, transfer details
 * and a closure section. Each [DataMember] property reads or writes one private field without
 * checks, so the serialized form is just these values under the property names. Four independent
 * booleans mark started, transferred, succeeded and closed, with no rule linking them to each
 * other or to the dates. Strings start empty, flags false, and dates and the status byte from
 * DefaultValue members.
 */
namespace Database
{
    using eroStandComm;
    using System;
    using System.Runtime.Serialization;

    [DataContract]
    public class TransferRecord
    {
        /// <summary>
        /// These four flags change only through their properties. Nothing prevents _zzsuc from
        /// being true while _kszz and _zz are still false.
        /// </summary>
        private bool _jz = false;
        private bool _kszz = false;
        private bool _zz = false;
        private bool _zzsuc = false;
        private string _gwycfid = string.Empty;
        private string _sjid = string.Empty;
        private string _gwys = string.Empty;
        private string _yhid = string.Empty;
        /// <summary>
        /// _ycfid is a key distinct from _gwycfid and _sjid, and the class does not check that any
        /// of the three is set.
        /// </summary>
        private string _ycfid = string.Empty;
        private string _zcdwmc = string.Empty;
        private string _zcdwid = string.Empty;
        private string _zcksid = string.Empty;
        private string _zcksmc = string.Empty;
        private string _zcys = string.Empty;
        private string _zcysid = string.Empty;
        /// <summary>
        /// Phone numbers are plain strings with no format check, so leading zeros or a plus sign
        /// are kept as given; a numeric type would lose them. After deserialization without this
        /// member the value is null, not empty.
        /// </summary>
        private string _zcys_lxdh = string.Empty;
        private string _zrdwid = string.Empty;
        private string _zrdwmc = string.Empty;
        private string _zrksid = string.Empty;
        private string _zrksmc = string.Empty;
        private string _zzyy = string.Empty;
        private string _dwid = string.Empty;
        private string _zzsm = string.Empty;
        private string _zzys = string.Empty;
        /// <summary>
        /// Request and actual dates are held separately for the transfer (_zctbrq, _zcrq) and for
        /// closure (_jztbrq, _jzrq). No order between a request date and its matching date is
        /// enforced, so an actual date earlier than its request is accepted.
        /// </summary>
        private System.DateTime _zctbrq = DefaultValue.DefaultValueForNullDate;
        private System.DateTime _zcrq = DefaultValue.DefaultValueForNullDate;
        private System.DateTime _jztbrq = DefaultValue.DefaultValueForNullDate;
        private System.DateTime _jzrq = DefaultValue.DefaultValueForNullDate;
        private string _jz_zd = string.Empty;
        private string _jz_cl = string.Empty;
        private string _jzys = string.Empty;
        private string _jzys_lxdh = string.Empty;
        private string _jzysid = string.Empty;
        /// <summary>
        /// _zzsj is a full DateTime, so the completion date and time of day are kept together in
        /// one value.
        /// </summary>
        private System.DateTime _zzsj = DefaultValue.DefaultValueForNullDate;
        private string _zzysid = string.Empty;
        /// <summary>
        /// As a byte, the status ranges from 0 to 255 and has no tie to the four boolean flags;
        /// changing one never changes the others.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string UserId
        {
            get
            {
                return this._yhid;
            }
            set
            {
                this._yhid = value;
            }
        }
        [DataMember]
        public string EventId
        {
            get
            {
                return this._sjid;
            }
            set
            {
                this._sjid = value;
            }
        }
        [DataMember]
        public string ArchiveId
        {
            get
            {
                return this._gwycfid;
            }
            set
            {
                this._gwycfid = value;
            }
        }
        [DataMember]
        public string RecordId
        {
            get
            {
                return this._ycfid;
            }
            set
            {
                this._ycfid = value;
            }
        }
        [DataMember]
        public System.DateTime TransferRequestDate
        {
            get
            {
                return this._zctbrq;
            }
            set
            {
                this._zctbrq = value;
            }
        }
        [DataMember]
        public System.DateTime TransferDate
        {
            get
            {
                return this._zcrq;
            }
            set
            {
                this._zcrq = value;
            }
        }
        /// <summary>
        /// Each unit name is stored as plain text next to its id. It reflects whatever was
        /// assigned, not a lookup of the id when read.
        /// </summary>
        [DataMember]
        public string SourceUnitId
        {
            get
            {
                return this._zcdwid;
            }
            set
            {
                this._zcdwid = value;
            }
        }
        [DataMember]
        public string SourceUnitName
        {
            get
            {
                return this._zcdwmc;
            }
            set
            {
                this._zcdwmc = value;
            }
        }
        /// <summary>
        /// zcksid and zrksid keep their lowercase spelling as data contract member names beside
        /// PascalCase neighbours such as SourceDeptName, and a peer must use these exact names.
        /// </summary>
        [DataMember]
        public string zcksid
        {
            get
            {
                return this._zcksid;
            }
            set
            {
                this._zcksid = value;
            }
        }
        [DataMember]
        public string SourceDeptName
        {
            get
            {
                return this._zcksmc;
            }
            set
            {
                this._zcksmc = value;
            }
        }
        [DataMember]
        public string SourceOfficer
        {
            get
            {
                return this._zcys;
            }
            set
            {
                this._zcys = value;
            }
        }
        [DataMember]
        public string SourceOfficerId
        {
            get
            {
                return this._zcysid;
            }
            set
            {
                this._zcysid = value;
            }
        }
        [DataMember]
        public string SourceOfficerPhone
        {
            get
            {
                return this._zcys_lxdh;
            }
            set
            {
                this._zcys_lxdh = value;
            }
        }
        [DataMember]
        public string TargetUnitId
        {
            get
            {
                return this._zrdwid;
            }
            set
            {
                this._zrdwid = value;
            }
        }
        [DataMember]
        public string TargetUnitName
        {
            get
            {
                return this._zrdwmc;
            }
            set
            {
                this._zrdwmc = value;
            }
        }
        /// <summary>
        /// IsTransferStarted, IsTransferred and IsTransferSucceeded read and write _kszz, _zz and
        /// _zzsuc respectively.
        /// </summary>
        [DataMember]
        public bool IsTransferStarted
        {
            get
            {
                return this._kszz;
            }
            set
            {
                this._kszz = value;
            }
        }
        [DataMember]
        public string zrksid
        {
            get
            {
                return this._zrksid;
            }
            set
            {
                this._zrksid = value;
            }
        }
        [DataMember]
        public string TargetDeptName
        {
            get
            {
                return this._zrksmc;
            }
            set
            {
                this._zrksmc = value;
            }
        }
        [DataMember]
        public string ArchiveReviewer
        {
            get
            {
                return this._gwys;
            }
            set
            {
                this._gwys = value;
            }
        }
        [DataMember]
        public string TransferReason
        {
            get
            {
                return this._zzyy;
            }
            set
            {
                this._zzyy = value;
            }
        }
        /// <summary>
        /// IsClosed is separate from the closure dates and texts; setting it true fills neither
        /// ClosureDate nor ClosingOfficer.
        /// </summary>
        [DataMember]
        public bool IsClosed
        {
            get
            {
                return this._jz;
            }
            set
            {
                this._jz = value;
            }
        }
        [DataMember]
        public System.DateTime ClosureRequestDate
        {
            get
            {
                return this._jztbrq;
            }
            set
            {
                this._jztbrq = value;
            }
        }
        [DataMember]
        public System.DateTime ClosureDate
        {
            get
            {
                return this._jzrq;
            }
            set
            {
                this._jzrq = value;
            }
        }
        [DataMember]
        public string ClosureKeyPoint
        {
            get
            {
                return this._jz_zd;
            }
            set
            {
                this._jz_zd = value;
            }
        }
        [DataMember]
        public string ClosureProcess
        {
            get
            {
                return this._jz_cl;
            }
            set
            {
                this._jz_cl = value;
            }
        }
        [DataMember]
        public string ClosingOfficer
        {
            get
            {
                return this._jzys;
            }
            set
            {
                this._jzys = value;
            }
        }
        /// <summary>
        /// jzysid pairs with ClosingOfficer and ClosingOfficerPhone, and all three are assigned
        /// independently.
        /// </summary>
        [DataMember]
        public string jzysid
        {
            get
            {
                return this._jzysid;
            }
            set
            {
                this._jzysid = value;
            }
        }
        [DataMember]
        public string ClosingOfficerPhone
        {
            get
            {
                return this._jzys_lxdh;
            }
            set
            {
                this._jzys_lxdh = value;
            }
        }
        [DataMember]
        public bool IsTransferred
        {
            get
            {
                return this._zz;
            }
            set
            {
                this._zz = value;
            }
        }
        /// <summary>
        /// UnitId is a separate value from SourceUnitId and TargetUnitId, and the class copies
        /// neither into it.
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get
            {
                return this._dwid;
            }
            set
            {
                this._dwid = value;
            }
        }
        [DataMember]
        public string TransferDescription
        {
            get
            {
                return this._zzsm;
            }
            set
            {
                this._zzsm = value;
            }
        }
        /// <summary>
        /// TransferCompletedTime stays at its start value until set, even when IsTransferSucceeded
        /// is true.
        /// </summary>
        [DataMember]
        public System.DateTime TransferCompletedTime
        {
            get
            {
                return this._zzsj;
            }
            set
            {
                this._zzsj = value;
            }
        }
        [DataMember]
        public string TransferOfficer
        {
            get
            {
                return this._zzys;
            }
            set
            {
                this._zzys = value;
            }
        }
        [DataMember]
        public string TransferOfficerId
        {
            get
            {
                return this._zzysid;
            }
            set
            {
                this._zzysid = value;
            }
        }
        /// <summary>
        /// A caller recording a successful transfer must set this flag itself; IsTransferred and
        /// TransferCompletedTime do not imply it.
        /// </summary>
        [DataMember]
        public bool IsTransferSucceeded
        {
            get
            {
                return this._zzsuc;
            }
            set
            {
                this._zzsuc = value;
            }
        }
        [DataMember]
        public byte Status
        {
            get
            {
                return this._zt;
            }
            set
            {
                this._zt = value;
            }
        }
        /// <summary>
        /// No accessor in this class updates last_modified, so it changes only when assigned
        /// directly.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get
            {
                return this._last_modified;
            }
            set
            {
                this._last_modified = value;
            }
        }
    }
}
