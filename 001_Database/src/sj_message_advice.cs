/*
 * Records one advice message for an openid, with its type, adviceTag, date and text, whether it
 * has been read, and a reply kept in the back_ fields. It is a DataContract record whose
 * properties map by name under DataContractSerializer. No member is derived from another, so the
 * caller sets read state and reply state.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    
    public class sj_message_advice
    {
        /// <summary>
        /// Empty body. A serializer-created instance runs neither this constructor nor the field
        /// initializers.
        /// </summary>
        public sj_message_advice()
        {
        }

        private String _userId = String.Empty;
        [DataMember]
        public String UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
       
        private String _adviceid = String.Empty;
        [DataMember]
        public String adviceid
        {
            get { return _adviceid; }
            set { _adviceid = value; }
        }
       
        /// <summary>
        /// Same property name as openid on ExamAppointmentCheckIn and sj_wx_message_send, but
        /// nothing here joins these classes.
        /// </summary>
        private String _openid = String.Empty;
        [DataMember]
        public String openid
        {
            get { return _openid; }
            set { _openid = value; }
        }
       
        private String _adviceType = String.Empty;
        [DataMember]
        public String adviceType
        {
            get { return _adviceType; }
            set { _adviceType = value; }
        }
       
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForNullDate, the same start value used by every
        /// DateTime in these records.
        /// </summary>
        private DateTime _advicerq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime advicerq
        {
            get { return _advicerq; }
            set { _advicerq = value; }
        }
       
        private String _adviceTag = String.Empty;
        [DataMember]
        public String adviceTag
        {
            get { return _adviceTag; }
            set { _adviceTag = value; }
        }
       
        private String _advicemsg = String.Empty;
        [DataMember]
        public String advicemsg
        {
            get { return _advicemsg; }
            set { _advicemsg = value; }
        }
       
        /// <summary>
        /// isread and read_rq are independent, so marking an item read does not stamp read_rq. Set
        /// both together to keep them consistent.
        /// </summary>
        private Boolean _isread = false;
        [DataMember]
        public Boolean isread
        {
            get { return _isread; }
            set { _isread = value; }
        }
       
        private DateTime _read_rq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime read_rq
        {
            get { return _read_rq; }
            set { _read_rq = value; }
        }
       
        /// <summary>
        /// back_msg, back_ryid and back_xm hold the reply as a group. They start as String.Empty
        /// and are not tied to isread.
        /// </summary>
        private String _back_msg = String.Empty;
        [DataMember]
        public String back_msg
        {
            get { return _back_msg; }
            set { _back_msg = value; }
        }
       
        private String _back_ryid = String.Empty;
        [DataMember]
        public String back_ryid
        {
            get { return _back_ryid; }
            set { _back_ryid = value; }
        }
       
        private String _back_xm = String.Empty;
        [DataMember]
        public String back_xm
        {
            get { return _back_xm; }
            set { _back_xm = value; }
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
