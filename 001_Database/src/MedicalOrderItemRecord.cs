/*
 * Represents one item line under a medical order. It holds order and item ids, a sequence number,
 * a name, a print template reference, quantity and unit, and outpatient and inpatient charge
 * department pairs, beside the usual log and operator fields. The class only stores values, and
 * each property passes straight through to its field. Ordering by SequenceNo, quantity limits and
 * department consistency are left to callers.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only DataMember properties are serialized, each under its property name, so mz_sfksid and
    /// zy_sfksid go on the wire spelled exactly as declared.
    /// </summary>
    [DataContract]
    public class MedicalOrderItemRecord
    {
        /// <summary>
        /// Each string starts as string.Empty for objects built with new. A deserialized instance
        /// missing the member holds null, because field initializers are not run.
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
        /// <summary>
        /// SequenceNo is an int with no uniqueness or ordering check, so two items under one
        /// OrderId can share a number.
        /// </summary>
        private int _sequenceNo = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 序号
        /// </summary>
        [DataMember]
        public int SequenceNo
        {
            get { return _sequenceNo; }
            set { _sequenceNo = value; }
        }
        private string _itemName = string.Empty;
        /// <summary>
        /// 项目名称
        /// </summary>
        [DataMember]
        public string ItemName
        {
            get { return _itemName; }
            set { _itemName = value; }
        }
        /// <summary>
        /// PrintTemplate and dybid are separate strings with no code linking them, so setting one
        /// leaves the other as it was.
        /// </summary>
        private string _printTemplate = string.Empty;
        /// <summary>
        /// 打印模板
        /// </summary>
        [DataMember]
        public string PrintTemplate
        {
            get { return _printTemplate; }
            set { _printTemplate = value; }
        }
        private string _dybid = string.Empty;
        /// <summary>
        /// 打印模板ID
        /// </summary>
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }
        /// <summary>
        /// Quantity is an int, so fractional amounts cannot be stored, and the setter passes zero
        /// or negative values unchecked.
        /// </summary>
        private int _quantity = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 数量
        /// </summary>
        [DataMember]
        public int Quantity
        {
            get { return _quantity; }
            set { _quantity = value; }
        }
        /// <summary>
        /// Unit is free text and distinct from UnitId below. The two are serialized as separate
        /// members, and nothing relates them.
        /// </summary>
        private string _unit = string.Empty;
        /// <summary>
        /// 单位
        /// </summary>
        [DataMember]
        public string Unit
        {
            get { return _unit; }
            set { _unit = value; }
        }
        /// <summary>
        /// Each charge department id has a matching name field, and the setters do not keep the
        /// pairs in sync, so changing an id alone leaves the old name in place.
        /// </summary>
        private string _mz_sfksid = string.Empty;
        /// <summary>
        /// 门诊收费科室ID
        /// </summary>
        [DataMember]
        public string mz_sfksid
        {
            get { return _mz_sfksid; }
            set { _mz_sfksid = value; }
        }
        private string _outpatientDeptName = string.Empty;
        /// <summary>
        /// 门诊收费科室名称
        /// </summary>
        [DataMember]
        public string OutpatientDeptName
        {
            get { return _outpatientDeptName; }
            set { _outpatientDeptName = value; }
        }
        private string _zy_sfksid = string.Empty;
        /// <summary>
        /// 住院收费科室ID
        /// </summary>
        [DataMember]
        public string zy_sfksid
        {
            get { return _zy_sfksid; }
            set { _zy_sfksid = value; }
        }
        private string _inpatientDeptName = string.Empty;
        /// <summary>
        /// 住院收费科室名称
        /// </summary>
        [DataMember]
        public string InpatientDeptName
        {
            get { return _inpatientDeptName; }
            set { _inpatientDeptName = value; }
        }
        private string _note = string.Empty;
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string Note
        {
            get { return _note; }
            set { _note = value; }
        }
        /// <summary>
        /// State, a byte, falls back to 0 when absent from a payload, because the DefaultValue
        /// initializer is skipped on deserialization.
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
        /// last_modified keeps the null-date default only for records made with new; one
        /// deserialized without it holds DateTime.MinValue.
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
