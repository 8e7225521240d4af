/*
 * Logs one viewing of a course as a serializable data contract, holding the viewer, the way and
 * time of viewing, and a rating. Properties only store and return their fields, and each carries
 * [DataMember].
 */
using System;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class CourseViewLog{ 

        private string _yhid = string.Empty;
        private string _llid = string.Empty;
        private string _kcid = string.Empty;
        private string _llfs = string.Empty;
        /// <summary>
        /// ViewTime is not stamped automatically; until it is set it holds the shared default date.
        /// </summary>
        private DateTime _llsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _llr = string.Empty;
        private string _llrid = string.Empty;
        /// <summary>
        /// CourseRating is a byte that starts at eroStandComm's byte default; no range is applied,
        /// so any value from 0 to 255 can be stored and callers set the scale.
        /// </summary>
        private byte _kcpj = eroStandComm.DefaultValue.DefaultValueForByte;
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
        public string ViewId
        {
            get { return _llid; }
            set { _llid = value; }
        }
        [DataMember]
        public string CourseId
        {
            get { return _kcid; }
            set { _kcid = value; }
        }
        [DataMember]
        public string ViewMethod
        {
            get { return _llfs; }
            set { _llfs = value; }
        }
        [DataMember]
        public DateTime ViewTime
        {
            get { return _llsj; }
            set { _llsj = value; }
        }
        [DataMember]
        public string Viewer
        {
            get { return _llr; }
            set { _llr = value; }
        }
        /// <summary>
        /// llrid keeps its lower-case name in serialized output; renaming it changes the serialized
        /// member.
        /// </summary>
        [DataMember]
        public string llrid
        {
            get { return _llrid; }
            set { _llrid = value; }
        }
        [DataMember]
        public byte CourseRating
        {
            get { return _kcpj; }
            set { _kcpj = value; }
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
