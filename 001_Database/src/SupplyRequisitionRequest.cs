/*
 * Represents one supply requisition as a serializable record. The application details and the
 * approval details are each kept in defaulted private fields behind get/set properties marked
 * DataMember. No property derives its value from another or enforces an order, so Approved,
 * ApprovalDate, js_state and the approver fields change only when a caller sets each one. The
 * serializer exchanges the properties by name, making those names the contract.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no explicit names, the contract takes the class name and the CLR namespace Database,
    /// and each member takes its property name.
    /// </summary>
    [DataContract()]
    public class SupplyRequisitionRequest
    {
        private string _yhid = string.Empty;
        private string _sqid = string.Empty;
        private string _mkid = string.Empty;
        private string _wzid = string.Empty;
        private string _wzmc = string.Empty;
        private DateTime _sqrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _sq_lx = string.Empty;
        /// <summary>
        /// The requested quantity accepts any Int32 without checks, including 0 and negatives.
        /// </summary>
        private Int32 _sq_sl = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _sq_dwid = string.Empty;
        private string _sq_dwmc = string.Empty;
        private string _sq_ryid = string.Empty;
        private string _sq_xm = string.Empty;
        private string _sq_yy = string.Empty;
        private string _js_dwid = string.Empty;
        private string _js_dwmc = string.Empty;
        /// <summary>
        /// False both by initializer and by CLR default, so an unset or unsent flag reads the same.
        /// </summary>
        private bool _js = false;
        private DateTime _js_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _js_ryid = string.Empty;
        private string _js_xm = string.Empty;
        /// <summary>
        /// A free string not linked to Approved, so the two can disagree unless callers keep them
        /// aligned.
        /// </summary>
        private string _js_state = string.Empty;
        private string _js_sm = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// One byte, 0 to 255. An unchecked cast of 257 stores 1.
        /// </summary>
        private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The serializer creates instances without calling this constructor, so missing members
        /// end up null, 0, false or DateTime.MinValue.
        /// </summary>
        public SupplyRequisitionRequest()
        {
        }

        /// <summary>
        /// Members are written in name order, not the order declared here, so moving properties has
        /// no effect on output but renaming does.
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
        public string ApplicationId
        {
            get
            {
                return _sqid;
            }
            set
            {
                _sqid = value;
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
        public DateTime ApplicationDate
        {
            get
            {
                return _sqrq;
            }
            set
            {
                _sqrq = value;
            }
        }
        [DataMember()]
        public string ApplicationType
        {
            get
            {
                return _sq_lx;
            }
            set
            {
                _sq_lx = value;
            }
        }
        [DataMember()]
        public Int32 ApplicationQuantity
        {
            get
            {
                return _sq_sl;
            }
            set
            {
                _sq_sl = value;
            }
        }
        /// <summary>
        /// sq_dwid keeps this lower-case name on the wire.
        /// </summary>
        [DataMember()]
        public string sq_dwid
        {
            get
            {
                return _sq_dwid;
            }
            set
            {
                _sq_dwid = value;
            }
        }
        [DataMember()]
        public string ApplicantUnitName
        {
            get
            {
                return _sq_dwmc;
            }
            set
            {
                _sq_dwmc = value;
            }
        }
        /// <summary>
        /// Serialized under exactly the name sq_ryid.
        /// </summary>
        [DataMember()]
        public string sq_ryid
        {
            get
            {
                return _sq_ryid;
            }
            set
            {
                _sq_ryid = value;
            }
        }
        [DataMember()]
        public string ApplicantName
        {
            get
            {
                return _sq_xm;
            }
            set
            {
                _sq_xm = value;
            }
        }
        [DataMember()]
        public string ApplicationReason
        {
            get
            {
                return _sq_yy;
            }
            set
            {
                _sq_yy = value;
            }
        }
        /// <summary>
        /// js_dwid is stored apart from UnitId and sq_dwid, and nothing copies one into another.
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
        public string ApproverUnitName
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
        public bool Approved
        {
            get
            {
                return _js;
            }
            // Setting this flag does not stamp ApprovalDate or fill the approver fields.
            set
            {
                _js = value;
            }
        }
        [DataMember()]
        public DateTime ApprovalDate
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
        /// js_ryid is serialized under this exact name.
        /// </summary>
        [DataMember()]
        public string js_ryid
        {
            get
            {
                return _js_ryid;
            }
            set
            {
                _js_ryid = value;
            }
        }
        [DataMember()]
        public string ApproverName
        {
            get
            {
                return _js_xm;
            }
            set
            {
                _js_xm = value;
            }
        }
        /// <summary>
        /// js_state keeps its lower-case name on the wire.
        /// </summary>
        [DataMember()]
        public string js_state
        {
            get
            {
                return _js_state;
            }
            set
            {
                _js_state = value;
            }
        }
        [DataMember()]
        public string ApprovalNote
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
        /// Only a caller's assignment moves this timestamp; no code in the class updates it.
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
