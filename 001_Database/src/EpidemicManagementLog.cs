/*
 * Holds one management log record as a plain data contract. Each private field starts with an
 * empty string, false, or a shared default from eroStandComm.DefaultValue, and a get/set property
 * marked for serialization exposes it. No property validates, converts or cross-checks another, so
 * keeping the fields consistent is up to whoever fills the object. A data-contract serializer
 * reads and writes the properties by name, so the property names, not the field names, are the
 * shape other components exchange.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Because the class opts in with DataContract, only members marked DataMember are serialized.
    /// No Name or Namespace is given, so the contract is named after the class and its CLR
    /// namespace Database, and renaming either changes what peers expect.
    /// </summary>
    [DataContract()]
    public class EpidemicManagementLog
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// A DateTime can't be null, so the shared null-date default stands for an unset date. Code
        /// that checks for "no date" has to compare with that same value.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _glid = string.Empty;
        private string _yqid = string.Empty;
        private string _gllx = string.Empty;
        /// <summary>
        /// False is both the initializer and the CLR default, so a new object and one deserialized
        /// without this member agree.
        /// </summary>
        private bool _glzt = false;
        private DateTime _glzt_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _glzt_dwid = string.Empty;
        private string _glzt_dwmc = string.Empty;
        private string _glzt_glr = string.Empty;
        private string _glzt_glrid = string.Empty;
        private string _glzt_glsm = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// State is a single byte, 0 to 255. An int cast into it in an unchecked context wraps, so
        /// (byte)256 stores 0.
        /// </summary>
        private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The serializer runs neither this constructor nor the field initializers when it
        /// deserializes. A member absent from the payload is therefore left as null, 0 or
        /// DateTime.MinValue rather than the defaults above.
        /// </summary>
        public EpidemicManagementLog()
        {
        }

        /// <summary>
        /// With no Name on DataMember, the property name is the serialized name. Members are
        /// written in name order rather than declaration order, so Date is written before LogId.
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
        /// <summary>
        /// The lower-case name is the wire name as it stands, so changing its case changes the
        /// element that peers must send.
        /// </summary>
        [DataMember()]
        public string status
        {
            get
            {
                return _status;
            }
            // The setter stores whatever it gets, null included, so the empty-string default holds
            // only until a caller assigns another value.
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
        public string ManagementId
        {
            get
            {
                return _glid;
            }
            set
            {
                _glid = value;
            }
        }
        [DataMember()]
        public string EpidemicId
        {
            get
            {
                return _yqid;
            }
            set
            {
                _yqid = value;
            }
        }
        [DataMember()]
        public string ManagementType
        {
            get
            {
                return _gllx;
            }
            set
            {
                _gllx = value;
            }
        }
        [DataMember()]
        public bool ManagementActive
        {
            get
            {
                return _glzt;
            }
            set
            {
                _glzt = value;
            }
        }
        [DataMember()]
        public DateTime ManagementDate
        {
            get
            {
                return _glzt_rq;
            }
            set
            {
                _glzt_rq = value;
            }
        }
        /// <summary>
        /// Serialized under this exact lower-case name. Nothing in the class ties its value to
        /// ManagementUnitName or ManagerName.
        /// </summary>
        [DataMember()]
        public string glzt_dwid
        {
            get
            {
                return _glzt_dwid;
            }
            set
            {
                _glzt_dwid = value;
            }
        }
        [DataMember()]
        public string ManagementUnitName
        {
            get
            {
                return _glzt_dwmc;
            }
            set
            {
                _glzt_dwmc = value;
            }
        }
        [DataMember()]
        public string ManagerName
        {
            get
            {
                return _glzt_glr;
            }
            set
            {
                _glzt_glr = value;
            }
        }
        [DataMember()]
        public string glzt_glrid
        {
            get
            {
                return _glzt_glrid;
            }
            set
            {
                _glzt_glrid = value;
            }
        }
        [DataMember()]
        public string ManagementNote
        {
            get
            {
                return _glzt_glsm;
            }
            set
            {
                _glzt_glsm = value;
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
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// The class never updates this timestamp itself; it changes only when a caller sets it.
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
