/*
 * Carries one object-category log entry as a data contract. Each public property wraps a private
 * field and is marked [DataMember], so DataContractSerializer reads and writes the properties
 * under their own names and leaves the fields out of the payload. No member depends on another,
 * and none needs to be set in any order. Strings start empty, and the dates and State start from
 * the shared DefaultValue constants, but only when the constructor runs.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 对象类别日志
    /// </summary>
    [DataContract]
    public class LogObjectCategory
    {
        //构造函数
        public LogObjectCategory() { }

        //属性
        private string _logId = string.Empty;
        /// <summary>
        /// Member names on the wire are the property names, case and all. Renaming LogId or any
        /// other property changes the contract, and a peer still using the old name would leave
        /// this value unset.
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
        /// Deserialization builds the object without running field initializers. A payload that
        /// omits LogDate therefore leaves it at default(DateTime), not
        /// DefaultValue.DefaultValueForNullDate.
        /// </summary>
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }
        private string _status = string.Empty;
        /// <summary>
        /// The lowercase name is the contract name as written. With no Order given, members are
        /// serialized alphabetically, so moving declarations here changes nothing in the payload.
        /// </summary>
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
        private string _categoryId = string.Empty;
        [DataMember]
        public string CategoryId
        {
            get { return _categoryId; }
            set { _categoryId = value; }
        }
        private string _categoryCode = string.Empty;
        [DataMember]
        public string CategoryCode
        {
            get { return _categoryCode; }
            set { _categoryCode = value; }
        }
        private string _categoryName = string.Empty;
        [DataMember]
        public string CategoryName
        {
            get { return _categoryName; }
            set { _categoryName = value; }
        }
        private bool _isInUse = false;
        [DataMember]
        public bool IsInUse
        {
            get { return _isInUse; }
            set { _isInUse = value; }
        }
        private string _moduleId = string.Empty;
        [DataMember]
        public string ModuleId
        {
            get { return _moduleId; }
            set { _moduleId = value; }
        }
        /// <summary>
        /// State likewise falls to 0 when a payload leaves it out, which need not equal
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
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
