/*
 * A data contract record holding log fields (log id, operator, log date, status, remark, user id)
 * with a set of process values: ProcessId, CaseId, datatype, ProcessDate, SpecialCode,
 * TargetScope, SubCategory, TextNote, Item, Condition, RecordSource, jlysid, unit id, state and
 * last-modified time. Each property returns or replaces its field directly, so no value is derived
 * or checked inside the class.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;
using System.Data.Common;
using System.Linq.Expressions;
namespace Database
{
    [DataContract()]
    public class SuspensionLog
    {
        private string _logId = string.Empty;//日志id
        private string _operatorId = string.Empty;//操作员id
        private string _operatorName = string.Empty;//操作员姓名
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;//插入数据时的日期
        private string _status = string.Empty;//状态
        private string _logRemark = string.Empty;//备注
        private string _userId = string.Empty;//用户id
        private string _processId = string.Empty;
        private string _caseId = string.Empty;
        private string _datatype = string.Empty;//数据类型
        private DateTime _processDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// SpecialCode is a decimal, so it keeps exact base-10 digits; its start value is
        /// DefaultValue.DefaultValueForDecimal and is not computed here.
        /// </summary>
        private decimal _specialCode = DefaultValue.DefaultValueForDecimal;
        private string _targetScope = string.Empty;
        private string _subCategory = string.Empty;
        private string _textNote = string.Empty;
        private string _item = string.Empty;
        private string _condition = string.Empty;
        private string _recordSource = string.Empty;
        private string _jlysid = string.Empty;
        private string _unitId = string.Empty;//单位id
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;//最后操作时间

        /// <summary>
        /// Instances read back by the data contract serializer skip this constructor and the
        /// initializers above, so a member absent from the input comes back as null,
        /// DateTime.MinValue or 0 rather than the start values set here.
        /// </summary>
        public SuspensionLog() { }


        ///
        /// 日志id
        /// 
        [DataMember]
        public string LogId { get { return _logId; } set { _logId = value; } }

        ///
        /// 操作员id
        /// 
        [DataMember]
        public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }

        ///
        /// 操作员姓名
        /// 
        [DataMember]
        public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }

        ///
        /// 插入数据时的日期
        /// 
        [DataMember]
        public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }

        ///
        /// 状态
        /// 
        [DataMember]
        public string status { get { return _status; } set { _status = value; } }

        ///
        /// 备注
        /// 
        [DataMember]
        public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }

        ///
        /// 用户id
        /// 
        [DataMember]
        public string UserId { get { return _userId; } set { _userId = value; } }

        /// <summary>
        /// ProcessId and CaseId are independent strings; nothing here links them or checks either
        /// one for empty.
        /// </summary>
        [DataMember]
        public string ProcessId { get { return _processId; } set { _processId = value; } }

        [DataMember]
        public string CaseId { get { return _caseId; } set { _caseId = value; } }

        ///
        /// 数据类型
        /// 
        [DataMember]
        public string datatype { get { return _datatype; } set { _datatype = value; } }

        /// <summary>
        /// ProcessDate and LogDate are separate dates; assigning one does not change the other.
        /// </summary>
        [DataMember]
        public DateTime ProcessDate { get { return _processDate; } set { _processDate = value; } }

        [DataMember]
        public decimal SpecialCode { get { return _specialCode; } set { _specialCode = value; } }

        [DataMember]
        public string TargetScope { get { return _targetScope; } set { _targetScope = value; } }

        [DataMember]
        public string SubCategory { get { return _subCategory; } set { _subCategory = value; } }

        [DataMember]
        public string TextNote { get { return _textNote; } set { _textNote = value; } }

        [DataMember]
        public string Item { get { return _item; } set { _item = value; } }

        [DataMember]
        public string Condition { get { return _condition; } set { _condition = value; } }

        [DataMember]
        public string RecordSource { get { return _recordSource; } set { _recordSource = value; } }

        /// <summary>
        /// The member name is the property name as written, so jlysid and datatype appear in
        /// serialized data in lower case, and in ordinal name order they come after every
        /// upper-case name.
        /// </summary>
        [DataMember]
        public string jlysid { get { return _jlysid; } set { _jlysid = value; } }

        ///
        /// 单位id
        /// 
        [DataMember]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }

        /// <summary>
        /// State is a byte, limited to 0 to 255; an int must be cast before it is assigned.
        /// </summary>
        [DataMember]
        public byte State { get { return _state; } set { _state = value; } }

        ///
        /// 最后操作时间
        /// 
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }

    }
}
