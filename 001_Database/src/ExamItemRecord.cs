/*
 * Describes one exam item entry, carrying its id, code, formatted code, name, business order and
 * flags alongside log and operator fields, for exchange through DataContractSerializer. Every
 * property wraps one private field with no validation. Whatever is assigned, including null, is
 * what gets serialized and read back.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataMember properties without an Order are serialized in ordinal name order, so status and
    /// last_modified come after all the capitalized names. Changing a property name both renames
    /// and reorders its element.
    /// </summary>
    [DataContract]
    public class ExamItemRecord
    {
        /// <summary>
        /// Starting strings at string.Empty spares callers null checks only for records created in
        /// code. Initializers do not run on deserialization, so code reading received records still
        /// has to handle null.
        /// </summary>
        private string _logId = string.Empty;
        /// <summary>
        /// 日志ID
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }
        private string _operatorId = string.Empty;
        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        private string _operatorName = string.Empty;
        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 日期
        /// </summary>
        [DataMember]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }
        private string _status = string.Empty;
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _logRemark = string.Empty;
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }
        private string _userId = string.Empty;
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        /// <summary>
        /// ItemId and Code are separate strings; nothing here ties one to the other or checks that
        /// either is unique.
        /// </summary>
        private string _itemId = string.Empty;
        /// <summary>
        /// 项目ID
        /// </summary>
        [DataMember]
        public string ItemId
        {
            get { return _itemId; }
            set { _itemId = value; }
        }
        private string _code = string.Empty;
        /// <summary>
        /// 代码
        /// </summary>
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }
        private string _formattedCode = string.Empty;
        /// <summary>
        /// 格式化代码
        /// </summary>
        [DataMember]
        public string FormattedCode
        {
            get { return _formattedCode; }
            set { _formattedCode = value; }
        }
        private string _name = string.Empty;
        /// <summary>
        /// 项目名称
        /// </summary>
        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
        }
        /// <summary>
        /// BusinessOrder is held as a string, so any sort by it compares text, and "10" orders
        /// before "9" under ordinal comparison.
        /// </summary>
        private string _businessOrder = string.Empty;
        /// <summary>
        /// 业务顺序
        /// </summary>
        [DataMember]
        public string BusinessOrder
        {
            get { return _businessOrder; }
            set { _businessOrder = value; }
        }
        private string _pinyinCode = string.Empty;
        /// <summary>
        /// 拼音简码
        /// </summary>
        [DataMember]
        public string PinyinCode
        {
            get { return _pinyinCode; }
            set { _pinyinCode = value; }
        }
        /// <summary>
        /// IsValid starts false, so a new item reads as not valid until a caller sets it.
        /// IsDisabled is a separate flag with the same default.
        /// </summary>
        private bool _isValid = false;
        /// <summary>
        /// 有效
        /// </summary>
        [DataMember]
        public bool IsValid
        {
            get { return _isValid; }
            set { _isValid = value; }
        }
        /// <summary>
        /// This record names its free-text field Note, while DrugCodeRecord uses Remarks, so code
        /// that moves values between the two must map the names by hand.
        /// </summary>
        private string _note = string.Empty;
        /// <summary>
        /// 备注说明
        /// </summary>
        [DataMember]
        public string Note
        {
            get { return _note; }
            set { _note = value; }
        }
        private bool _isDisabled = false;
        /// <summary>
        /// 停用
        /// </summary>
        [DataMember]
        public bool IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
        }
        private string _unitId = string.Empty;
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        /// <summary>
        /// State holds a byte, and a payload missing it yields 0 because the DefaultValue
        /// initializer is skipped during deserialization.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 状态位
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
