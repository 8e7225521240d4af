/*
 * Holds one record of strings, a byte, a bool and a DateTime for data-contract serialization, with
 * a pass-through DataMember property over each field. tgid and tgid_f are separate strings that
 * the class never compares, so equal or empty values are accepted.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dwdm_tg
    {
        /// <summary>
        /// Deserialization bypasses this constructor, so a missing ty is false, a missing jb is 0
        /// and missing strings are null.
        /// </summary>
        public dm_xtgl_dwdm_tg()
        {
        }

        private string _yhid = string.Empty;
        private string _tgid = string.Empty;
        /// <summary>
        /// tgid_f is stored as given; nothing checks that it names an existing tgid.
        /// </summary>
        private string _tgid_f = string.Empty;
        private string _tgdwid = string.Empty;
        /// <summary>
        /// jb is a byte, so it holds only 0 to 255, and an explicit cast from 256 gives 0 in an
        /// unchecked context.
        /// </summary>
        private byte _jb = DefaultValue.DefaultValueForByte;
        private bool _ty = false;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid { get { return this._yhid; } set { this._yhid = value; } }

        [DataMember]
        public string tgid { get { return this._tgid; } set { this._tgid = value; } }

        [DataMember]
        public string tgid_f { get { return this._tgid_f; } set { this._tgid_f = value; } }

        [DataMember]
        public string tgdwid { get { return this._tgdwid; } set { this._tgdwid = value; } }

        [DataMember]
        public byte jb { get { return this._jb; } set { this._jb = value; } }

        [DataMember]
        public bool ty { get { return this._ty; } set { this._ty = value; } }

        [DataMember]
        public byte zt { get { return this._zt; } set { this._zt = value; } }

        [DataMember]
        public string dwid { get { return this._dwid; } set { this._dwid = value; } }

        [DataMember]
        public DateTime last_modified { get { return this._last_modified; } set { this._last_modified = value; } }
    }
}
