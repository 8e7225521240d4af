/*
 * Holds one record of strings, two ints, a byte and a DateTime for data-contract serialization
 * through pass-through DataMember properties. The ints am_rs and pm_rs are independent and neither
 * has a bound, so the class accepts zero or negative values and any total of the two.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dwdm_bmks_yymx
    {
        /// <summary>
        /// Deserialization skips this constructor, so absent ints become 0 and absent strings null.
        /// </summary>
        public dm_xtgl_dwdm_bmks_yymx()
        {
        }

        private string _yhid = string.Empty;
        private string _xmid = string.Empty;
        private string _ksid = string.Empty;
        private string _jcxm = string.Empty;
        /// <summary>
        /// am_rs and pm_rs are plain ints; adding them in calling code can overflow if both are
        /// near int.MaxValue, which wraps in an unchecked context.
        /// </summary>
        private int _am_rs = DefaultValue.DefaultValueForInt;
        private int _pm_rs = DefaultValue.DefaultValueForInt;
        private string _jcsm = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid { get { return this._yhid; } set { this._yhid = value; } }

        [DataMember]
        public string xmid { get { return this._xmid; } set { this._xmid = value; } }

        [DataMember]
        public string ksid { get { return this._ksid; } set { this._ksid = value; } }

        [DataMember]
        public string jcxm { get { return this._jcxm; } set { this._jcxm = value; } }

        /// <summary>
        /// Each property reads and writes its field directly, so assigning a value has no side
        /// effect on other members.
        /// </summary>
        [DataMember]
        public int am_rs { get { return this._am_rs; } set { this._am_rs = value; } }

        [DataMember]
        public int pm_rs { get { return this._pm_rs; } set { this._pm_rs = value; } }

        [DataMember]
        public string jcsm { get { return this._jcsm; } set { this._jcsm = value; } }

        [DataMember]
        public string dwid { get { return this._dwid; } set { this._dwid = value; } }

        [DataMember]
        public byte zt { get { return this._zt; } set { this._zt = value; } }

        [DataMember]
        public DateTime last_modified { get { return this._last_modified; } set { this._last_modified = value; } }
    }
}
