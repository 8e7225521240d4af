/*
 * Holds one record as a data-contract object: private fields with starting values, each exposed
 * through a [DataMember] property whose getter and setter only read and write that field. No
 * member depends on another and no call order is required, so any property can be set at any time.
 * The three StandardValue and three QueryValue members are independent ints, not a collection.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With [DataContract], only members marked [DataMember] are serialized, and each contract name
    /// is the property name as written, so renaming UserId or bzzid changes the serialized name and
    /// breaks peers that use the old one.
    /// </summary>
    [DataContract]
    public class AnalysisStandard
    {
        /// <summary>
        /// Field initializers run before this empty body, so a new instance starts with strings at
        /// string.Empty and the other fields at the DefaultValue constants. DataContractSerializer
        /// runs neither when deserializing, so members missing from the payload come back as null,
        /// 0 or DateTime.MinValue.
        /// </summary>
        public AnalysisStandard()
        { }
        #region Model
        private string _yhid = string.Empty;
        private int _bzzid = DefaultValue.DefaultValueForInt;
        private string _lb = string.Empty;
        private string _xm = string.Empty;
        private int _bzz1 = DefaultValue.DefaultValueForInt;
        private int _bzz2 = DefaultValue.DefaultValueForInt;
        private int _bzz3 = DefaultValue.DefaultValueForInt;
        private int _qsz1 = DefaultValue.DefaultValueForInt;
        private int _qsz2 = DefaultValue.DefaultValueForInt;
        private int _qsz3 = DefaultValue.DefaultValueForInt;
        private string _dwid = string.Empty;
        private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            // Setters accept null, so the string.Empty starting value lasts only until a caller
            // stores null.
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public int bzzid
        {
            set { _bzzid = value; }
            get { return _bzzid; }
        }
        [DataMember]
        public string Category
        {
            set { _lb = value; }
            get { return _lb; }
        }
        [DataMember]
        public string ItemName
        {
            set { _xm = value; }
            get { return _xm; }
        }
        [DataMember]
        public int StandardValue1
        {
            set { _bzz1 = value; }
            get { return _bzz1; }
        }
        [DataMember]
        public int StandardValue2
        {
            set { _bzz2 = value; }
            get { return _bzz2; }
        }
        [DataMember]
        public int StandardValue3
        {
            set { _bzz3 = value; }
            get { return _bzz3; }
        }
        [DataMember]
        public int QueryValue1
        {
            set { _qsz1 = value; }
            get { return _qsz1; }
        }
        [DataMember]
        public int QueryValue2
        {
            set { _qsz2 = value; }
            get { return _qsz2; }
        }
        [DataMember]
        public int QueryValue3
        {
            set { _qsz3 = value; }
            get { return _qsz3; }
        }
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        [DataMember]
        public DateTime VersionDate
        {
            set { _bbh = value; }
            get { return _bbh; }
        }
        [DataMember]
        public byte Status
        {
            // Status is a byte, so callers must cast wider values; in an unchecked context,
            // (byte)300 stores 44.
            set { _zt = value; }
            get { return _zt; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        [DataMember]
        public string CreatedById
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }
        [DataMember]
        public string CreatedByName
        {
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }
        [DataMember]
        public DateTime UpdatedDate
        {
            set { _gxrq = value; }
            get { return _gxrq; }
        }
        #endregion Model
    }
}
