/*
 * Holds one class notice as a serializable data contract: the course it belongs to, who published
 * it and when, and the time, place and length of the class. Properties are plain pass-throughs to
 * private fields with no checks, and every one is marked [DataMember] so the whole notice is
 * serialized.
 */
using System;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class ClassNotice{ 

        private string _yhid = string.Empty;
        private string _tzid = string.Empty;
        private string _kcid = string.Empty;
        private string _fbr = string.Empty;
        private string _fbrid = string.Empty;
        /// <summary>
        /// Both dates start from the same eroStandComm default, so an unset PublishTime and an
        /// unset ClassTime compare equal.
        /// </summary>
        private DateTime _fbsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _kksj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _kkdd = string.Empty;
        /// <summary>
        /// ClassHours is stored as a byte, so only whole values from 0 to 255 fit; a fractional
        /// length such as 1.5 cannot be kept here.
        /// </summary>
        private byte _kcsc = eroStandComm.DefaultValue.DefaultValueForByte;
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
        public string NoticeId
        {
            get { return _tzid; }
            set { _tzid = value; }
        }
        [DataMember]
        public string CourseId
        {
            get { return _kcid; }
            set { _kcid = value; }
        }
        [DataMember]
        public string Publisher
        {
            get { return _fbr; }
            set { _fbr = value; }
        }
        /// <summary>
        /// fbrid is the serialized name as written, because [DataMember] gives no Name; renaming it
        /// changes the contract.
        /// </summary>
        [DataMember]
        public string fbrid
        {
            get { return _fbrid; }
            set { _fbrid = value; }
        }
        [DataMember]
        public DateTime PublishTime
        {
            get { return _fbsj; }
            set { _fbsj = value; }
        }
        [DataMember]
        public DateTime ClassTime
        {
            get { return _kksj; }
            set { _kksj = value; }
        }
        [DataMember]
        public string ClassLocation
        {
            get { return _kkdd; }
            set { _kkdd = value; }
        }
        [DataMember]
        public byte ClassHours
        {
            get { return _kcsc; }
            set { _kcsc = value; }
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
