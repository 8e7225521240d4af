/*
 * Holds one operation-type log entry as a data contract: the same log header, then the type's id,
 * sort value, code, name and state. Every value is a plain [DataMember] property over a private
 * field, set and read freely with no order between calls.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 操作类型日志
    /// </summary>
    [DataContract]
    public class LogOperationType
    {
        //构造函数
        public LogOperationType() { }

        //属性
        private string _logId = string.Empty;
        /// <summary>
        /// LogId is just a string; nothing here generates it or checks it for uniqueness, so two
        /// entries can share one.
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }
        private string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        private string _operatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }
        /// <summary>
        /// LogDate and last_modified are separate values, and setting one never touches the other.
        /// </summary>
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _logRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        private string _typeId = string.Empty;
        [DataMember]
        public string TypeId
        {
            get { return _typeId; }
            set { _typeId = value; }
        }
        /// <summary>
        /// Sort is text, not a number. Under ordinal comparison "10" comes before "9", so numeric
        /// ordering needs a conversion first.
        /// </summary>
        private string _sort = string.Empty;
        [DataMember]
        public string Sort
        {
            get { return _sort; }
            set { _sort = value; }
        }
        /// <summary>
        /// OperationCode and OperationName are stored separately and never compared, so updating
        /// one leaves the other as it was.
        /// </summary>
        private string _operationCode = string.Empty;
        [DataMember]
        public string OperationCode
        {
            get { return _operationCode; }
            set { _operationCode = value; }
        }
        private string _operationName = string.Empty;
        [DataMember]
        public string OperationName
        {
            get { return _operationName; }
            set { _operationName = value; }
        }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        /// <summary>
        /// last_modified keeps its underscore and lowercase form as the serialized member name.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
