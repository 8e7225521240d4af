/*
 * Holds one appointment notice as a flat, serializable set of values with no behaviour of its own.
 * Each public property only reads and writes one private field, so no property checks, converts or
 * updates another. The contract attributes make the property names, spelled exactly as declared,
 * the shape other code exchanges. On construction strings start empty, flags start false, and
 * dates and State take shared defaults from eroStandComm.DefaultValue, so a new instance has no
 * null members.
 */
using System;

namespace Database
{
	/// <summary>
	/// Only the properties carry the data-member attribute, so the serializer reads and writes them
	/// and ignores the private fields. No member sets a Name or Order, so each is written under its
	/// exact property spelling, in alphabetical order. Renaming or re-casing a property therefore
	/// changes the exchanged shape.
	/// </summary>
	[System.Runtime.Serialization.DataContractAttribute()]
	public class AppointmentNotice
    {

        /// <summary>
        /// Field initializers run when this constructor is called. The data contract serializer
        /// builds instances without calling any constructor, so a member missing from the input
        /// keeps its CLR default: null for strings, DateTime.MinValue for dates, 0 for State and
        /// false for flags, not the defaults written on the fields.
        /// </summary>
        public AppointmentNotice()
        {
        }

        /// <summary>
        /// Each string field starts as string.Empty, so reading a property on a new instance gives
        /// an empty string rather than null. The setters do not guard against null, so this holds
        /// only until a caller assigns null.
        /// </summary>
        string _rzid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogId
        {
            get { return this._rzid; }
            set {this._rzid = value; }
        }
        string _czyid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            get { return this._czyid; }
            set {this._czyid = value; }
        }
        string _czyxm = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            get { return this._czyxm; }
            set {this._czyxm = value; }
        }
        /// <summary>
        /// Every date field in this class starts from the shared null-date default rather than from
        /// default(DateTime). A check for an unset date on a constructed instance has to compare
        /// against eroStandComm.DefaultValue.DefaultValueForNullDate.
        /// </summary>
        DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime LogDate
        {
            get { return this._rq; }
            set {this._rq = value; }
        }
        string _status = string.Empty;
        /// <summary>
        /// The lower-case name is the serialized name. Element matching is case-sensitive, so
        /// incoming data spelled Status would not fill this member.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            get { return this._status; }
            set {this._status = value; }
        }
        string _rzbz = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LogRemark
        {
            get { return this._rzbz; }
            set {this._rzbz = value; }
        }
        string _yhid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserId
        {
            get { return this._yhid; }
            set {this._yhid = value; }
        }
        /// <summary>
        /// ScheduleId and ExamTypeId are opaque strings. Nothing here checks that they refer to
        /// existing records, and an empty string is accepted like any other value.
        /// </summary>
        string _sjid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ScheduleId
        {
            get { return this._sjid; }
            set {this._sjid = value; }
        }
        string _etid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ExamTypeId
        {
            get { return this._etid; }
            set {this._etid = value; }
        }
        string _lb = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Category
        {
            get { return this._lb; }
            set {this._lb = value; }
        }
        string _lbmc = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CategoryName
        {
            get { return this._lbmc; }
            set {this._lbmc = value; }
        }
        /// <summary>
        /// PrintSheet and dybid are independent fields. Setting one leaves the other unchanged, and
        /// dybid is serialized under that raw lower-case spelling.
        /// </summary>
        string _dyb = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PrintSheet
        {
            get { return this._dyb; }
            set {this._dyb = value; }
        }
        string _dybid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string dybid
        {
            get { return this._dybid; }
            set {this._dybid = value; }
        }
        /// <summary>
        /// InspectionDate and AppointmentDate are stored separately. Neither is derived from or
        /// copied to the other.
        /// </summary>
        DateTime _jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime InspectionDate
        {
            get { return this._jcrq; }
            set {this._jcrq = value; }
        }
        /// <summary>
        /// The unit's id and name are held side by side with no lookup between them. Changing
        /// InspectingUnitId does not refresh InspectingUnitName, so callers must set both to keep
        /// them consistent.
        /// </summary>
        string _jcdwid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InspectingUnitId
        {
            get { return this._jcdwid; }
            set {this._jcdwid = value; }
        }
        string _jcdwmc = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InspectingUnitName
        {
            get { return this._jcdwmc; }
            set {this._jcdwmc = value; }
        }
        string _jcys = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InspectingDoctor
        {
            get { return this._jcys; }
            set {this._jcys = value; }
        }
        DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime AppointmentDate
        {
            get { return this._yyrq; }
            set {this._yyrq = value; }
        }
        /// <summary>
        /// The weekday is a stored string, not computed from AppointmentDate. Code that changes the
        /// date must also set this value, or the two will no longer agree.
        /// </summary>
        string _yyrq_xqi = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AppointmentWeekday
        {
            get { return this._yyrq_xqi; }
            set {this._yyrq_xqi = value; }
        }
        string _yyfz = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AppointmentOwner
        {
            get { return this._yyfz; }
            set {this._yyfz = value; }
        }
        /// <summary>
        /// As with the inspecting unit above, AppointedUnitId and AppointedUnitName are
        /// independent. A caller that updates one has to update the other.
        /// </summary>
        string _yydwid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AppointedUnitId
        {
            get { return this._yydwid; }
            set {this._yydwid = value; }
        }
        string _yydwmc = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AppointedUnitName
        {
            get { return this._yydwmc; }
            set {this._yydwmc = value; }
        }
        string _yyys = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AppointedDoctor
        {
            get { return this._yyys; }
            set {this._yyys = value; }
        }
        /// <summary>
        /// IsReserved, IsReservedYearly and IsAppointedByUnit are plain independent flags. Nothing
        /// here ties them to ReservationArrivalTime or the reservation unit fields, so any
        /// consistency among them is up to the callers.
        /// </summary>
        bool _yd = false;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsReserved
        {
            get { return this._yd; }
            set {this._yd = value; }
        }
        bool _yd_yyqn = false;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsReservedYearly
        {
            get { return this._yd_yyqn; }
            set {this._yd_yyqn = value; }
        }
        DateTime _yd_ddsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime ReservationArrivalTime
        {
            get { return this._yd_ddsj; }
            set {this._yd_ddsj = value; }
        }
        string _yd_dwid = string.Empty;
        /// <summary>
        /// yd_dwid and yd_dybid keep their raw spellings as property names, so serialized data
        /// carries exactly those element names.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string yd_dwid
        {
            get { return this._yd_dwid; }
            set {this._yd_dwid = value; }
        }
        string _yd_dwmc = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReservationUnitName
        {
            get { return this._yd_dwmc; }
            set {this._yd_dwmc = value; }
        }
        bool _yd_yydw = false;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAppointedByUnit
        {
            get { return this._yd_yydw; }
            set {this._yd_yydw = value; }
        }
        string _yd_dyb = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReservationSheet
        {
            get { return this._yd_dyb; }
            set {this._yd_dyb = value; }
        }
        string _yd_dybid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string yd_dybid
        {
            get { return this._yd_dybid; }
            set {this._yd_dybid = value; }
        }
        /// <summary>
        /// IsCancelled is separate from CancelDate, CancelReason and CancelledBy. Setting it does
        /// not stamp a date or fill the other fields, and clearing it leaves them as they were.
        /// </summary>
        bool _gb = false;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsCancelled
        {
            get { return this._gb; }
            set {this._gb = value; }
        }
        DateTime _gbrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime CancelDate
        {
            get { return this._gbrq; }
            set {this._gbrq = value; }
        }
        string _gbyy = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CancelReason
        {
            get { return this._gbyy; }
            set {this._gbyy = value; }
        }
        string _gbr = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CancelledBy
        {
            get { return this._gbr; }
            set {this._gbr = value; }
        }
        string _xm = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PersonName
        {
            get { return this._xm; }
            set {this._xm = value; }
        }
        /// <summary>
        /// The phone number is free text with no length or format check, so any string, including
        /// an empty one, is accepted.
        /// </summary>
        string _lxdh = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ContactPhone
        {
            get { return this._lxdh; }
            set {this._lxdh = value; }
        }
        string _tzlr = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string NoticeEnteredBy
        {
            get { return this._tzlr; }
            set {this._tzlr = value; }
        }
        /// <summary>
        /// State starts from the shared byte default. The setter accepts any value from 0 to 255,
        /// and nothing here limits it to particular codes.
        /// </summary>
        byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            get { return this._zt; }
            set {this._zt = value; }
        }
        string _dwid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            get { return this._dwid; }
            set {this._dwid = value; }
        }
        /// <summary>
        /// VersionDate, UpdatedDate and last_modified are separate dates. No setter touches
        /// another, so each must be assigned on its own.
        /// </summary>
        DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime VersionDate
        {
            get { return this._bbh; }
            set {this._bbh = value; }
        }
        /// <summary>
        /// The creation fields are plain data. Nothing here stamps CreatedDate or the creator's id
        /// and name when the object is made; they keep their defaults until assigned.
        /// </summary>
        DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime CreatedDate
        {
            get { return this._cjrq; }
            set {this._cjrq = value; }
        }
        string _cjczyid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedById
        {
            get { return this._cjczyid; }
            set {this._cjczyid = value; }
        }
        string _cjczyxm = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedByName
        {
            get { return this._cjczyxm; }
            set {this._cjczyxm = value; }
        }
        DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime UpdatedDate
        {
            get { return this._gxrq; }
            set {this._gxrq = value; }
        }
        string _gxczyxm = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UpdatedByName
        {
            get { return this._gxczyxm; }
            set {this._gxczyxm = value; }
        }
        /// <summary>
        /// The deletion fields only record values. Nothing here removes the record or checks that
        /// DeletedDate, DeletedById, DeletedByName and DeleteReason are filled together.
        /// </summary>
        DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime DeletedDate
        {
            get { return this._scrq; }
            set {this._scrq = value; }
        }
        string _scczyid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeletedById
        {
            get { return this._scczyid; }
            set {this._scczyid = value; }
        }
        string _scczyxm = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeletedByName
        {
            get { return this._scczyxm; }
            set {this._scczyxm = value; }
        }
        string _sctx = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeleteReason
        {
            get { return this._sctx; }
            set {this._sctx = value; }
        }
        bool _sy_xz = false;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsInUse
        {
            get { return this._sy_xz; }
            set {this._sy_xz = value; }
        }
        /// <summary>
        /// The two message flags default to false and are independent of each other and of the
        /// contact phone. An empty ContactPhone does not clear them.
        /// </summary>
        bool _dxtz_yy = false;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool SmsNoticeAppointment
        {
            get { return this._dxtz_yy; }
            set {this._dxtz_yy = value; }
        }
        bool _dxtz_bjzs = false;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool SmsNoticeReport
        {
            get { return this._dxtz_bjzs; }
            set {this._dxtz_bjzs = value; }
        }
        /// <summary>
        /// CreatedMachineId and MachineId are kept apart, so assigning MachineId later does not
        /// alter CreatedMachineId.
        /// </summary>
        string _cjjqid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedMachineId
        {
            get { return this._cjjqid; }
            set {this._cjjqid = value; }
        }
        string _jqid = string.Empty;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MachineId
        {
            get { return this._jqid; }
            set {this._jqid = value; }
        }
        DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime last_modified
        {
            get { return this._last_modified; }
            set {this._last_modified = value; }
        }
        /// <summary>
        /// Like every flag here, IsSyncedDeleted starts false and changes only when a caller sets
        /// it. It has no link to the deletion fields above.
        /// </summary>
        bool _tb_ysc = false;
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSyncedDeleted
        {
            get { return this._tb_ysc; }
            set {this._tb_ysc = value; }
        }
    }
}
