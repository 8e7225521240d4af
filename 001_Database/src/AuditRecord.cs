/*
 * Holds one audit entry as a plain data contract: each value is a private field exposed through a
 * DataMember property, and no logic ties the fields together. Callers fill and read it, and
 * DataContractSerializer carries it across the wire. Strings start empty and IsAudited starts
 * false. Dates and the status byte start from eroStandComm DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// DataContractSerializer creates instances without running the constructor or these field
    /// initializers. Any member absent from an incoming payload therefore comes back as a CLR
    /// default (null string, DateTime.MinValue, 0), not the values set below.
    /// </summary>
    [DataContract()]
    public class AuditRecord
    {
        private string _auditRecordId = string.Empty;
        private string _auditType = string.Empty;
        private string _operatorId = string.Empty;
        private string _printTable = string.Empty;
        private string _dybid = string.Empty;
        private bool _isAudited = false;
        /// <summary>
        /// DateTime cannot hold null, so "no date" is this sentinel; test against
        /// DefaultValue.DefaultValueForNullDate rather than with a null check.
        /// </summary>
        private DateTime _auditDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _auditMethod = string.Empty;
        private byte _statusCode = DefaultValue.DefaultValueForByte;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public AuditRecord()
        { }
        #region Model

        /// <summary>
        /// 数据ID
        /// </summary>
        [DataMember()]
        public string AuditRecordId
        {
            set { _auditRecordId = value; }
            get { return _auditRecordId; }
        }
        /// <summary>
        /// 事务类型
        /// </summary>
        [DataMember()]
        public string AuditType
        {
            set { _auditType = value; }
            get { return _auditType; }
        }
        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember()]
        public string OperatorId
        {
            set { _operatorId = value; }
            get { return _operatorId; }
        }
        [DataMember()]
        public string PrintTable
        {
            set { _printTable = value; }
            get { return _printTable; }
        }
        /// <summary>
        /// Property names double as contract element names, so renaming dybid or any other member
        /// changes the serialized form that peers expect.
        /// </summary>
        [DataMember()]
        public string dybid
        {
            set { _dybid = value; }
            get { return _dybid; }
        }
        /// <summary>
        /// 审核
        /// </summary>
        [DataMember()]
        public bool IsAudited
        {
            // Setting IsAudited does not update AuditDate or AuditMethod; each is stored as given,
            // so callers must set them together.
            set { _isAudited = value; }
            get { return _isAudited; }
        }
        /// <summary>
        /// 审核日期
        /// </summary>
        [DataMember()]
        public DateTime AuditDate
        {
            set { _auditDate = value; }
            get { return _auditDate; }
        }
        /// <summary>
        /// 审核方式
        /// </summary>
        [DataMember()]
        public string AuditMethod
        {
            set { _auditMethod = value; }
            get { return _auditMethod; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember()]
        public byte StatusCode
        {
            set { _statusCode = value; }
            get { return _statusCode; }
        }
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember()]
        public DateTime CreatedDate
        {
            set { _createdDate = value; }
            get { return _createdDate; }
        }
        /// <summary>
        /// 最后修改
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model
    }
}
