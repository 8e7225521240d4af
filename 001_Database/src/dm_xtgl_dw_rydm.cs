/*
 * Holds one wide record of strings, DateTimes and a byte for data-contract serialization, with a
 * public DataMember property over each private field. Three groups of members each pair one
 * DateTime with two strings (cjrq with cjczyid and cjczyxm, gxrq with gxczyid and gxczyxm, scrq
 * with scczyid and scczyxm), and the class never sets the members of a group together, so callers
 * must keep each group consistent themselves. No property validates, trims or converts its value.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// No DataMember here sets Order, so DataContractSerializer writes members in ordinal
    /// alphabetical order, not declaration order: yhid, declared first, is written after xm and
    /// before zc. When reading XML the serializer expects that order, and an element out of place
    /// is treated as missing.
    /// </summary>
    [DataContract]
    public class dm_xtgl_dw_rydm
    {
        /// <summary>
        /// Deserialization skips this constructor and the initializers, so absent members come back
        /// as null, DateTime.MinValue or 0.
        /// </summary>
        public dm_xtgl_dw_rydm()
        {
        }

        private string _yhid = string.Empty;
        private string _ryid = string.Empty;
        /// <summary>
        /// bbh is a DateTime, not a string, so any comparison or ordering on it follows DateTime
        /// rules, including its Kind.
        /// </summary>
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private string _dm = string.Empty;
        private string _xm = string.Empty;
        private string _pybm = string.Empty;
        private string _xb = string.Empty;
        private DateTime _csrq = DefaultValue.DefaultValueForNullDate;
        private string _gj = string.Empty;
        private string _mz = string.Empty;
        private string _whcd = string.Empty;
        private string _ksid = string.Empty;
        private string _sfz_hm = string.Empty;
        private string _lb = string.Empty;
        private string _zc = string.Empty;
        private string _zw = string.Empty;
        private string _lxdh = string.Empty;
        private string _qq = string.Empty;
        private string _dzyx = string.Empty;
        private string _jtzz = string.Empty;
        private string _bz = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// cjrq, gxrq and scrq each start from the same default constant, so a caller cannot tell
        /// from the value alone whether a date was assigned that constant or never set.
        /// </summary>
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        private string _gxczyid = string.Empty;
        private string _gxczyxm = string.Empty;
        /// <summary>
        /// Nothing in the class clears or checks scrq, scczyid and scczyxm against zt; the two are
        /// independent fields.
        /// </summary>
        private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        private string _cjjqid = string.Empty;
        /// <summary>
        /// cjjqid and jqid are separate strings that nothing here keeps equal.
        /// </summary>
        private string _jqid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid { get { return this._yhid; } set { this._yhid = value; } }

        [DataMember]
        public string ryid { get { return this._ryid; } set { this._ryid = value; } }

        /// <summary>
        /// The serializer writes whatever DateTimeKind the caller assigned; this class does not
        /// normalize it to local or UTC.
        /// </summary>
        [DataMember]
        public DateTime bbh { get { return this._bbh; } set { this._bbh = value; } }

        [DataMember]
        public string dm { get { return this._dm; } set { this._dm = value; } }

        [DataMember]
        public string xm { get { return this._xm; } set { this._xm = value; } }

        [DataMember]
        public string pybm { get { return this._pybm; } set { this._pybm = value; } }

        [DataMember]
        public string xb { get { return this._xb; } set { this._xb = value; } }

        [DataMember]
        public DateTime csrq { get { return this._csrq; } set { this._csrq = value; } }

        [DataMember]
        public string gj { get { return this._gj; } set { this._gj = value; } }

        [DataMember]
        public string mz { get { return this._mz; } set { this._mz = value; } }

        [DataMember]
        public string whcd { get { return this._whcd; } set { this._whcd = value; } }

        [DataMember]
        public string ksid { get { return this._ksid; } set { this._ksid = value; } }

        [DataMember]
        public string sfz_hm { get { return this._sfz_hm; } set { this._sfz_hm = value; } }

        [DataMember]
        public string lb { get { return this._lb; } set { this._lb = value; } }

        [DataMember]
        public string zc { get { return this._zc; } set { this._zc = value; } }

        [DataMember]
        public string zw { get { return this._zw; } set { this._zw = value; } }

        [DataMember]
        public string lxdh { get { return this._lxdh; } set { this._lxdh = value; } }

        [DataMember]
        public string qq { get { return this._qq; } set { this._qq = value; } }

        [DataMember]
        public string dzyx { get { return this._dzyx; } set { this._dzyx = value; } }

        [DataMember]
        public string jtzz { get { return this._jtzz; } set { this._jtzz = value; } }

        [DataMember]
        public string bz { get { return this._bz; } set { this._bz = value; } }

        [DataMember]
        public string dwid { get { return this._dwid; } set { this._dwid = value; } }

        /// <summary>
        /// zt is a byte, so values run from 0 to 255; a larger int must be cast explicitly by the
        /// caller, and the cast wraps in an unchecked context.
        /// </summary>
        [DataMember]
        public byte zt { get { return this._zt; } set { this._zt = value; } }

        [DataMember]
        public DateTime cjrq { get { return this._cjrq; } set { this._cjrq = value; } }

        [DataMember]
        public string cjczyid { get { return this._cjczyid; } set { this._cjczyid = value; } }

        [DataMember]
        public string cjczyxm { get { return this._cjczyxm; } set { this._cjczyxm = value; } }

        [DataMember]
        public DateTime gxrq { get { return this._gxrq; } set { this._gxrq = value; } }

        [DataMember]
        public string gxczyid { get { return this._gxczyid; } set { this._gxczyid = value; } }

        [DataMember]
        public string gxczyxm { get { return this._gxczyxm; } set { this._gxczyxm = value; } }

        [DataMember]
        public DateTime scrq { get { return this._scrq; } set { this._scrq = value; } }

        [DataMember]
        public string scczyid { get { return this._scczyid; } set { this._scczyid = value; } }

        [DataMember]
        public string scczyxm { get { return this._scczyxm; } set { this._scczyxm = value; } }

        [DataMember]
        public string cjjqid { get { return this._cjjqid; } set { this._cjjqid = value; } }

        [DataMember]
        public string jqid { get { return this._jqid; } set { this._jqid = value; } }

        /// <summary>
        /// last_modified is only stored here; no setter in the class updates it when other
        /// properties change.
        /// </summary>
        [DataMember]
        public DateTime last_modified { get { return this._last_modified; } set { this._last_modified = value; } }
    }
}
