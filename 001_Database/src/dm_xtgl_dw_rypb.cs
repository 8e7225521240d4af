/*
 * Holds one record of strings, DateTimes, an int, a bool and a byte for data-contract
 * serialization through pass-through DataMember properties. The bool ty and the DateTime ty_sj are
 * separate fields, as are the string pairs ksid with ksmc, zsid with zsmc and cjrid with cjr, so
 * the class keeps no link between the members of each pair. The numeric and date members hold any
 * value of their type, with no range check.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Without Order on the members, the serializer writes them in ordinal alphabetical order, from
    /// bz and cjr through to zsmc and zt.
    /// </summary>
    [DataContract]
    public class dm_xtgl_dw_rypb
    {
        /// <summary>
        /// Deserialization bypasses this constructor and the field initializers, leaving absent
        /// members at null, DateTime.MinValue, 0 or false.
        /// </summary>
        public dm_xtgl_dw_rypb()
        {
        }

        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _ryid = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _lx = string.Empty;
        private string _ksid = string.Empty;
        private string _ksmc = string.Empty;
        private string _zsid = string.Empty;
        private string _zsmc = string.Empty;
        /// <summary>
        /// zhs is an int that accepts any value, including negative ones; no bound is enforced
        /// here.
        /// </summary>
        private int _zhs = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// ty starts false, and ty_sj starts at the default date; setting ty to true does not set
        /// ty_sj, so both must be assigned together.
        /// </summary>
        private bool _ty = false;
        private DateTime _ty_sj = DefaultValue.DefaultValueForNullDate;
        private string _bz = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// cjr and cjrid are two strings that nothing in the class ties together.
        /// </summary>
        private string _cjr = string.Empty;
        private string _cjrid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid { get { return this._yhid; } set { this._yhid = value; } }

        [DataMember]
        public string sjid { get { return this._sjid; } set { this._sjid = value; } }

        [DataMember]
        public string ryid { get { return this._ryid; } set { this._ryid = value; } }

        [DataMember]
        public DateTime rq { get { return this._rq; } set { this._rq = value; } }

        [DataMember]
        public string lx { get { return this._lx; } set { this._lx = value; } }

        [DataMember]
        public string ksid { get { return this._ksid; } set { this._ksid = value; } }

        [DataMember]
        public string ksmc { get { return this._ksmc; } set { this._ksmc = value; } }

        [DataMember]
        public string zsid { get { return this._zsid; } set { this._zsid = value; } }

        [DataMember]
        public string zsmc { get { return this._zsmc; } set { this._zsmc = value; } }

        [DataMember]
        public int zhs { get { return this._zhs; } set { this._zhs = value; } }

        [DataMember]
        public bool ty { get { return this._ty; } set { this._ty = value; } }

        [DataMember]
        public DateTime ty_sj { get { return this._ty_sj; } set { this._ty_sj = value; } }

        [DataMember]
        public string bz { get { return this._bz; } set { this._bz = value; } }

        [DataMember]
        public string dwid { get { return this._dwid; } set { this._dwid = value; } }

        [DataMember]
        public byte zt { get { return this._zt; } set { this._zt = value; } }

        [DataMember]
        public DateTime cjrq { get { return this._cjrq; } set { this._cjrq = value; } }

        [DataMember]
        public string cjr { get { return this._cjr; } set { this._cjr = value; } }

        [DataMember]
        public string cjrid { get { return this._cjrid; } set { this._cjrid = value; } }

        [DataMember]
        public DateTime last_modified { get { return this._last_modified; } set { this._last_modified = value; } }
    }
}
