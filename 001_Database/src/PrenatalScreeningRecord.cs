/*
 * Carries one prenatal screening record as a data contract object. It holds sample and specimen
 * details, a four-part risk block per screened item, confirmation and report fields, examiner and
 * reviewer data, and an appointment. Each public property reads and writes exactly one private
 * field with no checks, so the object only holds values for serialization. Most values, the risk
 * figures included, are strings. Any parsing, comparison or range check happens in the code that
 * fills or reads the record.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Wire element names equal the property names, including the lower-case dybid, jcryid, shryid
	/// and last_modified. UserId, CaseId, AppointmentDate, AppointmentWeekday, AppointmentTimeSlot,
	/// UnitId, Status and last_modified also appear on PrenatalCheckRecord. CaseId is backed by a
	/// field named _ycfid in both classes.
	/// </summary>
	[DataContract]
	public class PrenatalScreeningRecord
	{
		/// <summary>
		/// These initial values hold only for instances built with new. A DataContractSerializer
		/// skips initializers, so absent elements come back as null strings, DateTime.MinValue
		/// dates and zero bytes.
		/// </summary>
		string _yhid=String.Empty;
		string _csid=String.Empty;
		string _jzid=String.Empty;
		string _ycfid=String.Empty;
		string _dyb=String.Empty;
		string _dybid=String.Empty;
		string _zdlb=String.Empty;
		string _scbh=String.Empty;
		DateTime _scrq=DefaultValue.DefaultValueForNullDate;
		string _scsd=String.Empty;
		DateTime _cysj=DefaultValue.DefaultValueForNullDate;
		string _cyyz=String.Empty;
		byte _cyyz2=DefaultValue.DefaultValueForByte;
		string _ybbh=String.Empty;
		string _ybzt=String.Empty;
		string _fxjs=String.Empty;
		string _scxm=String.Empty;
		string _fxl_21_v=String.Empty;
		string _fxl_21_h=String.Empty;
		string _fxl_21_l=String.Empty;
		string _fxl_21_jg=String.Empty;
		string _fxl_18_v=String.Empty;
		string _fxl_18_h=String.Empty;
		string _fxl_18_l=String.Empty;
		string _fxl_18_jg=String.Empty;
		string _fxl_13_v=String.Empty;
		string _fxl_13_h=String.Empty;
		string _fxl_13_l=String.Empty;
		string _fxl_13_jg=String.Empty;
		string _fxl_ntd_v=String.Empty;
		string _fxl_ntd_h=String.Empty;
		string _fxl_ntd_l=String.Empty;
		string _fxl_ntd_jg=String.Empty;
		string _fxl_nlz_v=String.Empty;
		string _fxl_nlz_h=String.Empty;
		string _fxl_nlz_l=String.Empty;
		string _fxl_nlz_jg=String.Empty;
		string _cqzd_yy=String.Empty;
		string _cqzd_zdfs=String.Empty;
		string _xz=String.Empty;
		string _xdlx=String.Empty;
		string _rstzs=String.Empty;
		string _xbs=String.Empty;
		string _rsthx=String.Empty;
		string _scjg=String.Empty;
		string _lcjy=String.Empty;
		string _jcyy=String.Empty;
		string _jcyyid=String.Empty;
		string _jcry=String.Empty;
		string _jcryid=String.Empty;
		string _shry=String.Empty;
		string _shryid=String.Empty;
		DateTime _bgrq=DefaultValue.DefaultValueForNullDate;
		DateTime _yyrq=DefaultValue.DefaultValueForNullDate;
		byte _yyrq_xqi=DefaultValue.DefaultValueForByte;
		string _yyrq_sd=String.Empty;
		string _dwid=String.Empty;
		byte _zt=DefaultValue.DefaultValueForByte;
		DateTime _last_modified=DefaultValue.DefaultValueForNullDate;

		#region 构造函数...
		public PrenatalScreeningRecord() {}
		#endregion
		#region [PrenatalScreeningRecord] 属性(Property)...
		[DataMember]
		public string  UserId
		{
			// No setter here rejects null or trims text, so every string property can hold null or
			// untrimmed input after assignment.
			set {_yhid=value;}
			get {return _yhid;}
		}
		[DataMember]
		public string  ScreeningId
		{
			set {_csid=value;}
			get {return _csid;}
		}
		[DataMember]
		public string  VisitId
		{
			set {_jzid=value;}
			get {return _jzid;}
		}
		[DataMember]
		public string  CaseId
		{
			set {_ycfid=value;}
			get {return _ycfid;}
		}
		[DataMember]
		public string  SubjectName
		{
			set {_dyb=value;}
			get {return _dyb;}
		}
		[DataMember]
		public string  dybid
		{
			set {_dybid=value;}
			get {return _dybid;}
		}
		[DataMember]
		public string  ScreeningType
		{
			set {_zdlb=value;}
			get {return _zdlb;}
		}
		[DataMember]
		public string  SampleNumber
		{
			set {_scbh=value;}
			get {return _scbh;}
		}
		[DataMember]
		public DateTime  SampleDate
		{
			set {_scrq=value;}
			get {return _scrq;}
		}
		[DataMember]
		public string  SampleSource
		{
			set {_scsd=value;}
			get {return _scsd;}
		}
		[DataMember]
		public DateTime  BloodDrawTime
		{
			set {_cysj=value;}
			get {return _cysj;}
		}
		[DataMember]
		public string  BloodDrawNurse
		{
			set {_cyyz=value;}
			get {return _cyyz;}
		}
		[DataMember]
		public byte  BloodDrawNurseCode
		{
			// BloodDrawNurseCode is a byte kept apart from the BloodDrawNurse string, and neither
			// setter touches the other.
			set {_cyyz2=value;}
			get {return _cyyz2;}
		}
		[DataMember]
		public string  SpecimenNumber
		{
			set {_ybbh=value;}
			get {return _ybbh;}
		}
		[DataMember]
		public string  SpecimenState
		{
			set {_ybzt=value;}
			get {return _ybzt;}
		}
		[DataMember]
		public string  RiskCalculation
		{
			set {_fxjs=value;}
			get {return _fxjs;}
		}
		[DataMember]
		public string  ScreeningItem
		{
			set {_scxm=value;}
			get {return _scxm;}
		}
		/// <summary>
		/// Each risk block (21, 18, 13, Ntd, Nlz) has four strings: Value, High, Low and Result.
		/// Because they are text, an ordinal comparison does not follow numeric order. For example,
		/// string.CompareOrdinal("12", "9") is negative even though 12 &gt; 9. Values must be
		/// parsed before they are compared with High or Low.
		/// </summary>
		[DataMember]
		public string  Risk21Value
		{
			set {_fxl_21_v=value;}
			get {return _fxl_21_v;}
		}
		[DataMember]
		public string  Risk21High
		{
			set {_fxl_21_h=value;}
			get {return _fxl_21_h;}
		}
		[DataMember]
		public string  Risk21Low
		{
			set {_fxl_21_l=value;}
			get {return _fxl_21_l;}
		}
		[DataMember]
		public string  Risk21Result
		{
			set {_fxl_21_jg=value;}
			get {return _fxl_21_jg;}
		}
		[DataMember]
		public string  Risk18Value
		{
			set {_fxl_18_v=value;}
			get {return _fxl_18_v;}
		}
		[DataMember]
		public string  Risk18High
		{
			set {_fxl_18_h=value;}
			get {return _fxl_18_h;}
		}
		[DataMember]
		public string  Risk18Low
		{
			set {_fxl_18_l=value;}
			get {return _fxl_18_l;}
		}
		[DataMember]
		public string  Risk18Result
		{
			set {_fxl_18_jg=value;}
			get {return _fxl_18_jg;}
		}
		[DataMember]
		public string  Risk13Value
		{
			set {_fxl_13_v=value;}
			get {return _fxl_13_v;}
		}
		[DataMember]
		public string  Risk13High
		{
			set {_fxl_13_h=value;}
			get {return _fxl_13_h;}
		}
		[DataMember]
		public string  Risk13Low
		{
			set {_fxl_13_l=value;}
			get {return _fxl_13_l;}
		}
		[DataMember]
		public string  Risk13Result
		{
			set {_fxl_13_jg=value;}
			get {return _fxl_13_jg;}
		}
		/// <summary>
		/// Adding another risk block takes a field, a property and a DataMember attribute for each
		/// of its four parts. With alphabetical ordering, the new elements are placed by name, not
		/// next to the existing blocks.
		/// </summary>
		[DataMember]
		public string  NtdValue
		{
			set {_fxl_ntd_v=value;}
			get {return _fxl_ntd_v;}
		}
		[DataMember]
		public string  NtdHigh
		{
			set {_fxl_ntd_h=value;}
			get {return _fxl_ntd_h;}
		}
		[DataMember]
		public string  NtdLow
		{
			set {_fxl_ntd_l=value;}
			get {return _fxl_ntd_l;}
		}
		[DataMember]
		public string  NtdResult
		{
			set {_fxl_ntd_jg=value;}
			get {return _fxl_ntd_jg;}
		}
		[DataMember]
		public string  NlzValue
		{
			set {_fxl_nlz_v=value;}
			get {return _fxl_nlz_v;}
		}
		[DataMember]
		public string  NlzHigh
		{
			set {_fxl_nlz_h=value;}
			get {return _fxl_nlz_h;}
		}
		[DataMember]
		public string  NlzLow
		{
			set {_fxl_nlz_l=value;}
			get {return _fxl_nlz_l;}
		}
		[DataMember]
		public string  NlzResult
		{
			set {_fxl_nlz_jg=value;}
			get {return _fxl_nlz_jg;}
		}
		[DataMember]
		public string  ConfirmationReason
		{
			set {_cqzd_yy=value;}
			get {return _cqzd_yy;}
		}
		[DataMember]
		public string  ConfirmationMethod
		{
			set {_cqzd_zdfs=value;}
			get {return _cqzd_zdfs;}
		}
		[DataMember]
		public string  Treatment
		{
			set {_xz=value;}
			get {return _xz;}
		}
		[DataMember]
		public string  ReportType
		{
			set {_xdlx=value;}
			get {return _xdlx;}
		}
		[DataMember]
		public string  ResultIndicators
		{
			set {_rstzs=value;}
			get {return _rstzs;}
		}
		[DataMember]
		public string  PresentIllness
		{
			set {_xbs=value;}
			get {return _xbs;}
		}
		[DataMember]
		public string  ResultReview
		{
			set {_rsthx=value;}
			get {return _rsthx;}
		}
		[DataMember]
		public string  ScreeningResult
		{
			set {_scjg=value;}
			get {return _scjg;}
		}
		[DataMember]
		public string  ClinicalAdvice
		{
			set {_lcjy=value;}
			get {return _lcjy;}
		}
		[DataMember]
		public string  ExamReason
		{
			set {_jcyy=value;}
			get {return _jcyy;}
		}
		[DataMember]
		public string  ExamReasonId
		{
			set {_jcyyid=value;}
			get {return _jcyyid;}
		}
		[DataMember]
		public string  Examiner
		{
			set {_jcry=value;}
			get {return _jcry;}
		}
		[DataMember]
		public string  jcryid
		{
			set {_jcryid=value;}
			get {return _jcryid;}
		}
		[DataMember]
		public string  Reviewer
		{
			set {_shry=value;}
			get {return _shry;}
		}
		[DataMember]
		public string  shryid
		{
			set {_shryid=value;}
			get {return _shryid;}
		}
		[DataMember]
		public DateTime  ReportDate
		{
			// SampleDate, BloodDrawTime, ReportDate and AppointmentDate are independent values,
			// and nothing here orders them. A report date earlier than the sample date is stored
			// exactly as given.
			set {_bgrq=value;}
			get {return _bgrq;}
		}
		[DataMember]
		public DateTime  AppointmentDate
		{
			set {_yyrq=value;}
			get {return _yyrq;}
		}
		[DataMember]
		public byte  AppointmentWeekday
		{
			set {_yyrq_xqi=value;}
			get {return _yyrq_xqi;}
		}
		[DataMember]
		public string  AppointmentTimeSlot
		{
			set {_yyrq_sd=value;}
			get {return _yyrq_sd;}
		}
		[DataMember]
		public string  UnitId
		{
			set {_dwid=value;}
			get {return _dwid;}
		}
		[DataMember]
		public byte  Status
		{
			// Status is a raw byte with no named values here, so any value from 0 to 255 is
			// accepted.
			set {_zt=value;}
			get {return _zt;}
		}
		[DataMember]
		public DateTime  last_modified
		{
			// No other setter updates last_modified, so it stays as it was until the code saving
			// the record sets it.
			set {_last_modified=value;}
			get {return _last_modified;}
		}
		#endregion
	}
}
