/*
 * Stores one print record's type, table, dybid, processing flag and date, status and timestamps as
 * a data contract. Its layout mirrors AuditRecord, with processed fields in place of audited ones.
 * It has no behaviour: values are only set and read through DataMember properties.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// DataContractSerializer does not run the constructor or field initializers on read, so absent
    /// members arrive as null, false, 0 or DateTime.MinValue.
    /// </summary>
    [DataContract()]
    public class PrintRecord
    {
        private string _printAppointmentId = string.Empty;
        private string _printType = string.Empty;
        private string _printTable = string.Empty;
        private string _dybid = string.Empty;
        private bool _isProcessed = false;
        /// <summary>
        /// ProcessedDate starts at the null-date sentinel. Recognise a record with no processed
        /// date by comparing with DefaultValue.DefaultValueForNullDate, not by a null check.
        /// </summary>
        private DateTime _processedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _processMethod = string.Empty;
        private byte _statusCode = DefaultValue.DefaultValueForByte;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public PrintRecord()
        { }
        #region Model

        [DataMember()]
        public string PrintAppointmentId
        {
            set { _printAppointmentId = value; }
            get { return _printAppointmentId; }
        }
        /// <summary>
        /// 事务类型
        /// </summary>
        [DataMember()]
        public string PrintType
        {
            set { _printType = value; }
            get { return _printType; }
        }
        [DataMember()]
        public string PrintTable
        {
            set { _printTable = value; }
            get { return _printTable; }
        }
        [DataMember()]
        public string dybid
        {
            set { _dybid = value; }
            get { return _dybid; }
        }
        /// <summary>
        /// 处理
        /// </summary>
        [DataMember()]
        public bool IsProcessed
        {
            // IsProcessed and ProcessedDate have independent setters; marking a record processed
            // does not stamp the date.
            set { _isProcessed = value; }
            get { return _isProcessed; }
        }
        /// <summary>
        /// 处理日期
        /// </summary>
        [DataMember()]
        public DateTime ProcessedDate
        {
            set { _processedDate = value; }
            get { return _processedDate; }
        }
        /// <summary>
        /// 处理方式
        /// </summary>
        [DataMember()]
        public string ProcessMethod
        {
            set { _processMethod = value; }
            get { return _processMethod; }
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
            // last_modified is not updated by any other setter; it changes only when a caller
            // assigns it.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model
    }
}
