/*
 * Represents one item record as a serializable data object whose properties simply read and write
 * private fields. Nothing ties the members together. StockUnitRatio is not checked against Unit or
 * StockUnit, and ParentCode is not checked against any Code, so callers must keep such relations
 * consistent themselves.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties are serialized, under their property names and in
    /// alphabetical order, since no Order is set.
    /// </summary>
    [DataContract]
    public class MaterialItem
    {
        private string _yhid = string.Empty;
        private string _xmid = string.Empty;
        private string _dm = string.Empty;
        private string _dm_f = string.Empty;
        private string _mc = string.Empty;
        /// <summary>
        /// IsValid and IsDisabled are independent flags; the class does not keep them consistent,
        /// so both can be true at once.
        /// </summary>
        private bool _yz = false;
        private string _pybm = string.Empty;
        private string _gg = string.Empty;
        private string _jx = string.Empty;
        private string _dw = string.Empty;
        private string _rkdw = string.Empty;
        /// <summary>
        /// The ratio starts at the shared int default from eroStandComm, and the setter accepts any
        /// int, including zero or negatives. Code that divides or multiplies by StockUnitRatio
        /// needs its own range check.
        /// </summary>
        private int _rkdw_bs = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _xkz = string.Empty;
        private string _djh = string.Empty;
        private string _bz = string.Empty;
        private string _dwid = string.Empty;
        private bool _ty = false;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Deserialization skips these initializers, so a record sent without last_modified yields
        /// default(DateTime) instead of the null-date sentinel.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public MaterialItem() { }

        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember]
        public string ItemId { get { return _xmid; } set { _xmid = value; } }
        [DataMember]
        public string Code { get { return _dm; } set { _dm = value; } }
        [DataMember]
        public string ParentCode { get { return _dm_f; } set { _dm_f = value; } }
        [DataMember]
        public string Name { get { return _mc; } set { _mc = value; } }
        [DataMember]
        public bool IsValid { get { return _yz; } set { _yz = value; } }
        [DataMember]
        public string PinyinCode { get { return _pybm; } set { _pybm = value; } }
        [DataMember]
        public string Specification { get { return _gg; } set { _gg = value; } }
        [DataMember]
        public string Model { get { return _jx; } set { _jx = value; } }
        [DataMember]
        public string Unit { get { return _dw; } set { _dw = value; } }
        [DataMember]
        public string StockUnit { get { return _rkdw; } set { _rkdw = value; } }
        [DataMember]
        public int StockUnitRatio { get { return _rkdw_bs; } set { _rkdw_bs = value; } }
        [DataMember]
        public string LicenseNo { get { return _xkz; } set { _xkz = value; } }
        [DataMember]
        public string RegistrationNo { get { return _djh; } set { _djh = value; } }
        [DataMember]
        public string Remark { get { return _bz; } set { _bz = value; } }
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember]
        public bool IsDisabled { get { return _ty; } set { _ty = value; } }
        [DataMember]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
