/*
 * Carries one drug code entry, together with its log and operator fields, as a DataContract object
 * that can be serialized and rebuilt. Each property is a direct get/set over its own private field
 * with an initial default, so values come out exactly as they were last assigned, null included.
 * Flags, text and the byte state are independent of each other. Nothing in the class derives one
 * value from another or checks that the code and formatted code agree.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Because the class is marked DataContract, DataContractSerializer writes only DataMember
    /// properties, and a property added without the attribute is left out of the payload. The
    /// contract namespace follows the CLR namespace Database, so moving the class changes it.
    /// </summary>
    [DataContract]
    public class DrugCodeRecord
    {
        /// <summary>
        /// Text fields default to string.Empty for objects made with new. An object rebuilt by
        /// DataContractSerializer skips field initializers, so any member missing from the payload
        /// is null rather than empty.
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
        /// <summary>
        /// The initial LogDate comes from DefaultValue in eroStandComm, which is the only thing
        /// this file takes from that namespace.
        /// </summary>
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
        private string _code = string.Empty;
        /// <summary>
        /// 药品代码
        /// </summary>
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }
        /// <summary>
        /// FormattedCode is stored separately from Code and no setter derives it, so a caller that
        /// changes Code must also set FormattedCode or the two drift apart.
        /// </summary>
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
        /// <summary>
        /// IsValid and IsDisabled are both false for a new record and for a deserialized one that
        /// lacks them, since false is also the CLR default for bool. They are set independently, so
        /// a record can be both valid and disabled.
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
        private string _name = string.Empty;
        /// <summary>
        /// 药品名称
        /// </summary>
        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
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
        private string _specification = string.Empty;
        /// <summary>
        /// 规格
        /// </summary>
        [DataMember]
        public string Specification
        {
            get { return _specification; }
            set { _specification = value; }
        }
        private string _dosageForm = string.Empty;
        /// <summary>
        /// 剂型
        /// </summary>
        [DataMember]
        public string DosageForm
        {
            get { return _dosageForm; }
            set { _dosageForm = value; }
        }
        private string _manufacturer = string.Empty;
        /// <summary>
        /// 生产厂
        /// </summary>
        [DataMember]
        public string Manufacturer
        {
            get { return _manufacturer; }
            set { _manufacturer = value; }
        }
        /// <summary>
        /// BatchNumber is plain text, so the value keeps exactly the characters assigned, leading
        /// zeros included.
        /// </summary>
        private string _batchNumber = string.Empty;
        /// <summary>
        /// 批号
        /// </summary>
        [DataMember]
        public string BatchNumber
        {
            get { return _batchNumber; }
            set { _batchNumber = value; }
        }
        private string _expenseCategory = string.Empty;
        /// <summary>
        /// 费用类别
        /// </summary>
        [DataMember]
        public string ExpenseCategory
        {
            get { return _expenseCategory; }
            set { _expenseCategory = value; }
        }
        private string _chargeMethod = string.Empty;
        /// <summary>
        /// 计费方式
        /// </summary>
        [DataMember]
        public string ChargeMethod
        {
            get { return _chargeMethod; }
            set { _chargeMethod = value; }
        }
        private string _usageMethod = string.Empty;
        /// <summary>
        /// 用法
        /// </summary>
        [DataMember]
        public string UsageMethod
        {
            get { return _usageMethod; }
            set { _usageMethod = value; }
        }
        private string _remarks = string.Empty;
        /// <summary>
        /// 备注说明
        /// </summary>
        [DataMember]
        public string Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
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
        /// The byte State accepts 0 to 255. When it is missing from a payload it becomes 0 rather
        /// than the DefaultValue initializer, and it is unrelated to the string status.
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
        /// <summary>
        /// LogDate and last_modified are both DataMembers named exactly as their properties, so the
        /// lowercase underscore name goes on the wire as written and renaming the property changes
        /// the contract.
        /// </summary>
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
