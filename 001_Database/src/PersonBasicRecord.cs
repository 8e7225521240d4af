/*
 * Holds one basic record as a flat serializable object with get/set properties that pass straight
 * through to private fields. There are no methods, no validation and no links between members, so
 * any rule about which values go together must live in the calling code. DataContractSerializer
 * serializes only the DataMember properties and emits members without an Order in alphabetical
 * order, so the declaration order here has no effect on the wire format. The field initializers
 * apply only to instances made with new, not to deserialized ones.
 */
using System;
using System.Data.Common;
using System.Data.SqlClient;

namespace Database
{
	[System.Runtime.Serialization.DataContractAttribute]
	public class PersonBasicRecord
	{
		/// <summary>
		/// Every string field starts as string.Empty, so fields left unset by a caller are read as
		/// empty text rather than null. Deserialization skips this initializer, so a missing member
		/// comes back as null.
		/// </summary>
		private String _yhid = string.Empty;
		private String _sjid = string.Empty;
		private String _daid = string.Empty;
		private String _jblx = string.Empty;
		private String _zdfa = string.Empty;
		private String _zdfaid = string.Empty;
		private String _qrgr_sq = string.Empty;
		/// <summary>
		/// ConfirmedTime and the other date fields start at DefaultValueForNullDate. Test for that
		/// constant, not a literal date, when deciding whether a time was recorded.
		/// </summary>
		private DateTime _qrgr_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// This bool backs IsValidated and starts false. Nothing here sets it from other fields.
		/// </summary>
		private bool _rsqyz = false;
		/// <summary>
		/// This field is a Byte, not a bool, so it can hold any value from 0 to 255. No code here
		/// limits it to two states or ties it to ConfirmedTime.
		/// </summary>
		private Byte _qrgr_yc = eroStandComm.DefaultValue.DefaultValueForByte;
		private String _grtj = string.Empty;
		private String _wxxw = string.Empty;
		/// <summary>
		/// _dyb, _dybid and _dybid_1 back TableName, dybid and TableIdSecondary. They are stored
		/// side by side with no code relating one to another.
		/// </summary>
		private String _dyb = string.Empty;
		private String _dybid = string.Empty;
		private String _dybid_1 = string.Empty;
		/// <summary>
		/// The ar_ fields are kept apart from their plain counterparts. Setting PersonalCondition
		/// does not copy anything into ArchivePersonalCondition, and the reverse is also true.
		/// </summary>
		private String _ar_jc = string.Empty;
		private String _ar_jcjg = string.Empty;
		private DateTime _ar_qrgr_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private String _ar_grtj = string.Empty;
		private String _ar_wxxw = string.Empty;
		private String _fw_sd = string.Empty;
		private String _fw_sd_jc = string.Empty;
		private String _bzsm = string.Empty;
		/// <summary>
		/// Report and register dates start from the same sentinel. Neither is checked against the
		/// other or against the current time.
		/// </summary>
		private DateTime _tbrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private String _tbyy = string.Empty;
		private String _tbyyid = string.Empty;
		private String _tbys = string.Empty;
		private String _tbysid = string.Empty;
		private String _zdjg = string.Empty;
		private String _zdjg_sm = string.Empty;
		private DateTime _djrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private String _djr = string.Empty;
		private String _djrid = string.Empty;
		private String _dwid = string.Empty;
		/// <summary>
		/// Status starts at DefaultValueForByte and accepts any Byte. A deserialized record missing
		/// this member holds 0 instead.
		/// </summary>
		private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		
        /// <summary>
        /// The constructor is empty, so constructing a record has no side effects beyond the field
        /// initializers.
        /// </summary>
        public PersonBasicRecord()
		{
		}

