/*
 * Holds one record of several strings, a byte and a DateTime for data-contract serialization, each
 * exposed through a property that passes straight through to its private field.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dw_bcxx_yhry
    {
        public dm_xtgl_dw_bcxx_yhry()
        {
        }

        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        /// <summary>
        /// bcid is a plain string; nothing in this class checks that it matches any other record,
        /// so an empty or stale value is carried as given.
        /// </summary>
        private string _bcid = string.Empty;
        private string _ryid = string.Empty;
        private string _rylx = string.Empty;
        /// <summary>
        /// zt is a byte, so it holds only 0 to 255; an explicit cast from a larger number wraps in
        /// an unchecked context, for example (byte)256 gives 0.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid { get { return this._yhid; } set { this._yhid = value; } }

        [DataMember]
        public string sjid { get { return this._sjid; } set { this._sjid = value; } }

        [DataMember]
        public string bcid { get { return this._bcid; } set { this._bcid = value; } }

        [DataMember]
        public string ryid { get { return this._ryid; } set { this._ryid = value; } }

        [DataMember]
        public string rylx { get { return this._rylx; } set { this._rylx = value; } }

        [DataMember]
        public byte zt { get { return this._zt; } set { this._zt = value; } }

        [DataMember]
        public string dwid { get { return this._dwid; } set { this._dwid = value; } }

        [DataMember]
        public DateTime last_modified { get { return this._last_modified; } set { this._last_modified = value; } }
    }
}
