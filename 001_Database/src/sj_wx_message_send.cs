/*
 * Logs one outgoing message send to an openid: the template it used, the filled template_content
 * and the outcome. Its five template members repeat the names in dm_xtgl_message_template, so a
 * send record stores those values itself rather than referencing a template object. It is a
 * DataContract record serialized under its property names.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    
    public class sj_wx_message_send
    {
        /// <summary>
        /// Empty body. DataContractSerializer bypasses it and the field initializers when it reads
        /// a record.
        /// </summary>
        public sj_wx_message_send()
        {
        }

        private String _userId = String.Empty;
        [DataMember]
        public String UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
       
        /// <summary>
        /// messageid is a separate string from template_id and TemplateRecordId, and none of them
        /// is derived from another.
        /// </summary>
        private String _messageid = String.Empty;
        [DataMember]
        public String messageid
        {
            get { return _messageid; }
            set { _messageid = value; }
        }
       
        private String _openid = String.Empty;
        [DataMember]
        public String openid
        {
            get { return _openid; }
            set { _openid = value; }
        }
       
        private String _templateRecordId = String.Empty;
        [DataMember]
        public String TemplateRecordId
        {
            get { return _templateRecordId; }
            set { _templateRecordId = value; }
        }
       
        private String _templateCode = String.Empty;
        [DataMember]
        public String TemplateCode
        {
            get { return _templateCode; }
            set { _templateCode = value; }
        }

        private String _templateName = String.Empty;
        [DataMember]
        public String TemplateName
        {
            get { return _templateName; }
            set { _templateName = value; }
        }
       
        private String _template_id = String.Empty;
        [DataMember]
        public String template_id
        {
            get { return _template_id; }
            set { _template_id = value; }
        }
       
        private String _template_content = String.Empty;
        [DataMember]
        public String template_content
        {
            get { return _template_content; }
            set { _template_content = value; }
        }
       
        /// <summary>
        /// Starts false, so a record built but never sent reads as unsuccessful. Nothing here sets
        /// it from send_result.
        /// </summary>
        private Boolean _send_suc = false;
        [DataMember]
        public Boolean send_suc
        {
            get { return _send_suc; }
            set { _send_suc = value; }
        }
       
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForNullDate and stays there until a caller records
        /// the send.
        /// </summary>
        private DateTime _send_time = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime send_time
        {
            get { return _send_time; }
            set { _send_time = value; }
        }
       
        /// <summary>
        /// send_result is a free string with no format enforced.
        /// </summary>
        private String _send_result = String.Empty;
        [DataMember]
        public String send_result
        {
            get { return _send_result; }
            set { _send_result = value; }
        }

        private String _unitId = String.Empty;
        [DataMember]
        public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        private Byte _statusCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte StatusCode
        {
            get { return _statusCode; }
            set { _statusCode = value; }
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
