/*
 * Holds one department appointment as a plain data object for data contract serialization. Each
 * private field gets its starting value from an initializer, and each public [DataMember] property
 * reads and writes that field directly, with no checks. The property names, not the field names,
 * make up the serialized contract. The class has no methods beyond its accessors, so callers fill
 * the properties and read them back in any order.
 */
using System;
using System.Runtime.Serialization;
using System.Data.SqlClient;
using System.Data.OleDb;
using System.Data.Odbc;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in, so only [DataMember] properties are written. With
    /// no Name or Order set, each one is written under its property name, in alphabetical order.
    /// Renaming a property therefore changes what the other side of the contract must send and
    /// expect.
    /// </summary>
    [DataContract]
    public class DepartmentAppointmentVisit
    {
        /// <summary>
        /// The initializers give strings an empty value and give dates and numbers the DefaultValue
        /// constants. DataContractSerializer builds objects without running constructors or
        /// initializers, so a member missing from the payload comes back as null, or as the type's
        /// zero value, not as these defaults.
        /// </summary>
        private string _yhid = string.Empty;
        private string _yyid = string.Empty;
        private string _personid = string.Empty;
        private string _xm = string.Empty;
        private string _xb = string.Empty;
        /// <summary>
        /// Age is stored as a byte, so it can only hold 0 to 255. A caller holding an int must cast
        /// it: a checked cast throws above 255, while an unchecked cast wraps, so 300 becomes 44.
        /// </summary>
        private byte _nl = DefaultValue.DefaultValueForByte;
        private string _lxdh = string.Empty;
        private string _jzkh = string.Empty;
        private string _ksid = string.Empty;
        private string _ksmc = string.Empty;
        private string _xmid = string.Empty;
        private string _yyxm = string.Empty;
        private DateTime _yyrq = DefaultValue.DefaultValueForNullDate;
        private string _yyrq_xq = string.Empty;
        private string _yysd = string.Empty;
        /// <summary>
        /// Check-in state is spread over CheckedIn, CheckInSequence and CheckInTime, and no setter
        /// changes the others. Setting CheckedIn to true leaves the sequence and time at their
        /// defaults until the caller sets them too.
        /// </summary>
        private bool _qd = false;
        private int _qd_xh = DefaultValue.DefaultValueForInt;
        private DateTime _qdsj = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Cancellation works the same way: Cancelled, CancelTime and CancelReason are set one by
        /// one, and marking Cancelled does not stamp a time or clear the check-in fields.
        /// </summary>
        private bool _qx = false;
        private DateTime _qxsj = DefaultValue.DefaultValueForNullDate;
        private string _qx_sm = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The empty constructor leaves every field at its initializer value.
        /// DataContractSerializer does not call it when it rebuilds an instance from a payload.
        /// </summary>
        public DepartmentAppointmentVisit()
        {
        }

        [DataMember()]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember()]
        public string AppointmentId { get { return _yyid; } set { _yyid = value; } }
        /// <summary>
        /// This lowercase name is the serialized member name as it stands. Changing its casing
        /// changes the contract, and payloads using the old name would no longer fill it.
        /// </summary>
        [DataMember()]
        public string personid { get { return _personid; } set { _personid = value; } }
        [DataMember()]
        public string Name { get { return _xm; } set { _xm = value; } }
        [DataMember()]
        public string Gender { get { return _xb; } set { _xb = value; } }
        [DataMember()]
        public byte Age { get { return _nl; } set { _nl = value; } }
        [DataMember()]
        public string ContactPhone { get { return _lxdh; } set { _lxdh = value; } }
        [DataMember()]
        public string VisitCardNo { get { return _jzkh; } set { _jzkh = value; } }
        [DataMember()]
        public string DepartmentId { get { return _ksid; } set { _ksid = value; } }
        [DataMember()]
        public string DepartmentName { get { return _ksmc; } set { _ksmc = value; } }
        [DataMember()]
        public string ItemId { get { return _xmid; } set { _xmid = value; } }
        [DataMember()]
        public string ItemName { get { return _yyxm; } set { _yyxm = value; } }
        [DataMember()]
        public DateTime AppointmentDate { get { return _yyrq; } set { _yyrq = value; } }
        [DataMember()]
        public string AppointmentWeekday { get { return _yyrq_xq; } set { _yyrq_xq = value; } }
        [DataMember()]
        public string AppointmentTimeSlot { get { return _yysd; } set { _yysd = value; } }
        [DataMember()]
        public bool CheckedIn { get { return _qd; } set { _qd = value; } }
        [DataMember()]
        public int CheckInSequence { get { return _qd_xh; } set { _qd_xh = value; } }
        [DataMember()]
        public DateTime CheckInTime { get { return _qdsj; } set { _qdsj = value; } }
        [DataMember()]
        public bool Cancelled { get { return _qx; } set { _qx = value; } }
        [DataMember()]
        public DateTime CancelTime { get { return _qxsj; } set { _qxsj = value; } }
        [DataMember()]
        public string CancelReason { get { return _qx_sm; } set { _qx_sm = value; } }
        [DataMember()]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember()]
        public byte Status { get { return _zt; } set { _zt = value; } }
        /// <summary>
        /// last_modified changes only when a caller assigns it; no other setter in the class
        /// updates it.
        /// </summary>
        [DataMember()]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
