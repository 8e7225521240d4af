/*
 * Holds one set of print-page settings as a DataContractSerializer contract. It carries page size,
 * line height, four paddings, unit, feed method and font, plus the print code and name, the
 * operator and log fields, department and staff ids, module and unit ids, a state byte and a
 * last-modified time. Each property is a bare get/set over its own private field, so no value is
 * checked, converted or derived from another. Only the [DataMember] properties are serialized,
 * each under its property name, so the private field names never appear in the contract.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// DataContractSerializer creates instances without running constructors or field initializers.
    /// On deserialization, any member missing from the input is left as null, 0 or
    /// DateTime.MinValue rather than the string.Empty and DefaultValue constants assigned below.
    /// Those initializers apply only to objects created with new.
    /// </summary>
    [DataContract]
    public class rz_dm_xtgl_printparame_local
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// _rq and _last_modified start from DefaultValue.DefaultValueForNullDate, so for objects
        /// made with new, an unset date shows up as that constant rather than as DateTime.MinValue.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _ksid = string.Empty;
        private string _ryid = string.Empty;
        private string _printcode = string.Empty;
        private string _printname = string.Empty;
        private string _printsize = string.Empty;
        /// <summary>
        /// The size, line-height and padding integers are independent: setting sizeWidth or a
        /// padding never adjusts another field, and zero or negative values are stored as given. A
        /// caller needing the inner width, e.g. sizeWidth 210 minus paddingLeft 10 and paddingRight
        /// 10 giving 190, must compute it itself.
        /// </summary>
        private int _sizeWidth = DefaultValue.DefaultValueForInt;
        private int _sizeHeight = DefaultValue.DefaultValueForInt;
        private int _lineHeight = DefaultValue.DefaultValueForInt;
        private int _paddingTop = DefaultValue.DefaultValueForInt;
        private int _paddingBottom = DefaultValue.DefaultValueForInt;
        private int _paddingLeft = DefaultValue.DefaultValueForInt;
        private int _paddingRight = DefaultValue.DefaultValueForInt;
        private string _unit = string.Empty;
        private string _feedMethod = string.Empty;
        private int _fontSize = DefaultValue.DefaultValueForInt;
        private string _fontFamily = string.Empty;
        private string _mkid = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        [DataMember]
        public DateTime LogDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        /// <summary>
        /// The contract member name is exactly the property name, case included. The other side
        /// must therefore match this lowercase status, like printcode and the other lowercase
        /// members, exactly, and renaming any property changes its serialized element name.
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string DepartmentId
        {
            get { return _ksid; }
            set { _ksid = value; }
        }
        [DataMember]
        public string StaffId
        {
            get { return _ryid; }
            set { _ryid = value; }
        }
        [DataMember]
        public string printcode
        {
            get { return _printcode; }
            set { _printcode = value; }
        }
        [DataMember]
        public string printname
        {
            get { return _printname; }
            set { _printname = value; }
        }
        [DataMember]
        public string printsize
        {
            get { return _printsize; }
            set { _printsize = value; }
        }
        [DataMember]
        public int sizeWidth
        {
            get { return _sizeWidth; }
            set { _sizeWidth = value; }
        }
        [DataMember]
        public int sizeHeight
        {
            get { return _sizeHeight; }
            set { _sizeHeight = value; }
        }
        [DataMember]
        public int lineHeight
        {
            get { return _lineHeight; }
            set { _lineHeight = value; }
        }
        [DataMember]
        public int paddingTop
        {
            get { return _paddingTop; }
            set { _paddingTop = value; }
        }
        [DataMember]
        public int paddingBottom
        {
            get { return _paddingBottom; }
            set { _paddingBottom = value; }
        }
        [DataMember]
        public int paddingLeft
        {
            get { return _paddingLeft; }
            set { _paddingLeft = value; }
        }
        [DataMember]
        public int paddingRight
        {
            get { return _paddingRight; }
            set { _paddingRight = value; }
        }
        [DataMember]
        public string unit
        {
            get { return _unit; }
            set { _unit = value; }
        }
        [DataMember]
        public string feedMethod
        {
            get { return _feedMethod; }
            set { _feedMethod = value; }
        }
        [DataMember]
        public int fontSize
        {
            get { return _fontSize; }
            set { _fontSize = value; }
        }
        [DataMember]
        public string fontFamily
        {
            get { return _fontFamily; }
            set { _fontFamily = value; }
        }
        [DataMember]
        public string ModuleId
        {
            get { return _mkid; }
            set { _mkid = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember]
        public byte StateFlag
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
