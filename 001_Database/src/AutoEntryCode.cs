/*
 * Carries one auto-entry code record as a WCF data contract. Thirteen private fields are each
 * exposed through a [DataMember] property whose getter and setter pass the value through
 * unchanged, with no validation or derived state. The property names, not the field names, are the
 * serialized member names.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database {
    #region AutoEntryCode
    [DataContract]
    public class AutoEntryCode
    {
        #region 私有变量
        /// <summary>
        /// Every string starts as String.Empty and both flags start as false, but only when the
        /// object is built with new. DataContractSerializer bypasses constructors and initializers,
        /// so a member absent from the payload arrives as null or zero.
        /// </summary>
        private string _yhid = String.Empty;
        private string _dm = String.Empty;
        private string _dm_f = String.Empty;
        private string _mc = String.Empty;
        private bool _yz = false;
        /// <summary>
        /// A byte holds 0–255, and an int cast to it wraps silently in an unchecked context:
        /// (byte)300 becomes 44.
        /// </summary>
        private byte _num = DefaultValue.DefaultValueForByte;
        private string _num_unit = String.Empty;
        private byte _xh = DefaultValue.DefaultValueForByte;
        private bool _mrx = false;
        private string _zdlr = String.Empty;
        private string _mkid = String.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// DateTime cannot be null, so "not set" is represented by the
        /// DefaultValue.DefaultValueForNullDate value.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 构造方法
        public AutoEntryCode()
        { }
        #endregion

        #region 公共属性
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string Code
        {
            get { return _dm; }
            set { _dm = value; }
        }
        [DataMember]
        public string PinyinCode
        {
            get { return _dm_f; }
            set { _dm_f = value; }
        }
        [DataMember]
        public string Name
        {
            get { return _mc; }
            set { _mc = value; }
        }
        [DataMember]
        public bool IsValid
        {
            get { return _yz; }
            set { _yz = value; }
        }
        [DataMember]
        public byte Number
        {
            get { return _num; }
            set { _num = value; }
        }
        /// <summary>
        /// The lowercase property name is the wire name, so renaming it breaks any peer that
        /// exchanges this contract.
        /// </summary>
        [DataMember]
        public string num_unit
        {
            get { return _num_unit; }
            set { _num_unit = value; }
        }
        [DataMember]
        public byte SequenceNo
        {
            get { return _xh; }
            set { _xh = value; }
        }
        [DataMember]
        public bool IsDefault
        {
            get { return _mrx; }
            set { _mrx = value; }
        }
        [DataMember]
        public string AutoEntry
        {
            get { return _zdlr; }
            set { _zdlr = value; }
        }
        [DataMember]
        public string ModuleId
        {
            get { return _mkid; }
            set { _mkid = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// With no Order set, members serialize in ordinal name order, so last_modified and
        /// num_unit come after UserId because lowercase letters sort after uppercase.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
    #endregion
}
