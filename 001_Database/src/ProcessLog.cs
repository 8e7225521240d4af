/*
 * Holds one process log entry as a serializable object. Every field is exposed through a
 * DataMember get/set property that stores and returns the value unchanged, with no validation and
 * no links between members. Field initializers set the defaults only for objects made with new.
 * DataContractSerializer skips them, so a missing member deserializes as null, DateTime.MinValue,
 * false or 0.
 */
using System;
using System.Data.Common;
using System.Data.SqlClient;

namespace Database
{
	[System.Runtime.Serialization.DataContractAttribute]
	public class ProcessLog
	{
		/// <summary>
		/// Strings start empty rather than null. The setters still accept null.
		/// </summary>
		private String _yhid = string.Empty;
		private String _sjid = string.Empty;
		private String _dyb = string.Empty;
		private String _dybid = string.Empty;
		private String _dl = string.Empty;
		private String _lbmc = string.Empty;
		/// <summary>
		/// ProcessCode and ProcessName are stored separately. Changing one does not update the
		/// other.
		/// </summary>
		private String _bsdm = string.Empty;
		private String _bsmc = string.Empty;
		private String _sm = string.Empty;
		/// <summary>
		/// This bool backs IsPrimary and starts false. No code here enforces a single primary entry
		/// per event.
		/// </summary>
		private bool _zy = false;
		/// <summary>
		/// RegisterTime starts at DefaultValueForNullDate. It is not filled in automatically when
		/// an entry is created.
		/// </summary>
		private DateTime _djsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private String _djys = string.Empty;
		private String _djyy = string.Empty;
		private String _bz = string.Empty;
		/// <summary>
		/// Status accepts any Byte from 0 to 255, starting at DefaultValueForByte.
		/// </summary>
		private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		private String _dwid = string.Empty;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		
        /// <summary>
        /// The constructor does nothing, so building an entry has no side effects.
        /// </summary>
        public ProcessLog()
		{
		}

        /// <summary>
        /// Properties serialize under their own names. Renaming one, such as dybid, breaks payloads
        /// written under the old name.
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
        public String EventId
		{
			 get
			 {
				 return _sjid;
			 }
			 set
			 {
				 _sjid = value;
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
        public String Category
		{
			 get
			 {
				 return _dl;
			 }
			 set
			 {
				 _dl = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ListName
		{
			 get
			 {
				 return _lbmc;
			 }
			 set
			 {
				 _lbmc = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ProcessCode
		{
			 get
			 {
				 return _bsdm;
			 }
			 set
			 {
				 _bsdm = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ProcessName
		{
			 get
			 {
				 return _bsmc;
			 }
			 set
			 {
				 _bsmc = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String Description
		{
			 get
			 {
				 return _sm;
			 }
			 set
			 {
				 _sm = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public bool IsPrimary
		{
			 get
			 {
				 return _zy;
			 }
			 set
			 {
				 _zy = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime RegisterTime
		{
			 get
			 {
				 return _djsj;
			 }
			 set
			 {
				 _djsj = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String RegisterDoctor
		{
			 get
			 {
				 return _djys;
			 }
			 set
			 {
				 _djys = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String RegisterReason
		{
			 get
			 {
				 return _djyy;
			 }
			 set
			 {
				 _djyy = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String Note
		{
			 get
			 {
				 return _bz;
			 }
			 set
			 {
				 _bz = value;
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
		/// No setter updates last_modified. Callers must set it themselves.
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
