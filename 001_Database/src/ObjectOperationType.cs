/*
 * Describes one operation on an object within a category as a data contract. It links a category
 * id and an object id, code and name to an operation code, name and order. Every property is a
 * [DataMember] passing straight through a private field, so the type carries data only. No member
 * sets an explicit Order, so DataContractSerializer writes them in ordinal name order: CategoryId,
 * ObjectCode, ObjectId, ObjectName, OperationCode, OperationName, OperationOrder, Status, UserId,
 * then last_modified.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class ObjectOperationType
    {
        public ObjectOperationType()
        {
        }
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        private string _categoryId = string.Empty;
        [DataMember]
        public string CategoryId
        {
            get { return _categoryId; }
            set { _categoryId = value; }
        }
        private string _objectId = string.Empty;
        [DataMember]
        public string ObjectId
        {
            get { return _objectId; }
            set { _objectId = value; }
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
        /// A byte, so an order value must lie in 0 to 255, and a larger int needs an explicit cast
        /// that can wrap. It starts from the shared DefaultValue byte constant rather than 0.
        /// </summary>
        private byte _operationOrder = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte OperationOrder
        {
            get { return _operationOrder; }
            set { _operationOrder = value; }
        }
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
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
