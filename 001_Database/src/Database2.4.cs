/*
 * Declares five serializable record types whose only behaviour is holding values. Each public
 * property reads and writes its own private backing field, and the [DataMember] on the property
 * makes that property's exact name, case included, part of the serialized contract. All five
 * classes begin with the same block of log, operator and user members and end with RecordState and
 * last_modified, so code that handles them generically can rely on those shared names. No setter
 * validates, converts or updates another member, so keeping related values consistent is up to the
 * caller.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
//预约检查 
[DataContract(Name = "AppointmentRecord")]
public class AppointmentRecord3
{
		/// <summary>
		/// The serialized contract for this class is named "AppointmentRecord", not the class name,
		/// because the attribute sets Name. Renaming the class leaves the contract unchanged, but
		/// editing that Name breaks peers that expect it. DataContractSerializer creates instances
		/// without running this constructor or the field initializers, so the defaults below hold
		/// only for objects built with new.
		/// </summary>
		public AppointmentRecord3 ()
		{
		}
		/// <summary>
		/// String fields start as string.Empty, so a fresh instance never returns null. After
		/// deserialization, any member absent from the payload stays null, because the initializers
		/// are skipped.
		/// </summary>
		string _LogId = string.Empty;
		[DataMember]
        public string LogId { get { return _LogId; } set { _LogId = value; } }
		string _OperatorId = string.Empty;
		[DataMember]
        public string OperatorId { get { return _OperatorId; } set { _OperatorId = value; } }
		string _OperatorName = string.Empty;
		[DataMember]
        public string OperatorName { get { return _OperatorName; } set { _OperatorName = value; } }
		/// <summary>
		/// An unset date on a new instance equals
		/// eroStandComm.DefaultValue.DefaultValueForNullDate. Code that tests for "no date" should
		/// compare against that constant, while a date missing from deserialized input stays
		/// default(DateTime) instead.
		/// </summary>
		DateTime _LogDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime LogDate { get { return _LogDate; } set { _LogDate = value; } }
		/// <summary>
		/// The lowercase property name is the member name on the wire. Renaming it to Status would
		/// change the contract for every class that declares it.
		/// </summary>
		string _status = string.Empty;
		[DataMember]
        public string status { get { return _status; } set { _status = value; } }
		string _LogRemark = string.Empty;
		[DataMember]
        public string LogRemark { get { return _LogRemark; } set { _LogRemark = value; } }
		string _UserId = string.Empty;
		[DataMember]
        public string UserId { get { return _UserId; } set { _UserId = value; } }
		/// <summary>
		/// The setter stores any string unchanged. Nothing here checks that the id refers to an
		/// existing exam, category or item.
		/// </summary>
		string _ExamId = string.Empty;
		[DataMember]
		public string ExamId { get { return _ExamId; } set { _ExamId = value; } }
		string _CategoryId = string.Empty;
		[DataMember]
		public string CategoryId { get { return _CategoryId; } set { _CategoryId = value; } }
		string _CategoryName = string.Empty;
		[DataMember]
		public string CategoryName { get { return _CategoryName; } set { _CategoryName = value; } }
		string _ItemId = string.Empty;
		[DataMember]
		public string ItemId { get { return _ItemId; } set { _ItemId = value; } }
		string _ItemName = string.Empty;
		[DataMember]
		public string ItemName { get { return _ItemName; } set { _ItemName = value; } }
		/// <summary>
		/// The setter stores free text as given, with no length or format limit applied here.
		/// </summary>
		string _Precautions = string.Empty;
		[DataMember]
		public string Precautions { get { return _Precautions; } set { _Precautions = value; } }
		string _DateCategory = string.Empty;
		[DataMember]
		public string DateCategory { get { return _DateCategory; } set { _DateCategory = value; } }
		string _OpenType = string.Empty;
		[DataMember]
		public string OpenType { get { return _OpenType; } set { _OpenType = value; } }
		string _Remark = string.Empty;
		[DataMember]
		public string Remark { get { return _Remark; } set { _Remark = value; } }
		/// <summary>
		/// CreatedDate is independent of LogDate and last_modified. Setting one never moves the
		/// others.
		/// </summary>
		DateTime _CreatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime CreatedDate { get { return _CreatedDate; } set { _CreatedDate = value; } }
		string _CreatorName = string.Empty;
		[DataMember]
		public string CreatorName { get { return _CreatorName; } set { _CreatorName = value; } }
		/// <summary>
		/// Kept apart from CreatorName, and the two are never synchronised, so callers must fill
		/// both when both matter.
		/// </summary>
		string _cjrid = string.Empty;
		[DataMember]
		public string cjrid { get { return _cjrid; } set { _cjrid = value; } }
		string _UnitId = string.Empty;
		[DataMember]
        public string UnitId { get { return _UnitId; } set { _UnitId = value; } }
		/// <summary>
		/// RecordState is a byte, so only 0–255 fit, and an int must be cast before assignment. A
		/// new instance starts at eroStandComm.DefaultValue.DefaultValueForByte.
		/// </summary>
		byte _RecordState = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
        public byte RecordState { get { return _RecordState; } set { _RecordState = value; } }
		/// <summary>
		/// No setter in the class stamps this value, so it changes only when a caller assigns it.
		/// </summary>
		DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
}
//预约检查明细表
[DataContract]
public class AppointmentDetail
{
		/// <summary>
		/// Unlike AppointmentRecord3, the contract carries no Name here, so the contract name is
		/// the class name. Renaming the class changes what is serialized.
		/// </summary>
		public AppointmentDetail ()
		{
		}
		string _LogId = string.Empty;
		[DataMember]
        public string LogId { get { return _LogId; } set { _LogId = value; } }
		string _OperatorId = string.Empty;
		[DataMember]
        public string OperatorId { get { return _OperatorId; } set { _OperatorId = value; } }
		string _OperatorName = string.Empty;
		[DataMember]
        public string OperatorName { get { return _OperatorName; } set { _OperatorName = value; } }
		DateTime _LogDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime LogDate { get { return _LogDate; } set { _LogDate = value; } }
		string _status = string.Empty;
		[DataMember]
        public string status { get { return _status; } set { _status = value; } }
		string _LogRemark = string.Empty;
		[DataMember]
        public string LogRemark { get { return _LogRemark; } set { _LogRemark = value; } }
		string _UserId = string.Empty;
		[DataMember]
        public string UserId { get { return _UserId; } set { _UserId = value; } }
		string _DetailId = string.Empty;
		[DataMember]
        public string DetailId { get { return _DetailId; } set { _DetailId = value; } }
		/// <summary>
		/// A detail row names its parent only through this string. The class does not enforce that
		/// the value matches an AppointmentRecord3.ExamId.
		/// </summary>
		string _ExamId = string.Empty;
		[DataMember]
        public string ExamId { get { return _ExamId; } set { _ExamId = value; } }
		/// <summary>
		/// AppointmentDate and the yysd_begin/yysd_end pair are separate values. Nothing checks
		/// that begin precedes end or that both fall on AppointmentDate.
		/// </summary>
		DateTime _AppointmentDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime AppointmentDate { get { return _AppointmentDate; } set { _AppointmentDate = value; } }
		DateTime _yysd_begin = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime yysd_begin { get { return _yysd_begin; } set { _yysd_begin = value; } }
		DateTime _yysd_end = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime yysd_end { get { return _yysd_end; } set { _yysd_end = value; } }
		string _DepartmentId = string.Empty;
		[DataMember]
        public string DepartmentId { get { return _DepartmentId; } set { _DepartmentId = value; } }
		string _DepartmentName = string.Empty;
		[DataMember]
        public string DepartmentName { get { return _DepartmentName; } set { _DepartmentName = value; } }
		string _ExamLocation = string.Empty;
		[DataMember]
        public string ExamLocation { get { return _ExamLocation; } set { _ExamLocation = value; } }
		/// <summary>
		/// Starts at eroStandComm.DefaultValue.DefaultValueForInt. Negative or very large counts
		/// are accepted as given.
		/// </summary>
		int _PersonCount = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
        public int PersonCount { get { return _PersonCount; } set { _PersonCount = value; } }
		/// <summary>
		/// Booked is a plain flag. It does not follow PersonCount and is not set when a check-in is
		/// recorded.
		/// </summary>
		bool _Booked = false;
		[DataMember]
        public bool Booked { get { return _Booked; } set { _Booked = value; } }
		/// <summary>
		/// The check-in members of a detail row are filled independently. A CheckInTime can be set
		/// while CheckInPerson is still empty.
		/// </summary>
		DateTime _CheckInTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime CheckInTime { get { return _CheckInTime; } set { _CheckInTime = value; } }
		string _CheckInPerson = string.Empty;
		[DataMember]
        public string CheckInPerson { get { return _CheckInPerson; } set { _CheckInPerson = value; } }
		string _CheckInPersonId = string.Empty;
		[DataMember]
        public string CheckInPersonId { get { return _CheckInPersonId; } set { _CheckInPersonId = value; } }
		string _CheckInNote = string.Empty;
		[DataMember]
        public string CheckInNote { get { return _CheckInNote; } set { _CheckInNote = value; } }
		string _UnitId = string.Empty;
		[DataMember]
        public string UnitId { get { return _UnitId; } set { _UnitId = value; } }
		byte _RecordState = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
        public byte RecordState { get { return _RecordState; } set { _RecordState = value; } }
		DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
}
//预约.用签到
[DataContract]
public class AppointmentCheckIn
{
		/// <summary>
		/// The contract name comes from the class name, because the attribute sets no Name.
		/// </summary>
		public AppointmentCheckIn ()
		{
		}
		string _LogId = string.Empty;
		[DataMember]
        public string LogId { get { return _LogId; } set { _LogId = value; } }
		string _OperatorId = string.Empty;
		[DataMember]
        public string OperatorId { get { return _OperatorId; } set { _OperatorId = value; } }
		string _OperatorName = string.Empty;
		[DataMember]
        public string OperatorName { get { return _OperatorName; } set { _OperatorName = value; } }
		DateTime _LogDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime LogDate { get { return _LogDate; } set { _LogDate = value; } }
		string _status = string.Empty;
		[DataMember]
        public string status { get { return _status; } set { _status = value; } }
		string _LogRemark = string.Empty;
		[DataMember]
        public string LogRemark { get { return _LogRemark; } set { _LogRemark = value; } }
		string _UserId = string.Empty;
		[DataMember]
        public string UserId { get { return _UserId; } set { _UserId = value; } }
		/// <summary>
		/// AppointmentId and DetailId are both plain strings. Either may be empty, and no member
		/// here resolves them to records.
		/// </summary>
		string _AppointmentId = string.Empty;
		[DataMember]
        public string AppointmentId { get { return _AppointmentId; } set { _AppointmentId = value; } }
		string _DetailId = string.Empty;
		[DataMember]
        public string DetailId { get { return _DetailId; } set { _DetailId = value; } }
		/// <summary>
		/// AppointmentType is free text and is not checked against any fixed set of values.
		/// </summary>
		string _AppointmentType = string.Empty;
		[DataMember]
        public string AppointmentType { get { return _AppointmentType; } set { _AppointmentType = value; } }
		/// <summary>
		/// The lowercase names openid, patientid, patientno and patientname are wire names as
		/// written. Changing their case changes the contract.
		/// </summary>
		string _openid = string.Empty;
		[DataMember]
        public string openid { get { return _openid; } set { _openid = value; } }
		string _patientid = string.Empty;
		[DataMember]
        public string patientid { get { return _patientid; } set { _patientid = value; } }
		string _patientno = string.Empty;
		[DataMember]
        public string patientno { get { return _patientno; } set { _patientno = value; } }
		string _patientname = string.Empty;
		[DataMember]
        public string patientname { get { return _patientname; } set { _patientname = value; } }
		string _RemarkText = string.Empty;
		[DataMember]
        public string RemarkText { get { return _RemarkText; } set { _RemarkText = value; } }
		/// <summary>
		/// Setting Cancelled to true does not fill CancelTime or CancelReason. A cancelled record
		/// keeps the default date until a caller sets it.
		/// </summary>
		bool _Cancelled = false;
		[DataMember]
        public bool Cancelled { get { return _Cancelled; } set { _Cancelled = value; } }
		DateTime _CancelTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime CancelTime { get { return _CancelTime; } set { _CancelTime = value; } }
		string _CancelReason = string.Empty;
		[DataMember]
        public string CancelReason { get { return _CancelReason; } set { _CancelReason = value; } }
		/// <summary>
		/// CheckedIn and Cancelled are independent flags, so both can be true at once. Any rule
		/// between them lives in calling code.
		/// </summary>
		bool _CheckedIn = false;
		[DataMember]
        public bool CheckedIn { get { return _CheckedIn; } set { _CheckedIn = value; } }
		/// <summary>
		/// As with CancelTime, this date is not stamped when CheckedIn is set.
		/// </summary>
		DateTime _CheckInTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime CheckInTime { get { return _CheckInTime; } set { _CheckInTime = value; } }
		string _UnitId = string.Empty;
		[DataMember]
        public string UnitId { get { return _UnitId; } set { _UnitId = value; } }
		byte _RecordState = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
        public byte RecordState { get { return _RecordState; } set { _RecordState = value; } }
		DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
}
//医师电子签名档案类
[DataContract]
public class rz_sj_sign_img
{
		/// <summary>
		/// The contract name is the class name as written, including its lowercase and underscores.
		/// </summary>
		public rz_sj_sign_img ()
		{
		}
		string _LogId = string.Empty;
		[DataMember]
        public string LogId { get { return _LogId; } set { _LogId = value; } }
		string _OperatorId = string.Empty;
		[DataMember]
        public string OperatorId { get { return _OperatorId; } set { _OperatorId = value; } }
		string _OperatorName = string.Empty;
		[DataMember]
        public string OperatorName { get { return _OperatorName; } set { _OperatorName = value; } }
		DateTime _LogDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime LogDate { get { return _LogDate; } set { _LogDate = value; } }
		string _status = string.Empty;
		[DataMember]
        public string status { get { return _status; } set { _status = value; } }
		string _LogRemark = string.Empty;
		[DataMember]
        public string LogRemark { get { return _LogRemark; } set { _LogRemark = value; } }
		string _UserId = string.Empty;
		[DataMember]
        public string UserId { get { return _UserId; } set { _UserId = value; } }
		/// <summary>
		/// signid and signgroupid are separate strings, and neither is derived from LogId.
		/// </summary>
		string _signid = string.Empty;
		[DataMember]
        public string signid { get { return _signid; } set { _signid = value; } }
		string _signgroupid = string.Empty;
		[DataMember]
        public string signgroupid { get { return _signgroupid; } set { _signgroupid = value; } }
		/// <summary>
		/// The setter takes any value. Empty means unset, since the field starts as string.Empty.
		/// </summary>
		string _GridId = string.Empty;
		[DataMember]
        public string GridId { get { return _GridId; } set { _GridId = value; } }
		string _ArchiveId = string.Empty;
		[DataMember]
        public string ArchiveId { get { return _ArchiveId; } set { _ArchiveId = value; } }
		/// <summary>
		/// ImageType and ImageUrl are independent. Nothing checks that the type matches the content
		/// at the URL.
		/// </summary>
		string _ImageType = string.Empty;
		[DataMember]
        public string ImageType { get { return _ImageType; } set { _ImageType = value; } }
		string _ServiceCode = string.Empty;
		[DataMember]
        public string ServiceCode { get { return _ServiceCode; } set { _ServiceCode = value; } }
		string _ServiceName = string.Empty;
		[DataMember]
        public string ServiceName { get { return _ServiceName; } set { _ServiceName = value; } }
		string _ServiceDeptId = string.Empty;
		[DataMember]
        public string ServiceDeptId { get { return _ServiceDeptId; } set { _ServiceDeptId = value; } }
		string _ServiceDeptName = string.Empty;
		[DataMember]
        public string ServiceDeptName { get { return _ServiceDeptName; } set { _ServiceDeptName = value; } }
		/// <summary>
		/// The service date starts at the shared null-date constant, like every other date here.
		/// </summary>
		DateTime _ServiceDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime ServiceDate { get { return _ServiceDate; } set { _ServiceDate = value; } }
		string _CreatorName = string.Empty;
		[DataMember]
        public string CreatorName { get { return _CreatorName; } set { _CreatorName = value; } }
		/// <summary>
		/// Paired with CreatorName as in AppointmentRecord3, and likewise never synchronised with
		/// it.
		/// </summary>
		string _cjrid = string.Empty;
		[DataMember]
        public string cjrid { get { return _cjrid; } set { _cjrid = value; } }
		/// <summary>
		/// PrintSheet and dybid are kept as given, with no lookup or validation.
		/// </summary>
		string _PrintSheet = string.Empty;
		[DataMember]
        public string PrintSheet { get { return _PrintSheet; } set { _PrintSheet = value; } }
		string _dybid = string.Empty;
		[DataMember]
        public string dybid { get { return _dybid; } set { _dybid = value; } }
		/// <summary>
		/// The URL is stored as plain text. It is not parsed or checked, so relative, absolute or
		/// empty values are all accepted.
		/// </summary>
		string _ImageUrl = string.Empty;
		[DataMember]
        public string ImageUrl { get { return _ImageUrl; } set { _ImageUrl = value; } }
		string _ImageDescription = string.Empty;
		[DataMember]
        public string ImageDescription { get { return _ImageDescription; } set { _ImageDescription = value; } }
		string _UnitId = string.Empty;
		[DataMember]
        public string UnitId { get { return _UnitId; } set { _UnitId = value; } }
		/// <summary>
		/// The same byte range and default apply as for RecordState in the other classes.
		/// </summary>
		byte _RecordState = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
        public byte RecordState { get { return _RecordState; } set { _RecordState = value; } }
		DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
}
//微信用户绑定类
[DataContract]
public class rz_sj_wx_userBind
{
		/// <summary>
		/// The contract name is the class name. Its members carry no Order, so the serializer
		/// writes them in alphabetical order, not in the order declared.
		/// </summary>
		public rz_sj_wx_userBind ()
		{
		}
		string _LogId = string.Empty;
		[DataMember]
        public string LogId { get { return _LogId; } set { _LogId = value; } }
		string _OperatorId = string.Empty;
		[DataMember]
        public string OperatorId { get { return _OperatorId; } set { _OperatorId = value; } }
		string _OperatorName = string.Empty;
		[DataMember]
        public string OperatorName { get { return _OperatorName; } set { _OperatorName = value; } }
		DateTime _LogDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime LogDate { get { return _LogDate; } set { _LogDate = value; } }
		string _status = string.Empty;
		[DataMember]
        public string status { get { return _status; } set { _status = value; } }
		string _LogRemark = string.Empty;
		[DataMember]
        public string LogRemark { get { return _LogRemark; } set { _LogRemark = value; } }
		/// <summary>
		/// UserId and userid are two distinct members whose names differ only by case. Contract
		/// member names are case-sensitive, so both serialize. Renaming either to match the other
		/// would make the contract invalid.
		/// </summary>
		string _UserId = string.Empty;
		[DataMember]
        public string UserId { get { return _UserId; } set { _UserId = value; } }
		string _userid = string.Empty;
		[DataMember]
        public string userid { get { return _userid; } set { _userid = value; } }
		/// <summary>
		/// DataId is a plain string and is not derived from any other member.
		/// </summary>
		string _DataId = string.Empty;
		[DataMember]
        public string DataId { get { return _DataId; } set { _DataId = value; } }
		/// <summary>
		/// Each card has a bool state flag and a string number. Setting the number does not set the
		/// flag, and clearing the flag leaves the number in place.
		/// </summary>
		bool _emcardstate = false;
		[DataMember]
        public bool emcardstate { get { return _emcardstate; } set { _emcardstate = value; } }
		string _emcard = string.Empty;
		[DataMember]
        public string emcard { get { return _emcard; } set { _emcard = value; } }
		/// <summary>
		/// The visit card pair follows the same rule: flag and value are set separately.
		/// </summary>
		bool _visitcardstate = false;
		[DataMember]
        public bool visitcardstate { get { return _visitcardstate; } set { _visitcardstate = value; } }
		string _visitcard = string.Empty;
		[DataMember]
        public string visitcard { get { return _visitcard; } set { _visitcard = value; } }
		/// <summary>
		/// The health card pair also keeps its flag and value apart.
		/// </summary>
		bool _healthcardstate = false;
		[DataMember]
        public bool healthcardstate { get { return _healthcardstate; } set { _healthcardstate = value; } }
		string _healthcard = string.Empty;
		[DataMember]
        public string healthcard { get { return _healthcard; } set { _healthcard = value; } }
		/// <summary>
		/// hospitalId and hospitalName are stored separately and are not kept in step.
		/// </summary>
		string _hospitalId = string.Empty;
		[DataMember]
        public string hospitalId { get { return _hospitalId; } set { _hospitalId = value; } }
		string _hospitalName = string.Empty;
		[DataMember]
        public string hospitalName { get { return _hospitalName; } set { _hospitalName = value; } }
		/// <summary>
		/// patientid is a plain string, with no check that it names a known patient.
		/// </summary>
		string _patientid = string.Empty;
		[DataMember]
        public string patientid { get { return _patientid; } set { _patientid = value; } }
		/// <summary>
		/// bindtime starts at the shared null-date constant and is not set when a card value is
		/// assigned.
		/// </summary>
		DateTime _bindtime = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime bindtime { get { return _bindtime; } set { _bindtime = value; } }
		/// <summary>
		/// defaultcard is per instance. Nothing here stops several bindings for one user from all
		/// being marked default.
		/// </summary>
		bool _defaultcard = false;
		[DataMember]
        public bool defaultcard { get { return _defaultcard; } set { _defaultcard = value; } }
		/// <summary>
		/// The same byte range and default apply as for RecordState in the other classes.
		/// </summary>
		byte _RecordState = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
        public byte RecordState { get { return _RecordState; } set { _RecordState = value; } }
		/// <summary>
		/// As elsewhere, this is only updated by explicit assignment.
		/// </summary>
		DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
}
}
