/*
 * Holds the header of one question set: its questionid and name, three Boolean flags, publish
 * details and a ValidUntil date. Item rows are sj_message_question_mx records carrying the same
 * questionid string, but this class holds no collection of them. It is a DataContract record whose
 * properties pass values to backing fields without checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    
    public class sj_message_question
    {
        /// <summary>
        /// Empty body. Start values come from field initializers, which DataContractSerializer
        /// skips, so a string whose member is absent from the payload is left null.
        /// </summary>
        public sj_message_question()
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
        /// sj_message_question_mx.questionid repeats this key. No uniqueness is enforced here.
        /// </summary>
        private String _questionid = String.Empty;
        [DataMember]
        public String questionid
        {
            get { return _questionid; }
            set { _questionid = value; }
        }
       
        private String _questionname = String.Empty;
        [DataMember]
        public String questionname
        {
            get { return _questionname; }
            set { _questionname = value; }
        }
       
        /// <summary>
        /// questionhead, questionwrite and questionstate are independent bools that start false. A
        /// deserialized instance missing one of them also gets false.
        /// </summary>
        private Boolean _questionhead = false;
        [DataMember]
        public Boolean questionhead
        {
            get { return _questionhead; }
            set { _questionhead = value; }
        }
       
        private Boolean _questionwrite = false;
        [DataMember]
        public Boolean questionwrite
        {
            get { return _questionwrite; }
            set { _questionwrite = value; }
        }
       
        private Boolean _questionstate = false;
        [DataMember]
        public Boolean questionstate
        {
            get { return _questionstate; }
            set { _questionstate = value; }
        }
       
        /// <summary>
        /// PublishTime, PublisherName and fbrid have the same names as the publisher members of
        /// sj_message_notice. Nothing checks that ValidUntil comes after PublishTime.
        /// </summary>
        private DateTime _publishTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime PublishTime
        {
            get { return _publishTime; }
            set { _publishTime = value; }
        }
       
        private String _publisherName = String.Empty;
        [DataMember]
        public String PublisherName
        {
            get { return _publisherName; }
            set { _publisherName = value; }
        }
       
        private String _fbrid = String.Empty;
        [DataMember]
        public String fbrid
        {
            get { return _fbrid; }
            set { _fbrid = value; }
        }
       
        private DateTime _validUntil = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ValidUntil
        {
            get { return _validUntil; }
            set { _validUntil = value; }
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
