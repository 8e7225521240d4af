/*
 * Holds one manual-entry log record as a data contract. Each public property reads and writes one
 * private field in the Model region. Only the properties carry DataMember, so
 * DataContractSerializer handles exactly these thirteen members under their property names.
 * Nothing here validates input or requires calls in any order; a caller fills the object through
 * the setters and passes it on for serialization.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Database.ManualEntryLog
    /// </summary>
	[DataContract]
	public class ManualEntryLog
	{
		
        /// <summary>
        /// The field initializers below, not this constructor, give a new instance its starting
        /// values. DataContractSerializer creates instances without running constructors or
        /// initializers, so a member missing from the XML is read back as null, 0 or
        /// DateTime.MinValue rather than those defaults.
        /// </summary>
        public ManualEntryLog() {}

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
        /// Data member names come from the property names exactly as written, so renaming this or
        /// last_modified changes the XML element name and stops older data from filling it.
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
        public string DataId
        {
            get{ return _sjid; }
            set{ _sjid = value; }
        }
        [DataMemberAttribute]
        public string ItemId
        {
            get{ return _ysid; }
            set{ _ysid = value; }
        }
        [DataMemberAttribute]
        public int SequenceNo
        {
            get{ return _xh; }
            set{ _xh = value; }
        }
        [DataMemberAttribute]
        public string EntryText
        {
            get{ return _zdlr; }
            set{ _zdlr = value; }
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
		/// Strings start as string.Empty, so a fresh object writes empty elements rather than nil
		/// ones; the setters do no checks, so assigning null replaces that default.
		/// </summary>
		private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// Unset dates hold DefaultValue.DefaultValueForNullDate from eroStandComm, so code testing
        /// for a missing date should compare with that member, not with default(DateTime).
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _ysid = string.Empty;
        private int _xh = DefaultValue.DefaultValueForInt;
        private string _zdlr = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		#endregion

    }
}
