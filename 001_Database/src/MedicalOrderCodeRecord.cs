/*
 * Models one medical order code entry: identity and naming fields, classification, the executing
 * department, exam and report details, plus log and operator fields and the shared unit, state and
 * last-modified trio. It is a passive DataContract object in which each property reads and writes
 * its own private field directly. None of the setters validate or cross-check values. Instances
 * move through DataContractSerializer, which writes every DataMember property under its exact
 * name.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContract makes serialization opt-in, and without an explicit Order the members are
    /// emitted in ordinal name order. Reordering this source therefore leaves the wire form alone,
    /// while renaming any property alters it.
    /// </summary>
    [DataContract]
    public class MedicalOrderCodeRecord
    {
        /// <summary>
        /// Only objects constructed in code begin with empty strings, because these are field
        /// initializers. DataContractSerializer creates instances without running them, so a
        /// missing string member arrives as null.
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
        /// OrderId and Code are independent strings; the class does not keep them consistent or
        /// require either to be set.
        /// </summary>
        private string _orderId = string.Empty;
        /// <summary>
        /// 医嘱ID
        /// </summary>
        [DataMember]
        public string OrderId
        {
            get { return _orderId; }
            set { _orderId = value; }
        }
        private string _code = string.Empty;
        /// <summary>
        /// 医嘱代码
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
        /// 医嘱项目名称
        /// </summary>
        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
        }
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
        private string _orderCategory = string.Empty;
        /// <summary>
        /// 医嘱分类
        /// </summary>
        [DataMember]
        public string OrderCategory
        {
            get { return _orderCategory; }
            set { _orderCategory = value; }
        }
        /// <summary>
        /// ExecDeptName and ExecDeptId are stored side by side with no link, so updating the id
        /// alone leaves a stale name in the record.
        /// </summary>
        private string _execDeptName = string.Empty;
        /// <summary>
        /// 执行科室名称
        /// </summary>
        [DataMember]
        public string ExecDeptName
        {
            get { return _execDeptName; }
            set { _execDeptName = value; }
        }
        private string _execDeptId = string.Empty;
        /// <summary>
        /// 执行科室ID
        /// </summary>
        [DataMember]
        public string ExecDeptId
        {
            get { return _execDeptId; }
            set { _execDeptId = value; }
        }
        private string _execCategory = string.Empty;
        /// <summary>
        /// 执行分类
        /// </summary>
        [DataMember]
        public string ExecCategory
        {
            get { return _execCategory; }
            set { _execCategory = value; }
        }
        private string _specialMark = string.Empty;
        /// <summary>
        /// 特殊标识
        /// </summary>
        [DataMember]
        public string SpecialMark
        {
            get { return _specialMark; }
            set { _specialMark = value; }
        }
        private string _examSite = string.Empty;
        /// <summary>
        /// 检查部位
        /// </summary>
        [DataMember]
        public string ExamSite
        {
            get { return _examSite; }
            set { _examSite = value; }
        }
        private string _reportCategory = string.Empty;
        /// <summary>
        /// 报告分类
        /// </summary>
        [DataMember]
        public string ReportCategory
        {
            get { return _reportCategory; }
            set { _reportCategory = value; }
        }
        /// <summary>
        /// ReportCount is a plain int, and the setter accepts zero and negative values. A payload
        /// without it yields 0 rather than the DefaultValue initializer.
        /// </summary>
        private int _reportCount = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 报告数
        /// </summary>
        [DataMember]
        public int ReportCount
        {
            get { return _reportCount; }
            set { _reportCount = value; }
        }
        private string _labReport = string.Empty;
        /// <summary>
        /// 检验报告
        /// </summary>
        [DataMember]
        public string LabReport
        {
            get { return _labReport; }
            set { _labReport = value; }
        }
        /// <summary>
        /// ReportDate is a string, unlike LogDate and last_modified, so no date parsing or range
        /// checking happens here and text of any format passes through unchanged.
        /// </summary>
        private string _reportDate = string.Empty;
        /// <summary>
        /// 报告日期
        /// </summary>
        [DataMember]
        public string ReportDate
        {
            get { return _reportDate; }
            set { _reportDate = value; }
        }
        /// <summary>
        /// OperationTime is an int whose unit this class does not fix, so callers must agree on it.
        /// A missing member deserializes as 0.
        /// </summary>
        private int _operationTime = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 操作时间
        /// </summary>
        [DataMember]
        public int OperationTime
        {
            get { return _operationTime; }
            set { _operationTime = value; }
        }
        private string _examLocation = string.Empty;
        /// <summary>
        /// 检查地点
        /// </summary>
        [DataMember]
        public string ExamLocation
        {
            get { return _examLocation; }
            set { _examLocation = value; }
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
        /// <summary>
        /// IsDisabled is independent of IsValid, so callers deciding whether an order code is
        /// usable must check both flags themselves.
        /// </summary>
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
        /// The byte State covers 0 to 255 and has no tie to the string status, although both are
        /// serialized.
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
        /// last_modified is serialized under its lowercase underscore name, which must match what
        /// peers expect. DateTime is a value type, so a missing member becomes DateTime.MinValue,
        /// not the null-date default.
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
