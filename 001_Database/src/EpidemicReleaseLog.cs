/*
 * Carries one release log entry between layers as a serializable record. Every value sits in a
 * private field with a default, and a matching get/set property marked DataMember exposes it to
 * callers and to the serializer. Properties neither validate nor derive anything from one another,
 * so ReleaseTag and ReleaseTagNumber can hold unrelated values unless the code that fills them
 * keeps them in step. The serialized shape is set only by the property names and the DataContract
 * attribute.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only DataMember properties are part of the contract. A new property left unmarked is
    /// silently left out of serialized data.
    /// </summary>
    [DataContract()]
    public class EpidemicReleaseLog
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _yqgl = string.Empty;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        /// <summary>
        /// ReleaseDate is held apart from Date, and neither is ever set from the other.
        /// </summary>
        private DateTime _sfrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yz = string.Empty;
        /// <summary>
        /// Starts from the shared int default rather than a literal here. Any Int32 is accepted,
        /// negatives included.
        /// </summary>
        private Int32 _yz2 = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _sffs = string.Empty;
        private string _sfsm = string.Empty;
        private string _sfyy = string.Empty;
        private string _sfyyid = string.Empty;
        private string _sfys = string.Empty;
        private string _sfysid = string.Empty;
        private string _bzsm = string.Empty;
        private string _dwid = string.Empty;
        private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Deserialization bypasses this constructor. Fields missing from incoming data come back
        /// as default values: null for strings, 0 for the byte and the int, and DateTime.MinValue
        /// for dates.
        /// </summary>
        public EpidemicReleaseLog()
        {
        }

        /// <summary>
        /// Members are written in name order, not the order declared here. Reordering properties in
        /// the class leaves the output unchanged, but renaming one changes it.
        /// </summary>
        [DataMember()]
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
        [DataMember()]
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
        [DataMember()]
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
        [DataMember()]
        public DateTime Date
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
        [DataMember()]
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
        [DataMember()]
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
        public string DataId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }
        /// <summary>
        /// Holds plain text rather than a reference to an EpidemicManagementLog object; any link
        /// between the two is kept by callers.
        /// </summary>
        [DataMember()]
        public string EpidemicManagement
        {
            get
            {
                return _yqgl;
            }
            set
            {
                _yqgl = value;
            }
        }
        [DataMember()]
        public string PrintSheet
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
        /// <summary>
        /// dybid keeps its lower-case name on the wire.
        /// </summary>
        [DataMember()]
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
        [DataMember()]
        public DateTime ReleaseDate
        {
            get
            {
                return _sfrq;
            }
            set
            {
                _sfrq = value;
            }
        }
        /// <summary>
        /// This string and the Int32 below are stored independently, and setting one never updates
        /// the other.
        /// </summary>
        [DataMember()]
        public string ReleaseTag
        {
            get
            {
                return _yz;
            }
            set
            {
                _yz = value;
            }
        }
        /// <summary>
        /// Assigning 5 here leaves ReleaseTag holding whatever string it already had, such as the
        /// empty default.
        /// </summary>
        [DataMember()]
        public Int32 ReleaseTagNumber
        {
            get
            {
                return _yz2;
            }
            set
            {
                _yz2 = value;
            }
        }
        [DataMember()]
        public string ReleaseMethod
        {
            get
            {
                return _sffs;
            }
            set
            {
                _sffs = value;
            }
        }
        [DataMember()]
        public string ReleaseNote
        {
            get
            {
                return _sfsm;
            }
            set
            {
                _sfsm = value;
            }
        }
        [DataMember()]
        public string ReleaseReason
        {
            get
            {
                return _sfyy;
            }
            set
            {
                _sfyy = value;
            }
        }
        [DataMember()]
        public string ReleaseReasonId
        {
            get
            {
                return _sfyyid;
            }
            set
            {
                _sfyyid = value;
            }
        }
        [DataMember()]
        public string ReleaseOfficer
        {
            get
            {
                return _sfys;
            }
            set
            {
                _sfys = value;
            }
        }
        /// <summary>
        /// Serialized under exactly this name, sfysid.
        /// </summary>
        [DataMember()]
        public string sfysid
        {
            get
            {
                return _sfysid;
            }
            set
            {
                _sfysid = value;
            }
        }
        [DataMember()]
        public string Remark
        {
            get
            {
                return _bzsm;
            }
            set
            {
                _bzsm = value;
            }
        }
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
        [DataMember()]
        public Byte State
        {
            get
            {
                return _zt;
            }
            // Stores the byte unchanged; the meaning of each value is decided outside this class.
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// Only a caller's assignment changes this value; no property setter here touches it.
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
