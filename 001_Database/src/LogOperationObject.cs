/*
 * Holds one operation-object log entry as a flat data contract. A shared log header of ids,
 * operator, date, status and remark comes first, followed by the logged object's own values. Each
 * is a [DataMember] property over a private field, with no computation or checks between them.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 操作对象日志
    /// </summary>
    [DataContract]
    public class LogOperationObject
    {
        //构造函数
        public LogOperationObject() { }

        //属性
        private string _logId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            // Setters store the value exactly as given, null included. Assigning null replaces the
            // string.Empty start value, and the getter then returns null.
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
        /// <summary>
        /// ObjectId and ObjectCategoryId are independent strings, and nothing here checks that the
        /// category id matches the object beside it.
        /// </summary>
        private string _objectId = string.Empty;
        [DataMember]
        public string ObjectId
        {
            get { return _objectId; }
            set { _objectId = value; }
        }
        private string _objectCategoryId = string.Empty;
        [DataMember]
        public string ObjectCategoryId
        {
            get { return _objectCategoryId; }
            set { _objectCategoryId = value; }
        }
        private string _objectCode = string.Empty;
        [DataMember]
        public string ObjectCode
        {
            get { return _objectCode; }
            set { _objectCode = value; }
        }
        private string _objectName = string.Empty;
        [DataMember]
        public string ObjectName
        {
            get { return _objectName; }
            set { _objectName = value; }
        }
        /// <summary>
        /// false matches default(bool), so IsInUse reads false both after construction and after
        /// deserializing a payload without it.
        /// </summary>
        private bool _isInUse = false;
        [DataMember]
        public bool IsInUse
        {
            get { return _isInUse; }
            set { _isInUse = value; }
        }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        /// <summary>
        /// Example: an instance deserialized from a payload holding only LogId and ObjectCode has
        /// null in every other string, default(DateTime) in both dates and 0 in State, because the
        /// initializers on these fields are skipped.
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
