/*
 * Holds one record of strings, a bool, a byte and a DateTime for data-contract serialization, with
 * each public DataMember property passing straight through to a private field. The bool zjtj and
 * the two strings zjtj_ksid and zjtj_ksmc are stored independently, so nothing stops the strings
 * from being filled while the flag is false, or the reverse.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Members are serialized under their property names in ordinal alphabetical order, so groupid
    /// is written before ksid-style names and yhid after ysjs and yzy.
    /// </summary>
    [DataContract]
    public class dm_xtgl_dw_rydm_extend
    {
        /// <summary>
        /// Deserialization does not run this constructor, so a missing zjtj is false and missing
        /// strings are null, not empty.
        /// </summary>
        public dm_xtgl_dw_rydm_extend()
        {
        }

        private string _yhid = string.Empty;
        private string _dwid = string.Empty;
        private string _ryid = string.Empty;
        private string _groupid = string.Empty;
        private string _yzy = string.Empty;
        private string _yszc = string.Empty;
        private string _ysjs = string.Empty;
        /// <summary>
        /// zjtj starts false both from the initializer and when it is left out of incoming data, so
        /// the two cases cannot be told apart.
        /// </summary>
        private bool _zjtj = false;
        private string _zjtj_ksid = string.Empty;
        /// <summary>
        /// zjtj_ksmc is a second string beside zjtj_ksid; nothing here derives one from the other
        /// or keeps them in step.
        /// </summary>
        private string _zjtj_ksmc = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid { get { return this._yhid; } set { this._yhid = value; } }

        [DataMember]
        public string dwid { get { return this._dwid; } set { this._dwid = value; } }

        [DataMember]
        public string ryid { get { return this._ryid; } set { this._ryid = value; } }

        [DataMember]
        public string groupid { get { return this._groupid; } set { this._groupid = value; } }

        [DataMember]
        public string yzy { get { return this._yzy; } set { this._yzy = value; } }

        [DataMember]
        public string yszc { get { return this._yszc; } set { this._yszc = value; } }

        [DataMember]
        public string ysjs { get { return this._ysjs; } set { this._ysjs = value; } }

        [DataMember]
        public bool zjtj { get { return this._zjtj; } set { this._zjtj = value; } }

        [DataMember]
        public string zjtj_ksid { get { return this._zjtj_ksid; } set { this._zjtj_ksid = value; } }

        [DataMember]
        public string zjtj_ksmc { get { return this._zjtj_ksmc; } set { this._zjtj_ksmc = value; } }

        [DataMember]
        public byte zt { get { return this._zt; } set { this._zt = value; } }

        [DataMember]
        public DateTime last_modified { get { return this._last_modified; } set { this._last_modified = value; } }
    }
}
