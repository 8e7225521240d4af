/*
 * Holds one operator-template log entry as a data contract: the log header, then the template's
 * id, an operator reference, a name, a note and state. Each value is a [DataMember] property over
 * a private field, and nothing is computed, checked or ordered between them.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 操作员模板日志
    /// </summary>
    [DataContract]
    public class LogOperatorTemplate
    {
        //构造函数
        public LogOperatorTemplate() { }

        //属性
        private string _logId = string.Empty;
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
        /// TemplateId and OperatorRef are plain strings, and the class does not require either to
        /// be set.
        /// </summary>
        private string _templateId = string.Empty;
        [DataMember]
        public string TemplateId
        {
            get { return _templateId; }
            set { _templateId = value; }
        }
        private string _operatorRef = string.Empty;
        [DataMember]
        public string OperatorRef
        {
            get { return _operatorRef; }
            set { _operatorRef = value; }
        }
        /// <summary>
        /// TemplateName accepts any text, empty or null, with no length or content check.
        /// </summary>
        private string _templateName = string.Empty;
        [DataMember]
        public string TemplateName
        {
            get { return _templateName; }
            set { _templateName = value; }
        }
        /// <summary>
        /// Note is stored apart from LogRemark above, so setting one leaves the other unchanged.
        /// Both start as string.Empty on a constructed entry.
        /// </summary>
        private string _note = string.Empty;
        [DataMember]
        public string Note
        {
            get { return _note; }
            set { _note = value; }
        }
        /// <summary>
        /// State is a byte, so values run 0 to 255. A payload without it leaves 0, which need not
        /// equal DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        /// <summary>
        /// A deserialized entry skips these initializers, so omitted strings come back null and
        /// omitted dates as default(DateTime), unlike a freshly constructed one.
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
