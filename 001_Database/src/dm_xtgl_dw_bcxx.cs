/*
 * Holds one flat record of string, DateTime and byte values so it can be serialized through
 * System.Runtime.Serialization data contracts. Each private field gets a starting value from its
 * initializer, and a public property marked DataMember reads or writes that field directly, with
 * no checks or conversion. The class has no behaviour of its own, so any rule about which values
 * are valid has to be kept by the code that fills or reads it.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// With DataContract applied, only members marked DataMember are serialized, and each is named
    /// after its property, so renaming a property changes the serialized form that other parties
    /// must read.
    /// </summary>
    [DataContract]
    public class dm_xtgl_dw_bcxx
    {
        /// <summary>
        /// DataContractSerializer does not run this constructor or the field initializers when it
        /// rebuilds an object, so a member missing from incoming data ends up null,
        /// DateTime.MinValue or 0 rather than the starting values below.
        /// </summary>
        public dm_xtgl_dw_bcxx()
        {
        }

        /// <summary>
        /// Strings start empty rather than null, but the setters accept null, so a reader cannot
        /// assume a non-null value.
        /// </summary>
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _ksid = string.Empty;
        private string _bfh = string.Empty;
        private string _bflx = string.Empty;
        private string _bch = string.Empty;
        private string _bclx = string.Empty;
        private string _bc_zdysid = string.Empty;
        private string _bc_zdys = string.Empty;
        private string _bczt = string.Empty;
        /// <summary>
        /// The DateTime fields start from a shared DefaultValue constant, so code testing for an
        /// unset date should compare against that constant, not a literal.
        /// </summary>
        private DateTime _rz_rq = DefaultValue.DefaultValueForNullDate;
        private string _rz_sm = string.Empty;
        private string _bzsm = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public string yhid { get { return this._yhid; } set { this._yhid = value; } }

        [DataMember]
        public string sjid { get { return this._sjid; } set { this._sjid = value; } }

        [DataMember]
        public string ksid { get { return this._ksid; } set { this._ksid = value; } }

        [DataMember]
        public string bfh { get { return this._bfh; } set { this._bfh = value; } }

        [DataMember]
        public string bflx { get { return this._bflx; } set { this._bflx = value; } }

        [DataMember]
        public string bch { get { return this._bch; } set { this._bch = value; } }

        [DataMember]
        public string bclx { get { return this._bclx; } set { this._bclx = value; } }

        [DataMember]
        public string bc_zdysid { get { return this._bc_zdysid; } set { this._bc_zdysid = value; } }

        [DataMember]
        public string bc_zdys { get { return this._bc_zdys; } set { this._bc_zdys = value; } }

        [DataMember]
        public string bczt { get { return this._bczt; } set { this._bczt = value; } }

        [DataMember]
        public DateTime rz_rq { get { return this._rz_rq; } set { this._rz_rq = value; } }

        [DataMember]
        public string rz_sm { get { return this._rz_sm; } set { this._rz_sm = value; } }

        [DataMember]
        public string bzsm { get { return this._bzsm; } set { this._bzsm = value; } }

        [DataMember]
        public string dwid { get { return this._dwid; } set { this._dwid = value; } }

        [DataMember]
        public byte zt { get { return this._zt; } set { this._zt = value; } }

        [DataMember]
        public DateTime last_modified { get { return this._last_modified; } set { this._last_modified = value; } }
    }
}
