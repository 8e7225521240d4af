/*
 * Represents one check-in entry as a serializable data contract, linking a user, a notice and a
 * unit to the time, person and method of the check-in. Each property only reads or writes its
 * backing field, and all ten are marked [DataMember].
 */
using System;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class CheckInRecord2{ 

        private string _yhid = string.Empty;
        private string _qdid = string.Empty;
        private string _tzid = string.Empty;
        /// <summary>
        /// CheckInTime starts from eroStandComm's default date rather than the current time, so a
        /// record built and sent without setting it carries that default.
        /// </summary>
        private DateTime _qdsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _qdr = string.Empty;
        private string _qdrid = string.Empty;
        private string _qdfs = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;



        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// CheckInBy and CheckInById are separate stored strings; setting one does not fill in or
        /// check the other.
        /// </summary>
        [DataMember]
        public string CheckInId
        {
            get { return _qdid; }
            set { _qdid = value; }
        }
        [DataMember]
        public string NoticeId
        {
            get { return _tzid; }
            set { _tzid = value; }
        }
        [DataMember]
        public DateTime CheckInTime
        {
            get { return _qdsj; }
            set { _qdsj = value; }
        }
        [DataMember]
        public string CheckInBy
        {
            get { return _qdr; }
            set { _qdr = value; }
        }
        [DataMember]
        public string CheckInById
        {
            get { return _qdrid; }
            set { _qdrid = value; }
        }
        [DataMember]
        public string CheckInMethod
        {
            get { return _qdfs; }
            set { _qdfs = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// Status is a byte, so only values 0 to 255 fit.
        /// </summary>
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
