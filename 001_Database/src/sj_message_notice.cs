/*
 * Represents one published notice: type and title, noticeInfo with noticeInfoType and notice_msg,
 * the notice_file and notice_img strings, ValidUntil, department, publisher, publish time, the
 * Int64 vienumber and a topone flag. It is a DataContract record that DataContractSerializer reads
 * and writes under its property names. Setters assign straight to backing fields, so no value is
 * checked or derived, and timestamps and vienumber change only when a caller sets them.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    
    public class sj_message_notice
    {
        /// <summary>
        /// Empty body. The serializer bypasses both this constructor and the field initializers.
        /// </summary>
        public sj_message_notice()
        {
        }

        private String _userId = String.Empty;
        [DataMember]
        public String UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
       
        private String _noticeid = String.Empty;
        [DataMember]
        public String noticeid
        {
            get { return _noticeid; }
            set { _noticeid = value; }
        }
       
        private String _noticeType = String.Empty;
        [DataMember]
        public String noticeType
        {
            get { return _noticeType; }
            set { _noticeType = value; }
        }
       
        private String _noticeTitle = String.Empty;
        [DataMember]
        public String noticeTitle
        {
            get { return _noticeTitle; }
            set { _noticeTitle = value; }
        }
       
        private String _noticeInfo = String.Empty;
        [DataMember]
        public String noticeInfo
        {
            get { return _noticeInfo; }
            set { _noticeInfo = value; }
        }
       
        /// <summary>
        /// noticeInfoType is a free string, and nothing here checks it against the content of
        /// noticeInfo.
        /// </summary>
        private String _noticeInfoType = String.Empty;
        [DataMember]
        public String noticeInfoType
        {
            get { return _noticeInfoType; }
            set { _noticeInfoType = value; }
        }

        private String _notice_msg = String.Empty;
        [DataMember]
        public String notice_msg
        {
            get { return _notice_msg; }
            set { _notice_msg = value; }
        }
       
        /// <summary>
        /// notice_file and notice_img are plain strings with no format enforced.
        /// </summary>
        private String _notice_file = String.Empty;
        [DataMember]
        public String notice_file
        {
            get { return _notice_file; }
            set { _notice_file = value; }
        }
       
        private String _notice_img = String.Empty;
        [DataMember]
        public String notice_img
        {
            get { return _notice_img; }
            set { _notice_img = value; }
        }

        /// <summary>
        /// Nothing checks that ValidUntil falls after PublishTime.
        /// </summary>
        private DateTime _validUntil = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ValidUntil
        {
            get { return _validUntil; }
            set { _validUntil = value; }
        }
       
        /// <summary>
        /// DepartmentId, DepartmentName and DepartmentTag are stored separately, with no lookup
        /// between them.
        /// </summary>
        private String _departmentId = String.Empty;
        [DataMember]
        public String DepartmentId
        {
            get { return _departmentId; }
            set { _departmentId = value; }
        }
       
        private String _departmentName = String.Empty;
        [DataMember]
        public String DepartmentName
        {
            get { return _departmentName; }
            set { _departmentName = value; }
        }
       
        private String _departmentTag = String.Empty;
        [DataMember]
        public String DepartmentTag
        {
            get { return _departmentTag; }
            set { _departmentTag = value; }
        }
       
        /// <summary>
        /// Int64 rather than int, starting at DefaultValue.DefaultValueForInt64. Nothing in this
        /// class increments it.
        /// </summary>
        private Int64 _vienumber = DefaultValue.DefaultValueForInt64;
        [DataMember]
        public Int64 vienumber
        {
            get { return _vienumber; }
            set { _vienumber = value; }
        }
       
        private String _publisherName = String.Empty;
        [DataMember]
        public String PublisherName
        {
            get { return _publisherName; }
            set { _publisherName = value; }
        }
       
        /// <summary>
        /// fbrid sits beside PublisherName, but nothing here keeps the two in step.
        /// </summary>
        private String _fbrid = String.Empty;
        [DataMember]
        public String fbrid
        {
            get { return _fbrid; }
            set { _fbrid = value; }
        }
       
        private DateTime _publishTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime PublishTime
        {
            get { return _publishTime; }
            set { _publishTime = value; }
        }
       
        /// <summary>
        /// A plain flag serialized as topone. Setting it on one notice does not clear it on any
        /// other.
        /// </summary>
        private Boolean _topone = false;
        [DataMember]
        public Boolean topone
        {
            get { return _topone; }
            set { _topone = value; }
        }
       
        /// <summary>
        /// StatusCode is declared before UnitId here, unlike in the sibling classes. Neither has an
        /// Order, so the serializer writes members alphabetically and this source order has no
        /// effect on the output.
        /// </summary>
        private Byte _statusCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte StatusCode
        {
            get { return _statusCode; }
            set { _statusCode = value; }
        }
       
        private String _unitId = String.Empty;
        [DataMember]
        public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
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
