/*
 * Holds one record of strings, two DateTimes, two ints and a byte for data-contract serialization,
 * exposing each private field through a DataMember property with no validation. qssj and zzsj are
 * set separately, so the class does not keep any order between them.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dw_rypb_mx
    {
        /// <summary>
        /// Deserialization does not call this constructor, so missing ints come back as 0 and
        /// missing dates as DateTime.MinValue, not the defaults below.
        /// </summary>
        public dm_xtgl_dw_rypb_mx()
        {
        }

        private string _yhid = string.Empty;
        private string _sdid = string.Empty;
        /// <summary>
        /// xh is an int with no uniqueness or range check in this class.
        /// </summary>
        private int _xh = DefaultValue.DefaultValueForInt;
        private string _lx = string.Empty;
        private string _sd = string.Empty;
        private DateTime _qssj = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Nothing checks zzsj against qssj; a value earlier than qssj is stored as is.
        /// </summary>
        private DateTime _zzsj = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// zhs accepts any int, including negative values.
        /// </summary>
        private int _zhs = DefaultValue.DefaultValueForInt;
        private string _bz = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid { get { return this._yhid; } set { this._yhid = value; } }

        [DataMember]
        public string sdid { get { return this._sdid; } set { this._sdid = value; } }

        [DataMember]
        public int xh { get { return this._xh; } set { this._xh = value; } }

        [DataMember]
        public string lx { get { return this._lx; } set { this._lx = value; } }

        [DataMember]
        public string sd { get { return this._sd; } set { this._sd = value; } }

        [DataMember]
        public DateTime qssj { get { return this._qssj; } set { this._qssj = value; } }

        [DataMember]
        public DateTime zzsj { get { return this._zzsj; } set { this._zzsj = value; } }

        [DataMember]
        public int zhs { get { return this._zhs; } set { this._zhs = value; } }

        [DataMember]
        public string bz { get { return this._bz; } set { this._bz = value; } }

        [DataMember]
        public byte zt { get { return this._zt; } set { this._zt = value; } }

        [DataMember]
        public DateTime last_modified { get { return this._last_modified; } set { this._last_modified = value; } }
    }
}
