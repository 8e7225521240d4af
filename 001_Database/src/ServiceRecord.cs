/*
 * Holds one service entry as a data contract: codes, name, counts, unit and standard amount, when
 * and by whom it happened, and whether it is completed, signed, disabled or submitted. Each
 * [DataMember] property reads or writes one private field with no checks and no derived values, so
 * flags, submission fields and counts agree only as far as the caller sets them. Property names
 * are the serialized member names. Members missing from serialized input come back at CLR
 * defaults, because initializers do not run during deserialization.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
		[DataContract]
	public class ServiceRecord{
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _daid = string.Empty;
		private string _dyb = string.Empty;
		private string _dybid = string.Empty;
		/// <summary>
		/// ServiceDate is a DateTime, ServiceTime is a string and ServiceSeq is an int. They are
		/// separate fields, and none is derived from another.
		/// </summary>
		private DateTime _fwrq = DefaultValue.DefaultValueForNullDate;
		private string _fwsd = string.Empty;
		private int _fwsd2 = DefaultValue.DefaultValueForInt;
		private string _fwjgid = string.Empty;
		private string _fwjgmc = string.Empty;
		private string _fwr = string.Empty;
		private string _fwrid = string.Empty;
		private string _dqid = string.Empty;
		/// <summary>
		/// Year is a separate int and is not taken from ServiceDate, so a record can carry a Year
		/// that differs from the year of its ServiceDate.
		/// </summary>
		private int _nf = DefaultValue.DefaultValueForInt;
		private string _dm = string.Empty;
		private string _fwdm = string.Empty;
		private string _mc = string.Empty;
		/// <summary>
		/// TotalSessions, ItemCount and ServiceFrequency are ints starting at
		/// DefaultValue.DefaultValueForInt, while Frequency is a byte limited to 0 to 255; no
		/// property relates them.
		/// </summary>
		private int _qzs = DefaultValue.DefaultValueForInt;
		private int _zzz = DefaultValue.DefaultValueForInt;
		private string _dw = string.Empty;
		private byte _cs = DefaultValue.DefaultValueForByte;
		private int _fw_cs = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// StandardAmount is a decimal, so amounts keep exact base-10 digits; for example, 0.1 plus
		/// 0.2 is exactly 0.3. Its unit sits separately in StandardAmountUnit as free text.
		/// </summary>
		private decimal _bzje = DefaultValue.DefaultValueForDecimal;
		private string _bzje_dw = string.Empty;
		private string _fwjgjb = string.Empty;
		private string _fwjgjbmc = string.Empty;
		/// <summary>
		/// IsCompleted, IsSigned, IsDisabled and IsSubmitted start false and change only through
		/// their setters. ReferenceServiceCode is stored whether or not IsCompleted is true.
		/// </summary>
		private bool _hc = false;
		private string _hc_fwdm = string.Empty;
		private bool _sd = false;
		private bool _ty = false;
		private bool _tj = false;
		/// <summary>
		/// Setting IsSubmitted does not fill SubmitDate, Submitter, tjrid or the submit org fields,
		/// so callers must set all of them together.
		/// </summary>
		private DateTime _tjrq = DefaultValue.DefaultValueForNullDate;
		private string _tjr = string.Empty;
		private string _tjrid = string.Empty;
		private string _tjjgid = string.Empty;
		private string _tjjgmc = string.Empty;
		private string _bz = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		public ServiceRecord():base(){}
		
		[DataMember]
		public string UserId{get {return _yhid;}set{ _yhid = value;}}
		[DataMember]
		public string DataId{get {return _sjid;}set{ _sjid = value;}}
		[DataMember]
		public string ArchiveId{get {return _daid;}set{ _daid = value;}}
		[DataMember]
		public string Form{get {return _dyb;}set{ _dyb = value;}}
		[DataMember]
		public string dybid{get {return _dybid;}set{ _dybid = value;}}
		[DataMember]
		public DateTime ServiceDate{get {return _fwrq;}set{ _fwrq = value;}}
		[DataMember]
		public string ServiceTime{get {return _fwsd;}set{ _fwsd = value;}}
		[DataMember]
		public int ServiceSeq{get {return _fwsd2;}set{ _fwsd2 = value;}}
		[DataMember]
		public string ServiceOrgId{get {return _fwjgid;}set{ _fwjgid = value;}}
		[DataMember]
		public string ServiceOrgName{get {return _fwjgmc;}set{ _fwjgmc = value;}}
		[DataMember]
		public string ServiceWorker{get {return _fwr;}set{ _fwr = value;}}
		[DataMember]
		public string fwrid{get {return _fwrid;}set{ _fwrid = value;}}
		[DataMember]
		public string RegionId{get {return _dqid;}set{ _dqid = value;}}
		[DataMember]
		public int Year{get {return _nf;}set{ _nf = value;}}
		[DataMember]
		public string Code{get {return _dm;}set{ _dm = value;}}
		[DataMember]
		public string ServiceCode{get {return _fwdm;}set{ _fwdm = value;}}
		[DataMember]
		public string Name{get {return _mc;}set{ _mc = value;}}
		[DataMember]
		public int TotalSessions{get {return _qzs;}set{ _qzs = value;}}
		[DataMember]
		public int ItemCount{get {return _zzz;}set{ _zzz = value;}}
		[DataMember]
		public string Unit{get {return _dw;}set{ _dw = value;}}
		[DataMember]
		public byte Frequency{get {return _cs;}set{ _cs = value;}}
		[DataMember]
		public int ServiceFrequency{get {return _fw_cs;}set{ _fw_cs = value;}}
		[DataMember]
		public decimal StandardAmount{get {return _bzje;}set{ _bzje = value;}}
		[DataMember]
		public string StandardAmountUnit{get {return _bzje_dw;}set{ _bzje_dw = value;}}
		[DataMember]
		public string ServiceOrgLevel{get {return _fwjgjb;}set{ _fwjgjb = value;}}
		[DataMember]
		public string ServiceOrgLevelName{get {return _fwjgjbmc;}set{ _fwjgjbmc = value;}}
		[DataMember]
		public bool IsCompleted{get {return _hc;}set{ _hc = value;}}
		[DataMember]
		public string ReferenceServiceCode{get {return _hc_fwdm;}set{ _hc_fwdm = value;}}
		[DataMember]
		public bool IsSigned{get {return _sd;}set{ _sd = value;}}
		[DataMember]
		public bool IsDisabled{get {return _ty;}set{ _ty = value;}}
		[DataMember]
		public bool IsSubmitted{get {return _tj;}set{ _tj = value;}}
		[DataMember]
		public DateTime SubmitDate{get {return _tjrq;}set{ _tjrq = value;}}
		[DataMember]
		public string Submitter{get {return _tjr;}set{ _tjr = value;}}
		[DataMember]
		public string tjrid{get {return _tjrid;}set{ _tjrid = value;}}
		[DataMember]
		public string SubmitOrgId{get {return _tjjgid;}set{ _tjjgid = value;}}
		[DataMember]
		public string SubmitOrgName{get {return _tjjgmc;}set{ _tjjgmc = value;}}
		[DataMember]
		public string Remark{get {return _bz;}set{ _bz = value;}}
		[DataMember]
		public byte Status{get {return _zt;}set{ _zt = value;}}
		[DataMember]
		public DateTime last_modified{get {return _last_modified;}set{ _last_modified = value;}}

	}
}
