/*
 * Holds one referral record as a flat data contract for DataContractSerializer. Each private field
 * backs one public [DataMember] property with a plain getter and setter, so the object is a set of
 * values that callers and serialization copy in and out. Strings start empty, dates start at the
 * shared null-date default, bytes and decimals start at their shared defaults, and flags start
 * false. Nothing here checks that dates are in order, that codes are valid or that related fields
 * agree, and every value is kept exactly as set.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// The contract name is ReferralRecord2, not the class name, so serialized data carries
	/// ReferralRecord2. Renaming the class leaves that wire name unchanged, but changing this Name
	/// breaks exchange with data already written. With no Namespace set, the contract namespace is
	/// derived from the CLR namespace Database.
	/// </summary>
	[DataContract(Name = "ReferralRecord2")]
	public class ReferralRecord4
	{
		/// <summary>
		/// Starts empty; nothing here generates or checks this identifier, so two instances can
		/// hold the same value or an empty one.
		/// </summary>
		private string _ReferralId = string.Empty;
		private string _PatientName = string.Empty;
		/// <summary>
		/// Age is a byte and holds only whole numbers from 0 to 255. Converting from int in
		/// unchecked code wraps, e.g. (byte)300 gives 44, while Convert.ToByte(300) throws
		/// OverflowException.
		/// </summary>
		private byte _Age = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _ContactPhone = string.Empty;
		/// <summary>
		/// The registered, home and work locations each keep an area id and an area name side by
		/// side. Each pair is stored independently, so setting an id does not update its matching
		/// name.
		/// </summary>
		private string _RegisteredAreaId = string.Empty;
		private string _RegisteredAreaName = string.Empty;
		private string _RegisteredAddress = string.Empty;
		private string _HomeAreaId = string.Empty;
		private string _HomeAreaName = string.Empty;
		private string _HomeAddress = string.Empty;
		private string _WorkAreaId = string.Empty;
		private string _WorkAreaName = string.Empty;
		private string _WorkUnitId = string.Empty;
		private string _WorkUnitName = string.Empty;
		/// <summary>
		/// The opinion, appointment and diagnosis dates all start at the shared null-date default,
		/// and no order between them is enforced.
		/// </summary>
		private DateTime _OpinionDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private DateTime _AppointmentDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private DateTime _DiagnosisDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _DiagnosisCode = string.Empty;
		/// <summary>
		/// A byte code stored next to the string DiagnosisCode; this class gives it no meaning and
		/// accepts any value from 0 to 255.
		/// </summary>
		private byte _DiagnosisCodeType = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _DiagnosisHospitalId = string.Empty;
		private string _DiagnosisHospitalName = string.Empty;
		private string _DoctorId = string.Empty;
		private string _DoctorName = string.Empty;
		/// <summary>
		/// The three weights are decimal, so a value such as 3.25 is stored exactly without binary
		/// rounding. WeightFinal is not computed from WeightDemand or WeightMeasured here, so it
		/// must be set on its own.
		/// </summary>
		private decimal _WeightDemand = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _WeightMeasured = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private decimal _WeightFinal = eroStandComm.DefaultValue.DefaultValueForDecimal;
		private string _ReferralHospitalName = string.Empty;
		/// <summary>
		/// Defaults to false, so a record built without setting it reads as not eligible.
		/// </summary>
		private bool _PublicServiceEligible = false;
		/// <summary>
		/// A byte counter that tops out at 255; ReferralCount++ in unchecked code turns 255 into 0.
		/// </summary>
		private byte _ReferralCount = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The return stage and the two follow-up stages share one pattern: a date, a doctor code
		/// string and a byte doctor type. The follow-up stages also add a byte result code.
		/// </summary>
		private DateTime _ReturnDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _ReturnDoctorCode = string.Empty;
		private byte _ReturnDoctorType = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _FirstFollowUpDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _FirstFollowUpDoctorCode = string.Empty;
		private byte _FirstFollowUpDoctorType = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// This follow-up code is a byte, while ReferralRecordEntry.FirstFollowUpCode is a string,
		/// so copying between them needs a conversion. For example, byte.Parse("12") gives 12, and
		/// a code above 255 or one with letters throws.
		/// </summary>
		private byte _FirstFollowUpCode = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _SecondFollowUpDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _SecondFollowUpDoctorCode = string.Empty;
		private byte _SecondFollowUpDoctorType = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _SecondFollowUpCode = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The destination keeps ids and display names separately: DestinationHospital holds the
		/// name that pairs with DestinationHospitalId.
		/// </summary>
		private string _DestinationAreaId = string.Empty;
		private string _DestinationAreaName = string.Empty;
		private string _DestinationHospitalId = string.Empty;
		private string _DestinationHospital = string.Empty;
		/// <summary>
		/// The send date, sender code, byte sender type and free-text send method are independent
		/// fields, and none of them is derived from the others.
		/// </summary>
		private DateTime _SendDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _SenderCode = string.Empty;
		private byte _SenderType = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _SendMethod = string.Empty;
		private string _ReportingInstitution = string.Empty;
		private string _Reporter = string.Empty;
		private DateTime _ReportDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _UnitId = string.Empty;
		/// <summary>
		/// IsReviewed is separate from ReviewDate, ReviewerId, ReviewerName and ReviewComment, and
		/// setting one does not set the others. A record can therefore be flagged as reviewed while
		/// ReviewDate still holds the null-date default.
		/// </summary>
		private bool _IsReviewed = false;
		private DateTime _ReviewDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _ReviewerId = string.Empty;
		private string _ReviewerName = string.Empty;
		private string _ReviewComment = string.Empty;
		/// <summary>
		/// Status is a single byte with no named values in this class, so any value from 0 to 255
		/// is accepted.
		/// </summary>
		private byte _Status = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The created, updated and deleted groups each hold a date, an id and a name. Unlike
		/// T_HisUserLink, this class has no IsDeleted flag, so these deleted-date, id and name
		/// fields are the only members that describe deletion.
		/// </summary>
		private DateTime _CreatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _CreatedById = string.Empty;
		private string _CreatedByName = string.Empty;
		private DateTime _UpdatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _UpdatedById = string.Empty;
		private string _UpdatedByName = string.Empty;
		private DateTime _DeletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _DeletedById = string.Empty;
		private string _DeletedByName = string.Empty;
		/// <summary>
		/// The lower-case name is also the serialized member name. Under ordinal member ordering,
		/// it is written after every member whose name starts with an upper-case letter.
		/// </summary>
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// DataContractSerializer does not call this constructor or run the field initializers when
		/// it deserializes, so any member missing from the payload comes back null or default
		/// instead of empty or the null-date default.
		/// </summary>
		public ReferralRecord4()
		{}

		[DataMember]
		public string ReferralId
		{
			get{ return _ReferralId;}
			set{ _ReferralId = value;}
		}
		[DataMember]
		public string PatientName
		{
			get{ return _PatientName;}
			set{ _PatientName = value;}
		}
		[DataMember]
		public byte Age
		{
			get{ return _Age;}
			set{ _Age = value;}
		}
		[DataMember]
		public string ContactPhone
		{
			get{ return _ContactPhone;}
			set{ _ContactPhone = value;}
		}
		[DataMember]
		public string RegisteredAreaId
		{
			get{ return _RegisteredAreaId;}
			set{ _RegisteredAreaId = value;}
		}
		[DataMember]
		public string RegisteredAreaName
		{
			get{ return _RegisteredAreaName;}
			set{ _RegisteredAreaName = value;}
		}
		[DataMember]
		public string RegisteredAddress
		{
			get{ return _RegisteredAddress;}
			set{ _RegisteredAddress = value;}
		}
		[DataMember]
		public string HomeAreaId
		{
			get{ return _HomeAreaId;}
			set{ _HomeAreaId = value;}
		}
		[DataMember]
		public string HomeAreaName
		{
			get{ return _HomeAreaName;}
			set{ _HomeAreaName = value;}
		}
		[DataMember]
		public string HomeAddress
		{
			get{ return _HomeAddress;}
			set{ _HomeAddress = value;}
		}
		[DataMember]
		public string WorkAreaId
		{
			get{ return _WorkAreaId;}
			set{ _WorkAreaId = value;}
		}
		[DataMember]
		public string WorkAreaName
		{
			get{ return _WorkAreaName;}
			set{ _WorkAreaName = value;}
		}
		[DataMember]
		public string WorkUnitId
		{
			get{ return _WorkUnitId;}
			set{ _WorkUnitId = value;}
		}
		[DataMember]
		public string WorkUnitName
		{
			get{ return _WorkUnitName;}
			set{ _WorkUnitName = value;}
		}
		[DataMember]
		public DateTime OpinionDate
		{
			get{ return _OpinionDate;}
			set{ _OpinionDate = value;}
		}
		[DataMember]
		public DateTime AppointmentDate
		{
			get{ return _AppointmentDate;}
			set{ _AppointmentDate = value;}
		}
		[DataMember]
		public DateTime DiagnosisDate
		{
			get{ return _DiagnosisDate;}
			set{ _DiagnosisDate = value;}
		}
		[DataMember]
		public string DiagnosisCode
		{
			get{ return _DiagnosisCode;}
			set{ _DiagnosisCode = value;}
		}
		[DataMember]
		public byte DiagnosisCodeType
		{
			get{ return _DiagnosisCodeType;}
			set{ _DiagnosisCodeType = value;}
		}
		[DataMember]
		public string DiagnosisHospitalId
		{
			get{ return _DiagnosisHospitalId;}
			set{ _DiagnosisHospitalId = value;}
		}
		[DataMember]
		public string DiagnosisHospitalName
		{
			get{ return _DiagnosisHospitalName;}
			set{ _DiagnosisHospitalName = value;}
		}
		[DataMember]
		public string DoctorId
		{
			get{ return _DoctorId;}
			set{ _DoctorId = value;}
		}
		[DataMember]
		public string DoctorName
		{
			get{ return _DoctorName;}
			set{ _DoctorName = value;}
		}
		[DataMember]
		public decimal WeightDemand
		{
			get{ return _WeightDemand;}
			set{ _WeightDemand = value;}
		}
		[DataMember]
		public decimal WeightMeasured
		{
			get{ return _WeightMeasured;}
			set{ _WeightMeasured = value;}
		}
		[DataMember]
		public decimal WeightFinal
		{
			get{ return _WeightFinal;}
			set{ _WeightFinal = value;}
		}
		[DataMember]
		public string ReferralHospitalName
		{
			get{ return _ReferralHospitalName;}
			set{ _ReferralHospitalName = value;}
		}
		[DataMember]
		public bool PublicServiceEligible
		{
			get{ return _PublicServiceEligible;}
			set{ _PublicServiceEligible = value;}
		}
		[DataMember]
		public byte ReferralCount
		{
			get{ return _ReferralCount;}
			set{ _ReferralCount = value;}
		}
		[DataMember]
		public DateTime ReturnDate
		{
			get{ return _ReturnDate;}
			set{ _ReturnDate = value;}
		}
		[DataMember]
		public string ReturnDoctorCode
		{
			get{ return _ReturnDoctorCode;}
			set{ _ReturnDoctorCode = value;}
		}
		[DataMember]
		public byte ReturnDoctorType
		{
			get{ return _ReturnDoctorType;}
			set{ _ReturnDoctorType = value;}
		}
		[DataMember]
		public DateTime FirstFollowUpDate
		{
			get{ return _FirstFollowUpDate;}
			set{ _FirstFollowUpDate = value;}
		}
		[DataMember]
		public string FirstFollowUpDoctorCode
		{
			get{ return _FirstFollowUpDoctorCode;}
			set{ _FirstFollowUpDoctorCode = value;}
		}
		[DataMember]
		public byte FirstFollowUpDoctorType
		{
			get{ return _FirstFollowUpDoctorType;}
			set{ _FirstFollowUpDoctorType = value;}
		}
		[DataMember]
		public byte FirstFollowUpCode
		{
			get{ return _FirstFollowUpCode;}
			set{ _FirstFollowUpCode = value;}
		}
		[DataMember]
		public DateTime SecondFollowUpDate
		{
			get{ return _SecondFollowUpDate;}
			set{ _SecondFollowUpDate = value;}
		}
		[DataMember]
		public string SecondFollowUpDoctorCode
		{
			get{ return _SecondFollowUpDoctorCode;}
			set{ _SecondFollowUpDoctorCode = value;}
		}
		[DataMember]
		public byte SecondFollowUpDoctorType
		{
			get{ return _SecondFollowUpDoctorType;}
			set{ _SecondFollowUpDoctorType = value;}
		}
		[DataMember]
		public byte SecondFollowUpCode
		{
			get{ return _SecondFollowUpCode;}
			set{ _SecondFollowUpCode = value;}
		}
		[DataMember]
		public string DestinationAreaId
		{
			get{ return _DestinationAreaId;}
			set{ _DestinationAreaId = value;}
		}
		[DataMember]
		public string DestinationAreaName
		{
			get{ return _DestinationAreaName;}
			set{ _DestinationAreaName = value;}
		}
		[DataMember]
		public string DestinationHospitalId
		{
			get{ return _DestinationHospitalId;}
			set{ _DestinationHospitalId = value;}
		}
		[DataMember]
		public string DestinationHospital
		{
			get{ return _DestinationHospital;}
			set{ _DestinationHospital = value;}
		}
		[DataMember]
		public DateTime SendDate
		{
			get{ return _SendDate;}
			set{ _SendDate = value;}
		}
		[DataMember]
		public string SenderCode
		{
			get{ return _SenderCode;}
			set{ _SenderCode = value;}
		}
		[DataMember]
		public byte SenderType
		{
			get{ return _SenderType;}
			set{ _SenderType = value;}
		}
		[DataMember]
		public string SendMethod
		{
			get{ return _SendMethod;}
			set{ _SendMethod = value;}
		}
		[DataMember]
		public string ReportingInstitution
		{
			get{ return _ReportingInstitution;}
			set{ _ReportingInstitution = value;}
		}
		[DataMember]
		public string Reporter
		{
			get{ return _Reporter;}
			set{ _Reporter = value;}
		}
		[DataMember]
		public DateTime ReportDate
		{
			get{ return _ReportDate;}
			set{ _ReportDate = value;}
		}
		[DataMember]
		public string UnitId
		{
			get{ return _UnitId;}
			set{ _UnitId = value;}
		}
		[DataMember]
		public bool IsReviewed
		{
			get{ return _IsReviewed;}
			set{ _IsReviewed = value;}
		}
		[DataMember]
		public DateTime ReviewDate
		{
			get{ return _ReviewDate;}
			set{ _ReviewDate = value;}
		}
		[DataMember]
		public string ReviewerId
		{
			get{ return _ReviewerId;}
			set{ _ReviewerId = value;}
		}
		[DataMember]
		public string ReviewerName
		{
			get{ return _ReviewerName;}
			set{ _ReviewerName = value;}
		}
		[DataMember]
		public string ReviewComment
		{
			get{ return _ReviewComment;}
			set{ _ReviewComment = value;}
		}
		[DataMember]
		public byte Status
		{
			get{ return _Status;}
			set{ _Status = value;}
		}
		[DataMember]
		public DateTime CreatedDate
		{
			get{ return _CreatedDate;}
			set{ _CreatedDate = value;}
		}
		[DataMember]
		public string CreatedById
		{
			get{ return _CreatedById;}
			set{ _CreatedById = value;}
		}
		[DataMember]
		public string CreatedByName
		{
			get{ return _CreatedByName;}
			set{ _CreatedByName = value;}
		}
		[DataMember]
		public DateTime UpdatedDate
		{
			get{ return _UpdatedDate;}
			set{ _UpdatedDate = value;}
		}
		[DataMember]
		public string UpdatedById
		{
			get{ return _UpdatedById;}
			set{ _UpdatedById = value;}
		}
		[DataMember]
		public string UpdatedByName
		{
			get{ return _UpdatedByName;}
			set{ _UpdatedByName = value;}
		}
		[DataMember]
		public DateTime DeletedDate
		{
			get{ return _DeletedDate;}
			set{ _DeletedDate = value;}
		}
		[DataMember]
		public string DeletedById
		{
			get{ return _DeletedById;}
			set{ _DeletedById = value;}
		}
		[DataMember]
		public string DeletedByName
		{
			get{ return _DeletedByName;}
			set{ _DeletedByName = value;}
		}
		/// <summary>
		/// This is kept apart from UpdatedDate; setting either one leaves the other unchanged.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get{ return _last_modified;}
			set{ _last_modified = value;}
		}
	}
}
