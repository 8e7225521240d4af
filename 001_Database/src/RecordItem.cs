/*
 * Holds a single item row as a data contract: fourteen private fields, each behind a [DataMember]
 * property with a plain get and set, so the serializer moves the values through those properties
 * unchanged. Strings start as string.Empty, dates as DefaultValue.DefaultValueForNullDate and the
 * status byte as DefaultValue.DefaultValueForByte.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;
namespace Database
{
    /// <summary>
    /// As with the other contracts here, deserialization skips these initializers, so absent
    /// members arrive as null, false, 0 or DateTime.MinValue.
    /// </summary>
    [DataContract]
    public class RecordItem
    {
        private string _yhid = string.Empty;
        private string _dwid = string.Empty;
        private string _etid = string.Empty;
        private string _dtdm = string.Empty;
        private string _dtmc = string.Empty;
        private bool _wdyey = false;
        private string _dz_mx = string.Empty;
        private string _tzdt = string.Empty;
        /// <summary>
        /// _last_modified and _last_gxczyxm are plain fields; nothing stamps them when another
        /// property changes, so callers have to set them themselves.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private string _last_gxczyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyxm = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember]
        public string EntryId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        [DataMember]
        public string ItemCode
        {
            get { return _dtdm; }
            set { _dtdm = value; }
        }
        [DataMember]
        public string ItemName
        {
            get { return _dtmc; }
            set { _dtmc = value; }
        }
        [DataMember]
        public bool HasBalance
        {
            get { return _wdyey; }
            set { _wdyey = value; }
        }
        [DataMember]
        public string Address
        {
            get { return _dz_mx; }
            set { _dz_mx = value; }
        }
        [DataMember]
        public string Detail
        {
            get { return _tzdt; }
            set { _tzdt = value; }
        }
        /// <summary>
        /// Serialized under the exact lowercase spelling last_modified, because the DataMember
        /// gives no Name; last_gxczyxm works the same way.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        [DataMember]
        public string last_gxczyxm
        {
            get { return _last_gxczyxm; }
            set { _last_gxczyxm = value; }
        }
        [DataMember]
        public DateTime Date
        {
            get { return _rq; }
            set { _rq = value; }
        }
        /// <summary>
        /// Byte status, 0 to 255. DeleteDate and DeletedBy are separate values and are not changed
        /// when Status is set.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public DateTime DeleteDate
        {
            get { return _scrq; }
            set { _scrq = value; }
        }
        [DataMember]
        public string DeletedBy
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
    }

}
