/*
 * Holds one dispatch record as a plain serializable object. Each private field is exposed
 * unchanged through a get/set property marked DataMember, so DataContractSerializer reads and
 * writes the record under the property names. No member validates, converts or links values, and
 * setting one property never changes another. The field initializers run only when code calls the
 * constructor. DataContractSerializer builds the object without running them, so any member
 * missing from a payload comes back as null, DateTime.MinValue, false or 0.
 */
using System;
using System.Data.Common;
using System.Data.SqlClient;

namespace Database
{
    ///<summary>
    ///样本调度记录表
    ///</summary>
	[System.Runtime.Serialization.DataContractAttribute]
	public class DispatchRecord
	{
		/// <summary>
		/// String fields start as string.Empty rather than null, so a record made with new can be
		/// read without null checks. The setters still accept null, so that guarantee lasts only
		/// until a caller assigns null.
		/// </summary>
		private String _yhid = string.Empty;
		private String _ddid = string.Empty;
		private String _dyb = string.Empty;
		private String _dybid = string.Empty;
		private String _ywlx = string.Empty;
		private String _dd_dwid = string.Empty;
		private String _dd_dwmc = string.Empty;
		private String _dd_ryid = string.Empty;
		private String _dd_xm = string.Empty;
		/// <summary>
		/// An unset date holds the DefaultValueForNullDate sentinel from eroStandComm.DefaultValue.
		/// To detect an unset date on an object made with new, compare against that same constant,
		/// because a deserialized object missing the member holds DateTime.MinValue instead.
		/// </summary>
		private DateTime _dd_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private String _dd_title = string.Empty;
		private String _dd_sm = string.Empty;
		private String _dd_fs = string.Empty;
		private String _js_dwid = string.Empty;
		private String _js_dwmc = string.Empty;
		private String _js_ryid = string.Empty;
		private String _js_xm = string.Empty;
		/// <summary>
		/// The flag starts false and is independent of FeedbackDate, FeedbackNote and
		/// IsFeedbackConfirmed. No code ties them together, so confirmed can be true while given is
		/// false.
		/// </summary>
		private bool _fk = false;
		private DateTime _fk_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private String _fk_sm = string.Empty;
		private bool _fk_qr = false;
		/// <summary>
		/// Status is a Byte, so every value from 0 to 255 is accepted. The start value comes from
		/// DefaultValueForByte, and nothing here limits it to a fixed set of codes.
		/// </summary>
		private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		private String _dwid = string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		
        /// <summary>
        /// The constructor does no work. All starting values come from the field initializers
        /// above.
        /// </summary>
        public DispatchRecord()
		{
		}

        /// <summary>
        /// A DataMember without an explicit Name is serialized under its property name. Renaming a
        /// property such as UserId, or a lower-case one such as dybid, therefore changes the
        /// contract that existing payloads and clients depend on.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
        public String UserId
		{
			 get
			 {
				 return _yhid;
			 }
			 set
			 {
				 _yhid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String DispatchId
		{
			 get
			 {
				 return _ddid;
			 }
			 set
			 {
				 _ddid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String TableName
		{
			 get
			 {
				 return _dyb;
			 }
			 set
			 {
				 _dyb = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String dybid
		{
			 get
			 {
				 return _dybid;
			 }
			 set
			 {
				 _dybid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String BusinessType
		{
			 get
			 {
				 return _ywlx;
			 }
			 set
			 {
				 _ywlx = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String dd_dwid
		{
			 get
			 {
				 return _dd_dwid;
			 }
			 set
			 {
				 _dd_dwid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String DispatchUnitName
		{
			 get
			 {
				 return _dd_dwmc;
			 }
			 set
			 {
				 _dd_dwmc = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String dd_ryid
		{
			 get
			 {
				 return _dd_ryid;
			 }
			 set
			 {
				 _dd_ryid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String DispatchPersonName
		{
			 get
			 {
				 return _dd_xm;
			 }
			 set
			 {
				 _dd_xm = value;
			 }
		 }
		/// <summary>
		/// DispatchDate is stored exactly as given. There is no time-zone conversion and no check
		/// that it comes before FeedbackDate.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime DispatchDate
		{
			 get
			 {
				 return _dd_rq;
			 }
			 set
			 {
				 _dd_rq = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String dd_title
		{
			 get
			 {
				 return _dd_title;
			 }
			 set
			 {
				 _dd_title = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String DispatchNote
		{
			 get
			 {
				 return _dd_sm;
			 }
			 set
			 {
				 _dd_sm = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String DispatchMethod
		{
			 get
			 {
				 return _dd_fs;
			 }
			 set
			 {
				 _dd_fs = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String js_dwid
		{
			 get
			 {
				 return _js_dwid;
			 }
			 set
			 {
				 _js_dwid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ReceiverUnitName
		{
			 get
			 {
				 return _js_dwmc;
			 }
			 set
			 {
				 _js_dwmc = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String js_ryid
		{
			 get
			 {
				 return _js_ryid;
			 }
			 set
			 {
				 _js_ryid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ReceiverPersonName
		{
			 get
			 {
				 return _js_xm;
			 }
			 set
			 {
				 _js_xm = value;
			 }
		 }
		/// <summary>
		/// Setting IsFeedbackGiven to true does not stamp FeedbackDate. A caller that needs a
		/// feedback date must set it separately.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public bool IsFeedbackGiven
		{
			 get
			 {
				 return _fk;
			 }
			 set
			 {
				 _fk = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime FeedbackDate
		{
			 get
			 {
				 return _fk_rq;
			 }
			 set
			 {
				 _fk_rq = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String FeedbackNote
		{
			 get
			 {
				 return _fk_sm;
			 }
			 set
			 {
				 _fk_sm = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public bool IsFeedbackConfirmed
		{
			 get
			 {
				 return _fk_qr;
			 }
			 set
			 {
				 _fk_qr = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public Byte Status
		{
			 get
			 {
				 return _zt;
			 }
			 set
			 {
				 _zt = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String UnitId
		{
			 get
			 {
				 return _dwid;
			 }
			 set
			 {
				 _dwid = value;
			 }
		 }
		/// <summary>
		/// No setter in this class updates last_modified. Code that changes a record must set it
		/// itself if anything relies on it.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime last_modified
		{
			 get
			 {
				 return _last_modified;
			 }
			 set
			 {
				 _last_modified = value;
			 }
		 }
		
	}
}