        /// <summary>
        /// Each property is serialized under its own name. Renaming one, including lower-case names
        /// such as dybid, tbysid and djrid, breaks payloads written under the old name.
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
        public String ArchiveId
		{
			 get
			 {
				 return _daid;
			 }
			 set
			 {
				 _daid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String BasicType
		{
			 get
			 {
				 return _jblx;
			 }
			 set
			 {
				 _jblx = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String FieldScheme
		{
			 get
			 {
				 return _zdfa;
			 }
			 set
			 {
				 _zdfa = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String FieldSchemeId
		{
			 get
			 {
				 return _zdfaid;
			 }
			 set
			 {
				 _zdfaid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ConfirmerCommunity
		{
			 get
			 {
				 return _qrgr_sq;
			 }
			 set
			 {
				 _qrgr_sq = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime ConfirmedTime
		{
			 get
			 {
				 return _qrgr_sj;
			 }
			 set
			 {
				 _qrgr_sj = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public bool IsValidated
		{
			 get
			 {
				 return _rsqyz;
			 }
			 set
			 {
				 _rsqyz = value;
			 }
		 }
		/// <summary>
		/// Because ConfirmAbnormalFlag is a Byte, code that treats it as a yes/no flag must decide
		/// for itself how values other than 0 and 1 are handled.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public Byte ConfirmAbnormalFlag
		{
			 get
			 {
				 return _qrgr_yc;
			 }
			 set
			 {
				 _qrgr_yc = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String PersonalCondition
		{
			 get
			 {
				 return _grtj;
			 }
			 set
			 {
				 _grtj = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String RiskBehavior
		{
			 get
			 {
				 return _wxxw;
			 }
			 set
			 {
				 _wxxw = value;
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
		/// <summary>
		/// TableIdSecondary is independent of dybid. Setting one leaves the other unchanged.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public String TableIdSecondary
		{
			 get
			 {
				 return _dybid_1;
			 }
			 set
			 {
				 _dybid_1 = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ArchiveCheck
		{
			 get
			 {
				 return _ar_jc;
			 }
			 set
			 {
				 _ar_jc = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ArchiveCheckResult
		{
			 get
			 {
				 return _ar_jcjg;
			 }
			 set
			 {
				 _ar_jcjg = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime ArchiveConfirmedTime
		{
			 get
			 {
				 return _ar_qrgr_sj;
			 }
			 set
			 {
				 _ar_qrgr_sj = value;
			 }
		 }
		/// <summary>
		/// The archive copies of condition and risk behavior are separate strings. Keeping them in
		/// step with PersonalCondition and RiskBehavior is up to the caller.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ArchivePersonalCondition
		{
			 get
			 {
				 return _ar_grtj;
			 }
			 set
			 {
				 _ar_grtj = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ArchiveRiskBehavior
		{
			 get
			 {
				 return _ar_wxxw;
			 }
			 set
			 {
				 _ar_wxxw = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ServiceLevel
		{
			 get
			 {
				 return _fw_sd;
			 }
			 set
			 {
				 _fw_sd = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ServiceLevelCheck
		{
			 get
			 {
				 return _fw_sd_jc;
			 }
			 set
			 {
				 _fw_sd_jc = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String RemarkText
		{
			 get
			 {
				 return _bzsm;
			 }
			 set
			 {
				 _bzsm = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime ReportDate
		{
			 get
			 {
				 return _tbrq;
			 }
			 set
			 {
				 _tbrq = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ReportingUnit
		{
			 get
			 {
				 return _tbyy;
			 }
			 set
			 {
				 _tbyy = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ReportingUnitId
		{
			 get
			 {
				 return _tbyyid;
			 }
			 set
			 {
				 _tbyyid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String Reporter
		{
			 get
			 {
				 return _tbys;
			 }
			 set
			 {
				 _tbys = value;
			 }
		 }
		/// <summary>
		/// tbysid sits beside Reporter but is set separately. Changing Reporter does not clear or
		/// update it.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public String tbysid
		{
			 get
			 {
				 return _tbysid;
			 }
			 set
			 {
				 _tbysid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String DiagnosisResult
		{
			 get
			 {
				 return _zdjg;
			 }
			 set
			 {
				 _zdjg = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String DiagnosisResultNote
		{
			 get
			 {
				 return _zdjg_sm;
			 }
			 set
			 {
				 _zdjg_sm = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime RegisterDate
		{
			 get
			 {
				 return _djrq;
			 }
			 set
			 {
				 _djrq = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String Registrar
		{
			 get
			 {
				 return _djr;
			 }
			 set
			 {
				 _djr = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String djrid
		{
			 get
			 {
				 return _djrid;
			 }
			 set
			 {
				 _djrid = value;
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
		/// <summary>
		/// No setter refreshes last_modified. Callers must assign it when they change the record.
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
