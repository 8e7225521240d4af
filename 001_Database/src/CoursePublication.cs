/*
 * Carries one course publication as a serializable data contract: who published it and when, its
 * topic and category, the span of weeks it runs, its instructor, title and description, and three
 * flags for the kinds of content it has. Each property is a direct getter and setter over one
 * private field, and every property is a [DataMember]. Apart from the flags, fields start empty or
 * from eroStandComm defaults.
 */
using System;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class CoursePublication{ 

        private string _yhid = string.Empty;
        private string _kcid = string.Empty;
        private DateTime _fbrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _fbr = string.Empty;
        private string _fbrid = string.Empty;
        private string _rqfl = string.Empty;
        private string _qz = string.Empty;
        /// <summary>
        /// StartWeek and EndWeek are separate ints and neither setter compares them, so a caller
        /// that needs an ordered range, such as 3 to 12, must keep StartWeek no greater than
        /// EndWeek.
        /// </summary>
        private int _qsz = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _zzz = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Unit and UnitId live in different fields (_dw and _dwid); changing one leaves the other
        /// as it was.
        /// </summary>
        private string _dw = string.Empty;
        private string _kcjs = string.Empty;
        private string _kcjsid = string.Empty;
        private string _title = string.Empty;
        private string _description = string.Empty;
        /// <summary>
        /// The three content flags start false and nothing sets them from other fields, so a
        /// publication shows no video, picture or words until a caller sets each one.
        /// </summary>
        private bool _video = false;
        private bool _picture = false;
        private bool _words = false;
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
        public string CourseId
        {
            get { return _kcid; }
            set { _kcid = value; }
        }
        [DataMember]
        public DateTime PublishDate
        {
            get { return _fbrq; }
            set { _fbrq = value; }
        }
        [DataMember]
        public string Publisher
        {
            get { return _fbr; }
            set { _fbr = value; }
        }
        [DataMember]
        public string fbrid
        {
            get { return _fbrid; }
            set { _fbrid = value; }
        }
        [DataMember]
        public string Topic
        {
            get { return _rqfl; }
            set { _rqfl = value; }
        }
        [DataMember]
        public string Category
        {
            get { return _qz; }
            set { _qz = value; }
        }
        [DataMember]
        public int StartWeek
        {
            get { return _qsz; }
            set { _qsz = value; }
        }
        [DataMember]
        public int EndWeek
        {
            get { return _zzz; }
            set { _zzz = value; }
        }
        [DataMember]
        public string Unit
        {
            get { return _dw; }
            set { _dw = value; }
        }
        [DataMember]
        public string Instructor
        {
            get { return _kcjs; }
            set { _kcjs = value; }
        }
        [DataMember]
        public string InstructorId
        {
            get { return _kcjsid; }
            set { _kcjsid = value; }
        }
        /// <summary>
        /// The lower-case names title, description, video, picture and words are the serialized
        /// member names, since no Name is given; changing their case changes the contract.
        /// </summary>
        [DataMember]
        public string title
        {
            get { return _title; }
            set { _title = value; }
        }
        [DataMember]
        public string description
        {
            get { return _description; }
            set { _description = value; }
        }
        [DataMember]
        public bool video
        {
            get { return _video; }
            set { _video = value; }
        }
        [DataMember]
        public bool picture
        {
            get { return _picture; }
            set { _picture = value; }
        }
        [DataMember]
        public bool words
        {
            get { return _words; }
            set { _words = value; }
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
