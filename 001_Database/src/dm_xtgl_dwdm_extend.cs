/*
 * Holds one record of strings, a byte and a DateTime for data-contract serialization. Long and Lat
 * are strings, not numbers, so any parsing or range check falls to the caller.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class dm_xtgl_dwdm_extend
    {
        public dm_xtgl_dwdm_extend()
        {
        }

        private string _yhid = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// Because Long and Lat start with capitals, they sort before all lowercase names in
        /// ordinal order and are written first, under the names Long and Lat.
        /// </summary>
        private string _Long = string.Empty;
        /// <summary>
        /// Parsing Lat or Long as a number depends on the culture used by the parser, since the
        /// decimal separator is part of the stored text.
        /// </summary>
        private string _Lat = string.Empty;
        private string _yyjs = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The serializer skips the initializers when reading, so a missing last_modified is
        /// DateTime.MinValue.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid { get { return this._yhid; } set { this._yhid = value; } }

        [DataMember]
        public string dwid { get { return this._dwid; } set { this._dwid = value; } }

        [DataMember]
        public string Long { get { return this._Long; } set { this._Long = value; } }

        [DataMember]
        public string Lat { get { return this._Lat; } set { this._Lat = value; } }

        [DataMember]
        public string yyjs { get { return this._yyjs; } set { this._yyjs = value; } }

        [DataMember]
        public byte zt { get { return this._zt; } set { this._zt = value; } }

        [DataMember]
        public DateTime last_modified { get { return this._last_modified; } set { this._last_modified = value; } }
    }
}
