/*
 * Stores one message template definition: a record id, a code and name, a template_id, the
 * template body, default title and footer text, a link and an IsDisabled flag. It is a
 * DataContract record whose properties pass values straight through to backing fields.
 * sj_wx_message_send declares the same TemplateRecordId, TemplateCode, TemplateName, template_id
 * and template_content members, so a send record can carry these values itself.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    
    public class dm_xtgl_message_template
    {
        /// <summary>
        /// Empty body, so defaults come from field initializers.
        /// </summary>
        public dm_xtgl_message_template()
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
        /// TemplateRecordId and template_id are separate strings, and nothing here relates one to
        /// the other.
        /// </summary>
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
       
        /// <summary>
        /// No format or length is enforced on the template text.
        /// </summary>
        private String _template_content = String.Empty;
        [DataMember]
        public String template_content
        {
            get { return _template_content; }
            set { _template_content = value; }
        }
       
        /// <summary>
        /// defaultetitle and defaultefooter are serialized with exactly these spellings. Renaming
        /// either changes its wire name.
        /// </summary>
        private String _defaultetitle = String.Empty;
        [DataMember]
        public String defaultetitle
        {
            get { return _defaultetitle; }
            set { _defaultetitle = value; }
        }

        private String _defaultefooter = String.Empty;
        [DataMember]
        public String defaultefooter
        {
            get { return _defaultefooter; }
            set { _defaultefooter = value; }
        }
       
        private String _linkUrl = String.Empty;
        [DataMember]
        public String LinkUrl
        {
            get { return _linkUrl; }
            set { _linkUrl = value; }
        }
       
        /// <summary>
        /// Starts false. A deserialized instance missing this member is also false, since that is
        /// default(bool).
        /// </summary>
        private Boolean _isDisabled = false;
        [DataMember]
        public Boolean IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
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
