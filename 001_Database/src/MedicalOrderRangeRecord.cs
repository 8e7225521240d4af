/*
 * Stores one range entry for a medical order: a parent and order id, a module id and name, a unit
 * label and integer start and end values. These sit together with log, operator, unit id, state
 * and last-modified fields. Properties are plain pass-throughs over private fields.
 * DataContractSerializer sends and rebuilds the class using the DataMember attributes.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No DataMember sets an Order, so members serialize in ordinal name order, and RangeEnd is
    /// written before RangeStart because 'E' sorts before 'S'.
    /// </summary>
    [DataContract]
    public class MedicalOrderRangeRecord
    {
        /// <summary>
        /// String members begin as string.Empty on construction but stay null after deserialization
        /// when the payload leaves them out.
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
        private string _parentId = string.Empty;
        /// <summary>
        /// 上级ID
        /// </summary>
        [DataMember]
        public string ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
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
        /// ModuleId is a string in this record but an int in BusinessMappingRecord, so moving a
        /// value between them needs a parse or a ToString.
        /// </summary>
        private string _moduleId = string.Empty;
        /// <summary>
        /// 模块ID
        /// </summary>
        [DataMember]
        public string ModuleId
        {
            get { return _moduleId; }
            set { _moduleId = value; }
        }
        private string _moduleName = string.Empty;
        /// <summary>
        /// 模块名称
        /// </summary>
        [DataMember]
        public string ModuleName
        {
            get { return _moduleName; }
            set { _moduleName = value; }
        }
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
        /// RangeStart and RangeEnd are set independently, and nothing enforces RangeStart &lt;=
        /// RangeEnd, so a record with start 10 and end 5 is stored as given. Whether the end is
        /// inclusive is not decided here.
        /// </summary>
        private int _rangeStart = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 起始值
        /// </summary>
        [DataMember]
        public int RangeStart
        {
            get { return _rangeStart; }
            set { _rangeStart = value; }
        }
        private int _rangeEnd = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 终止值
        /// </summary>
        [DataMember]
        public int RangeEnd
        {
            get { return _rangeEnd; }
            set { _rangeEnd = value; }
        }
        /// <summary>
        /// UnitId is separate from the Unit text above, and no code in this class relates the two.
        /// </summary>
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
        /// State is a byte and becomes 0 when absent from a payload, regardless of its DefaultValue
        /// initializer.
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
        /// The lowercase last_modified name is also the serialized element name, so renaming the
        /// property breaks readers of existing payloads.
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
