/*
 * Holds one person's detail record as a serializable object made only of pass-through properties
 * over private fields. Values go in and out unchanged, with no validation, no conversion and no
 * rule linking flags to their related dates, names or reasons. DataContractSerializer writes each
 * DataMember property under its own name. It creates instances without running the constructor or
 * field initializers, so members missing from a payload come back as null, DateTime.MinValue,
 * false or 0.
 */
using System;
using System.Data.Common;
using System.Data.SqlClient;

namespace Database
{
    ///<summary>
    ///艾滋病疾病资料
    ///</summary>
	[System.Runtime.Serialization.DataContractAttribute]
	public class PersonRecordDetail
	{
		/// <summary>
		/// String fields start as string.Empty for objects made with new. Callers can still assign
		/// null through any setter.
		/// </summary>
		private String _yhid = string.Empty;
		private String _daid = string.Empty;
		private String _dabh = string.Empty;
		private String _grid = string.Empty;
		/// <summary>
		/// The phone numbers are plain strings. No length, format or digit check is applied.
		/// </summary>
		private String _lxdh = string.Empty;
		private String _ar_grid = string.Empty;
		/// <summary>
		/// Dates start at DefaultValueForNullDate. Compare against that constant to tell whether a
		/// date was ever set on a constructed object.
		/// </summary>
		private DateTime _jdrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private String _ar_lxdh = string.Empty;
		private String _jdyyid = string.Empty;
		private String _jdyy = string.Empty;
		private String _jsys = string.Empty;
		private String _jsysid = string.Empty;
		private String _jdsm = string.Empty;
		private String _dyb = string.Empty;
		private String _dybid = string.Empty;
		/// <summary>
		/// The test results are stored as free strings. Nothing here limits them to a fixed set of
		/// values.
		/// </summary>
		private String _hiv = string.Empty;
		private String _tp = string.Empty;
		private String _hbv = string.Empty;
		/// <summary>
		/// This bool backs IsMedicated and starts false.
		/// </summary>
		private bool _fyyw = false;
		private String _fyyw_sd = string.Empty;
		private String _fyyw_mc = string.Empty;
		private String _fyyw_gl = string.Empty;
		/// <summary>
		/// The ar_ result fields are separate from the plain ones. Writing HivResult never updates
		/// ArchiveHivResult, and the same holds for the other results.
		/// </summary>
		private String _ar_hiv = string.Empty;
		private String _ar_tp = string.Empty;
		private String _ar_hbv = string.Empty;
		private DateTime _glrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private String _gldw = string.Empty;
		private String _gldwid = string.Empty;
		/// <summary>
		/// This bool backs IsClosed and starts false. ClosedTime and ClosedReason keep their own
		/// values regardless of it.
		/// </summary>
		private bool _ja = false;
		private DateTime _ja_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private String _ja_yy = string.Empty;
		private String _dwid = string.Empty;
		/// <summary>
		/// Status is a Byte, so any value from 0 to 255 is accepted. It starts at
		/// DefaultValueForByte.
		/// </summary>
		private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		
        /// <summary>
        /// The empty constructor leaves all starting values to the field initializers.
        /// </summary>
        public PersonRecordDetail()
		{
		}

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
		/// <summary>
		/// ArchiveId and ArchiveNumber are stored independently. No code checks that they match or
		/// are unique.
		/// </summary>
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
        public String ArchiveNumber
		{
			 get
			 {
				 return _dabh;
			 }
			 set
			 {
				 _dabh = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String PersonId
		{
			 get
			 {
				 return _grid;
			 }
			 set
			 {
				 _grid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String PhoneNumber
		{
			 get
			 {
				 return _lxdh;
			 }
			 set
			 {
				 _lxdh = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ar_grid
		{
			 get
			 {
				 return _ar_grid;
			 }
			 set
			 {
				 _ar_grid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime JudgmentDate
		{
			 get
			 {
				 return _jdrq;
			 }
			 set
			 {
				 _jdrq = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ArchivePhoneNumber
		{
			 get
			 {
				 return _ar_lxdh;
			 }
			 set
			 {
				 _ar_lxdh = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String JudgmentReasonId
		{
			 get
			 {
				 return _jdyyid;
			 }
			 set
			 {
				 _jdyyid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String JudgmentReason
		{
			 get
			 {
				 return _jdyy;
			 }
			 set
			 {
				 _jdyy = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String AttendingDoctor
		{
			 get
			 {
				 return _jsys;
			 }
			 set
			 {
				 _jsys = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String jsysid
		{
			 get
			 {
				 return _jsysid;
			 }
			 set
			 {
				 _jsysid = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String JudgmentNote
		{
			 get
			 {
				 return _jdsm;
			 }
			 set
			 {
				 _jdsm = value;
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
		/// HivResult is passed through as given, so a caller that compares results must agree on
		/// spelling and case, since no normalization happens here.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public String HivResult
		{
			 get
			 {
				 return _hiv;
			 }
			 set
			 {
				 _hiv = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String TestResultTp
		{
			 get
			 {
				 return _tp;
			 }
			 set
			 {
				 _tp = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String HbvResult
		{
			 get
			 {
				 return _hbv;
			 }
			 set
			 {
				 _hbv = value;
			 }
		 }
		/// <summary>
		/// Setting IsMedicated to false does not clear MedicationFrequency, MedicationName or
		/// MedicationManagement. Stale values stay until the caller overwrites them.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public bool IsMedicated
		{
			 get
			 {
				 return _fyyw;
			 }
			 set
			 {
				 _fyyw = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String MedicationFrequency
		{
			 get
			 {
				 return _fyyw_sd;
			 }
			 set
			 {
				 _fyyw_sd = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String MedicationName
		{
			 get
			 {
				 return _fyyw_mc;
			 }
			 set
			 {
				 _fyyw_mc = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String MedicationManagement
		{
			 get
			 {
				 return _fyyw_gl;
			 }
			 set
			 {
				 _fyyw_gl = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ArchiveHivResult
		{
			 get
			 {
				 return _ar_hiv;
			 }
			 set
			 {
				 _ar_hiv = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ArchiveTestResultTp
		{
			 get
			 {
				 return _ar_tp;
			 }
			 set
			 {
				 _ar_tp = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ArchiveHbvResult
		{
			 get
			 {
				 return _ar_hbv;
			 }
			 set
			 {
				 _ar_hbv = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime ManagementDate
		{
			 get
			 {
				 return _glrq;
			 }
			 set
			 {
				 _glrq = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ManagingUnit
		{
			 get
			 {
				 return _gldw;
			 }
			 set
			 {
				 _gldw = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String gldwid
		{
			 get
			 {
				 return _gldwid;
			 }
			 set
			 {
				 _gldwid = value;
			 }
		 }
		/// <summary>
		/// Setting IsClosed does not stamp ClosedTime or require a ClosedReason. Reopening by
		/// setting it to false also leaves both untouched.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
        public bool IsClosed
		{
			 get
			 {
				 return _ja;
			 }
			 set
			 {
				 _ja = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public DateTime ClosedTime
		{
			 get
			 {
				 return _ja_sj;
			 }
			 set
			 {
				 _ja_sj = value;
			 }
		 }
		[System.Runtime.Serialization.DataMemberAttribute]
        public String ClosedReason
		{
			 get
			 {
				 return _ja_yy;
			 }
			 set
			 {
				 _ja_yy = value;
			 }
		 }
		/// <summary>
		/// UnitId is separate from gldwid and ManagingUnit. Nothing here keeps them consistent.
		/// </summary>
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
		/// last_modified changes only when a caller assigns it. The other setters never touch it.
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
