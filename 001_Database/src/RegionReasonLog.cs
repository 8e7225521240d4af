/*
 * Holds one log record tying a region to a reason category and a unit, on top of the log columns
 * shared with the other log classes. Each property only reads or writes its private field. Only
 * the properties are serialized by DataContractSerializer, under their own names and in
 * alphabetical order.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Database.RegionReasonLog
    /// </summary>
	[DataContract]
	public class RegionReasonLog
	{
		
        /// <summary>
        /// Starting values live in the field initializers. Deserialization skips them, so elements
        /// missing from the XML leave null strings, a zero State and DateTime.MinValue dates.
        /// </summary>
        public RegionReasonLog() {}

		#region 
        [DataMemberAttribute]
        public string LogId
        {
            get{ return _rzid; }
            set{ _rzid = value; }
        }
        [DataMemberAttribute]
        public string OperatorId
        {
            get{ return _czyid; }
            set{ _czyid = value; }
        }
        [DataMemberAttribute]
        public string OperatorName
        {
            get{ return _czyxm; }
            set{ _czyxm = value; }
        }
        [DataMemberAttribute]
        public DateTime Date
        {
            get{ return _rq; }
            set{ _rq = value; }
        }
        /// <summary>
        /// status is serialized under this lowercase name; renaming it changes the element and
        /// breaks reading stored data.
        /// </summary>
        [DataMemberAttribute]
        public string status
        {
            get{ return _status; }
            set{ _status = value; }
        }
        [DataMemberAttribute]
        public string LogRemark
        {
            get{ return _rzbz; }
            set{ _rzbz = value; }
        }
        [DataMemberAttribute]
        public string UserId
        {
            get{ return _yhid; }
            set{ _yhid = value; }
        }
        [DataMemberAttribute]
        public string RegionId
        {
            get{ return _xzdqid; }
            set{ _xzdqid = value; }
        }
        [DataMemberAttribute]
        public string ReasonCategory
        {
            get{ return _pqyylb; }
            set{ _pqyylb = value; }
        }
        [DataMemberAttribute]
        public string UnitId
        {
            get{ return _dwid; }
            set{ _dwid = value; }
        }
        [DataMemberAttribute]
        public byte State
        {
            get{ return _zt; }
            set{ _zt = value; }
        }
        [DataMemberAttribute]
        public DateTime last_modified
        {
            get{ return _last_modified; }
            set{ _last_modified = value; }
        }
		#endregion
		
		#region Model

		/// <summary>
		/// Strings default to string.Empty, State to DefaultValueForByte and both dates to
		/// DefaultValueForNullDate. None of the setters check or convert their input, so null or
		/// any other value is stored as given.
		/// </summary>
		private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _xzdqid = string.Empty;
        private string _pqyylb = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

    }
}
