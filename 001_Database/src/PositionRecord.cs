/*
 * Holds one record as a serializable carrier, where each property getter and setter only reads and
 * writes its own private field. The fields form a decision group (_gwjd*), an appointment group
 * (_gwja*) and a resignation group (_gwzg*), each built around a date, a staff name and id, and a
 * reason. The appointment and resignation groups also carry their own boolean flag (_gwja, _gwzg).
 * UserId, RecordId, SourceId, UnitId, Status and last_modified have the same names and types as on
 * the two notice classes.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Serialized names come from the property names. The mix of English and raw names (gldwid,
    /// topcolor, gwjaysid) is part of the contract, and those names must stay as they are for
    /// existing peers.
    /// </summary>
    [DataContract]
    public class PositionRecord
    {
        /// <summary>
        /// Empty, so defaults come from the field initializers. DataContractSerializer skips those
        /// initializers on deserialization, so absent members arrive as null or zero values.
        /// </summary>
        public PositionRecord()
        {
        }
        #region 字段

        private string _yhid=string.Empty;
        private string _gwycfid=string.Empty;
        private string _ycfid=string.Empty;
        private string _bh=string.Empty;
        /// <summary>
        /// Unset dates, here and in the appointment and resignation groups, hold the shared
        /// null-date constant from eroStandComm, because DateTime is not nullable. Compare against
        /// that constant when deciding whether a date was recorded.
        /// </summary>
        private DateTime _gwjdrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gwjdys=string.Empty;
        private string _gwjdysid=string.Empty;
        private string _gwjdyy=string.Empty;
        private string _gwjdyyid=string.Empty;
        private string _gwjdyz=string.Empty;
        /// <summary>
        /// The conclusion is kept twice, as text in _gwjdyz and as an int in _gwjdyz2. The two
        /// setters are independent and nothing stops the values disagreeing, so code that relies on
        /// both has to set both.
        /// </summary>
        private int _gwjdyz2 = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _glyd=string.Empty;
        private byte _pfzf = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _gwjb=string.Empty;
        private bool _rgszjb=false;
        /// <summary>
        /// Registration and management levels are single bytes (0 to 255) starting at
        /// DefaultValueForByte, while PositionLevel is a string. _gljbmc holds a name beside the
        /// numeric _gljb, with no link between them.
        /// </summary>
        private byte _rgjb = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _gljb = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _gljbmc=string.Empty;
        private string _gldwid=string.Empty;
        private string _gldwmc=string.Empty;
        /// <summary>
        /// topcolor is a plain string with no format check, so any value a caller assigns is stored
        /// and serialized unchanged.
        /// </summary>
        private string _topcolor=string.Empty;
        private bool _gwza=false;
        /// <summary>
        /// PositionTenure is a byte, so values above 255 cannot be stored. Casting a larger int
        /// into it wraps or throws depending on the checked context.
        /// </summary>
        private byte _gwqz = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _yzdw=string.Empty;
        /// <summary>
        /// The _gwja flag and the appointment date, staff, reason and unit fields below it are
        /// independent. Setting IsAppointed fills none of them.
        /// </summary>
        private bool _gwja=false;
        private DateTime _gwjarq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gwjays=string.Empty;
        private string _gwjaysid=string.Empty;
        private string _gwjayy=string.Empty;
        private string _gwjadw=string.Empty;
        private string _gwjadwid=string.Empty;
        private string _gwjasm=string.Empty;
        /// <summary>
        /// The resignation group mirrors the appointment group, except that it has no remark field.
        /// </summary>
        private bool _gwzg=false;
        private DateTime _gwzgrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gwzgys=string.Empty;
        private string _gwzgysid=string.Empty;
        private string _gwzgyy=string.Empty;
        private string _gwzgdw=string.Empty;
        private string _gwzgdwid=string.Empty;
        private string _dwid=string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 属性
        [DataMember]
        public string UserId
        {
            get { return this._yhid; }
            set { this._yhid = value; }
        }
        [DataMember]
        public string RecordId
        {
            get { return this._gwycfid; }
            set { this._gwycfid = value; }
        }
        [DataMember]
        public string SourceId
        {
            get { return this._ycfid; }
            set { this._ycfid = value; }
        }
        /// <summary>
        /// SerialNumber is a string, so leading zeros and non-digit characters survive. It is not
        /// parsed anywhere in this class.
        /// </summary>
        [DataMember]
        public string SerialNumber
        {
            get { return this._bh; }
            set { this._bh = value; }
        }
        [DataMember]
        public DateTime DecisionDate
        {
            get { return this._gwjdrq; }
            set { this._gwjdrq = value; }
        }
        [DataMember]
        public string DecisionStaff
        {
            get { return this._gwjdys; }
            set { this._gwjdys = value; }
        }
        [DataMember]
        public string DecisionStaffId
        {
            get { return this._gwjdysid; }
            set { this._gwjdysid = value; }
        }
        [DataMember]
        public string DecisionReason
        {
            get { return this._gwjdyy; }
            set { this._gwjdyy = value; }
        }
        [DataMember]
        public string DecisionReasonId
        {
            get { return this._gwjdyyid; }
            set { this._gwjdyyid = value; }
        }
        [DataMember]
        public string DecisionConclusion
        {
            get { return this._gwjdyz; }
            set { this._gwjdyz = value; }
        }
        [DataMember]
        public Int32 DecisionConclusionCode
        {
            get { return this._gwjdyz2; }
            set { this._gwjdyz2 = value; }
        }
        [DataMember]
        public string ManagementTransfer
        {
            get { return this._glyd; }
            set { this._glyd = value; }
        }
        [DataMember]
        public byte ApprovalMethod
        {
            get { return this._pfzf; }
            set { this._pfzf = value; }
        }
        [DataMember]
        public string PositionLevel
        {
            get { return this._gwjb; }
            set { this._gwjb = value; }
        }
        [DataMember]
        public bool IsSeniorLevel
        {
            get { return this._rgszjb; }
            set { this._rgszjb = value; }
        }
        [DataMember]
        public byte RegistrationLevel
        {
            get { return this._rgjb; }
            set { this._rgjb = value; }
        }
        [DataMember]
        public byte ManagementLevel
        {
            get { return this._gljb; }
            set { this._gljb = value; }
        }
        [DataMember]
        public string ManagementLevelName
        {
            get { return this._gljbmc; }
            set { this._gljbmc = value; }
        }
        [DataMember]
        public string gldwid
        {
            get { return this._gldwid; }
            set { this._gldwid = value; }
        }
        [DataMember]
        public string ManagementUnitName
        {
            get { return this._gldwmc; }
            set { this._gldwmc = value; }
        }
        [DataMember]
        public string topcolor
        {
            get { return this._topcolor; }
            set { this._topcolor = value; }
        }
        [DataMember]
        public bool IsAssigned
        {
            get { return this._gwza; }
            set { this._gwza = value; }
        }
        [DataMember]
        public byte PositionTenure
        {
            get { return this._gwqz; }
            set { this._gwqz = value; }
        }
        [DataMember]
        public string TransferUnit
        {
            get { return this._yzdw; }
            set { this._yzdw = value; }
        }
        [DataMember]
        public bool IsAppointed
        {
            get { return this._gwja; }
            set { this._gwja = value; }
        }
        [DataMember]
        public DateTime AppointmentDate
        {
            get { return this._gwjarq; }
            set { this._gwjarq = value; }
        }
        [DataMember]
        public string AppointmentStaff
        {
            get { return this._gwjays; }
            set { this._gwjays = value; }
        }
        /// <summary>
        /// gwjaysid keeps its raw name, while the matching staff ids elsewhere are exposed as
        /// DecisionStaffId and ResignationStaffId. Clients therefore see different naming styles
        /// for the same kind of value.
        /// </summary>
        [DataMember]
        public string gwjaysid
        {
            get { return this._gwjaysid; }
            set { this._gwjaysid = value; }
        }
        [DataMember]
        public string AppointmentReason
        {
            get { return this._gwjayy; }
            set { this._gwjayy = value; }
        }
        [DataMember]
        public string AppointmentUnit
        {
            get { return this._gwjadw; }
            set { this._gwjadw = value; }
        }
        [DataMember]
        public string AppointmentUnitId
        {
            get { return this._gwjadwid; }
            set { this._gwjadwid = value; }
        }
        [DataMember]
        public string AppointmentRemark
        {
            get { return this._gwjasm; }
            set { this._gwjasm = value; }
        }
        [DataMember]
        public bool IsResigned
        {
            get { return this._gwzg; }
            set { this._gwzg = value; }
        }
        [DataMember]
        public DateTime ResignationDate
        {
            get { return this._gwzgrq; }
            set { this._gwzgrq = value; }
        }
        [DataMember]
        public string ResignationStaff
        {
            get { return this._gwzgys; }
            set { this._gwzgys = value; }
        }
        [DataMember]
        public string ResignationStaffId
        {
            get { return this._gwzgysid; }
            set { this._gwzgysid = value; }
        }
        [DataMember]
        public string ResignationReason
        {
            get { return this._gwzgyy; }
            set { this._gwzgyy = value; }
        }
        [DataMember]
        public string ResignationUnit
        {
            get { return this._gwzgdw; }
            set { this._gwzgdw = value; }
        }
        [DataMember]
        public string ResignationUnitId
        {
            get { return this._gwzgdwid; }
            set { this._gwzgdwid = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return this._dwid; }
            set { this._dwid = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return this._zt; }
            set { this._zt = value; }
        }
        /// <summary>
        /// As with the notice classes, last_modified is only a stored value, and setting other
        /// properties does not touch it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return this._last_modified; }
            set { this._last_modified = value; }
        }
        #endregion

    }
}
