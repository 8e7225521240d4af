/*
 * Describes one media item attached to a course, with its type, message text and URL, as a
 * serializable data contract. Every property just stores and returns its private field, and all of
 * them are [DataMember].
 */
using System;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class CourseMediaItem{ 

        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _kcid = string.Empty;
        /// <summary>
        /// ItemType is free text, so which types exist is decided by the code that fills and reads
        /// it, not by this class.
        /// </summary>
        private string _type = string.Empty;
        private string _msg = string.Empty;
        /// <summary>
        /// Url is kept as a plain string; nothing parses or checks it, so it may be empty (the
        /// default) or any text.
        /// </summary>
        private string _url = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;



        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string ItemId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        public string CourseId
        {
            get { return _kcid; }
            set { _kcid = value; }
        }
        [DataMember]
        public string ItemType
        {
            get { return _type; }
            set { _type = value; }
        }
        [DataMember]
        public string Message
        {
            get { return _msg; }
            set { _msg = value; }
        }
        [DataMember]
        public string Url
        {
            get { return _url; }
            set { _url = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        



	}
}
