/*
 * Holds one item row of a question set, identified by ItemId and linked to its sj_message_question
 * header through the shared questionid string. Each row has a SequenceNumber, title, answertype,
 * anservalue and defaultvalue. As a DataContract record it is serialized by property name, and its
 * setters store values unchecked.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    
    public class sj_message_question_mx
    {
        /// <summary>
        /// Empty body, so defaults come from field initializers.
        /// </summary>
        public sj_message_question_mx()
        {
        }

        private String _userId = String.Empty;
        [DataMember]
        public String UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
       
        private String _itemId = String.Empty;
        [DataMember]
        public String ItemId
        {
            get { return _itemId; }
            set { _itemId = value; }
        }
       
        private String _questionid = String.Empty;
        [DataMember]
        public String questionid
        {
            get { return _questionid; }
            set { _questionid = value; }
        }
       
        /// <summary>
        /// Plain int with no range or uniqueness check, so two rows may share a number. A caller
        /// that needs the items in order sorts them by this value itself.
        /// </summary>
        private int _sequenceNumber = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SequenceNumber
        {
            get { return _sequenceNumber; }
            set { _sequenceNumber = value; }
        }
       
        private String _title = String.Empty;
        [DataMember]
        public String title
        {
            get { return _title; }
            set { _title = value; }
        }
       
        private String _answertype = String.Empty;
        [DataMember]
        public String answertype
        {
            get { return _answertype; }
            set { _answertype = value; }
        }

        /// <summary>
        /// anservalue keeps this spelling as its serialized name. Its content is neither parsed nor
        /// checked against answertype.
        /// </summary>
        private String _anservalue = String.Empty;
        [DataMember]
        public String anservalue
        {
            get { return _anservalue; }
            set { _anservalue = value; }
        }

        /// <summary>
        /// Nothing requires defaultvalue to appear in anservalue.
        /// </summary>
        private String _defaultvalue = String.Empty;
        [DataMember]
        public String defaultvalue
        {
            get { return _defaultvalue; }
            set { _defaultvalue = value; }
        }
       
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
