/*
 * Carries one order code record as a WCF data contract. Twenty-five private fields are each
 * exposed through a [DataMember] property that stores and returns the value unchanged, with no
 * validation or cross-field rules. Numeric members use DefaultValue defaults, text members
 * String.Empty and the two flags false, but only for objects built with new.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    #region OrderCode
    [DataContract]
    public class OrderCode
    {
        #region 私有变量
        private string _yhid = String.Empty;
        private string _yzid = String.Empty;
        /// <summary>
        /// Code and PinyinCode, like the two shortcut strings, are independent values, and none is
        /// derived from Name here.
        /// </summary>
        private string _dm = String.Empty;
        private string _dm_f = String.Empty;
        private string _mc = String.Empty;
        private bool _yz = false;
        private string _ywsx = String.Empty;
        private string _pysx = String.Empty;
        private string _yzfl = String.Empty;
        /// <summary>
        /// The executing department's name and id are stored separately, so updating one leaves the
        /// other as it was.
        /// </summary>
        private string _zxksmc = String.Empty;
        private string _zxksid = String.Empty;
        private string _zxfl = String.Empty;
        private string _tsbs = String.Empty;
        private string _jcbw = String.Empty;
        private string _bbfl = String.Empty;
        /// <summary>
        /// ReportCount and OperationTime are int, not byte as Status is. They range over the full
        /// int and start from DefaultValue.DefaultValueForInt.
        /// </summary>
        private int _bbs = DefaultValue.DefaultValueForInt;
        private string _jybb = String.Empty;
        /// <summary>
        /// ReportDate is text rather than DateTime, so no date parsing happens and any string is
        /// accepted.
        /// </summary>
        private string _bbrq = String.Empty;
        private int _czsj = DefaultValue.DefaultValueForInt;
        private string _jcdd = String.Empty;
        private string _bzsm = String.Empty;
        /// <summary>
        /// IsStopped sits beside IsValid with no rule between them, and both start false.
        /// </summary>
        private bool _ty = false;
        private string _dwid = String.Empty;
        /// <summary>
        /// Status holds 0–255; an int 256 cast to byte in an unchecked context gives 0.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 构造方法
        /// <summary>
        /// Empty; DataContractSerializer skips it and the initializers, so members missing from a
        /// payload deserialize as null strings or zero.
        /// </summary>
        public OrderCode()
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
        public string OrderId
        {
            get { return _yzid; }
            set { _yzid = value; }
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
        public string EnglishShortcut
        {
            get { return _ywsx; }
            set { _ywsx = value; }
        }
        [DataMember]
        public string PinyinShortcut
        {
            get { return _pysx; }
            set { _pysx = value; }
        }
        [DataMember]
        public string OrderCategory
        {
            get { return _yzfl; }
            set { _yzfl = value; }
        }
        [DataMember]
        public string ExecutingDeptName
        {
            get { return _zxksmc; }
            set { _zxksmc = value; }
        }
        [DataMember]
        public string ExecutingDeptId
        {
            get { return _zxksid; }
            set { _zxksid = value; }
        }
        [DataMember]
        public string ExecutionCategory
        {
            get { return _zxfl; }
            set { _zxfl = value; }
        }
        [DataMember]
        public string SpecialMark
        {
            get { return _tsbs; }
            set { _tsbs = value; }
        }
        [DataMember]
        public string BodySite
        {
            get { return _jcbw; }
            set { _jcbw = value; }
        }
        [DataMember]
        public string ReportCategory
        {
            get { return _bbfl; }
            set { _bbfl = value; }
        }
        [DataMember]
        public int ReportCount
        {
            get { return _bbs; }
            set { _bbs = value; }
        }
        [DataMember]
        public string LabReport
        {
            get { return _jybb; }
            set { _jybb = value; }
        }
        [DataMember]
        public string ReportDate
        {
            get { return _bbrq; }
            set { _bbrq = value; }
        }
        [DataMember]
        public int OperationTime
        {
            get { return _czsj; }
            set { _czsj = value; }
        }
        [DataMember]
        public string TestLocation
        {
            get { return _jcdd; }
            set { _jcdd = value; }
        }
        [DataMember]
        public string RemarkNote
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }
        [DataMember]
        public bool IsStopped
        {
            get { return _ty; }
            set { _ty = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// With no Order on any member, serialization follows ordinal name order: BodySite comes
        /// first and last_modified last, since lowercase sorts after uppercase.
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
