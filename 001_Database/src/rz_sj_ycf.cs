/*
 * Defines three serializable record types: a body-condition log, a death report and a
 * physical-measurement log. Each is a flat set of private fields exposed through get/set
 * properties marked [DataMember]. None of the classes has methods or validation, so setters store
 * the value unchanged, getters return it, and any rule about contents is left to callers. All
 * three start with the same LogId, OperatorId, OperatorName, Date, status, LogRemark and UserId
 * members and end with State and last_modified. Fields start at string.Empty or at DefaultValue
 * constants, so a newly constructed object has no null strings until a caller assigns one.
 */
using System;
using System.Data.SqlClient;
using System.Data.OleDb;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	#region BodyConditionLog
	/// <summary>
	/// [DataContract] means only members carrying [DataMember] are serialized; here that is every
	/// public property and none of the private fields. No Name or Order is set, so
	/// DataContractSerializer uses each property name as the element name and writes members in
	/// ordinal alphabetical order. Renaming a property, including the lower-case status and
	/// last_modified, therefore changes the contract that peers see.
	/// </summary>
	[DataContract]
	public class BodyConditionLog
	{
		#region Model
		/// <summary>
		/// Strings start as string.Empty so a new instance can be read or concatenated without null
		/// checks. DataContractSerializer does not run constructors or field initializers when it
		/// materialises a [DataContract] object. A member whose element is missing from incoming
		/// data therefore ends up null, zero or default(T) rather than these initial values.
		/// </summary>
		private string _LogId = string.Empty;
		private string _OperatorId = string.Empty;
		private string _OperatorName = string.Empty;
		/// <summary>
		/// A constructed instance holds DefaultValue.DefaultValueForNullDate here. A deserialized
		/// instance whose payload omits Date holds default(DateTime) instead, which matches only if
		/// that constant equals it, so a test for an unset date should allow for both.
		/// </summary>
		private DateTime _Date = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _LogRemark = string.Empty;
		private string _UserId = string.Empty;
		private string _ReferralId = string.Empty;
		private string _GeneralExamination = string.Empty;
		private string _GeneralOther = string.Empty;
		private string _GeneralType = string.Empty;
		private string _GeneralTotal = string.Empty;
		private string _GeneralCategory = string.Empty;
		private string _GeneralSubItem = string.Empty;
		private string _GeneralMobility = string.Empty;
		private string _GeneralDisability = string.Empty;
		private string _GeneralHospitalization = string.Empty;
		/// <summary>
		/// The two day counts are ints seeded from DefaultValue.DefaultValueForInt. Nothing here
		/// ties them to GeneralHospitalization or GeneralIndividualNote, so a count can be set
		/// while its text is empty, and the reverse.
		/// </summary>
		private int _GeneralHospitalizationDays = DefaultValue.DefaultValueForInt;
		private string _GeneralIndividualNote = string.Empty;
		private int _GeneralIndividualNoteDays = DefaultValue.DefaultValueForInt;
		private string _PhysicalHeartCheck = string.Empty;
		private string _PhysicalLiverCheck = string.Empty;
		private string _PhysicalSpleenCheck = string.Empty;
		private string _PhysicalLungCheck = string.Empty;
		private string _PhysicalChestCheck = string.Empty;
		private string _PhysicalSpineCheck = string.Empty;
		private string _PhysicalSpineSideCheck = string.Empty;
		private string _PhysicalBreathCheck = string.Empty;
		private string _PhysicalSkinCheck = string.Empty;
		private string _PhysicalTongueCheck = string.Empty;
		private string _PhysicalRightEarCheck = string.Empty;
		private string _PhysicalRightToothCheck = string.Empty;
		private string _PhysicalEyeCheck = string.Empty;
		private string _PhysicalRespiratoryCheck = string.Empty;
		private string _PhysicalFinding = string.Empty;
		private string _PhysicalLeftVisionCheck = string.Empty;
		private string _PhysicalRightVisionCheck = string.Empty;
		private string _PhysicalHearingCheck = string.Empty;
		private string _CheckupStomach = string.Empty;
		private string _CheckupMouth = string.Empty;
		private string _CheckupBone = string.Empty;
		private string _CheckupJoint = string.Empty;
		private string _CheckupFlesh = string.Empty;
		private string _CheckupSkinTexture = string.Empty;
		private string _UnitId = string.Empty;
		/// <summary>
		/// State is a byte and holds 0 to 255. Assigning a wider integer needs an explicit cast at
		/// the call site, and an out-of-range value such as 300 wraps to 44 unless the cast runs in
		/// a checked context.
		/// </summary>
		private byte _State = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// No setter in this class touches last_modified. It changes only when a caller assigns it,
		/// so editing other properties leaves the timestamp as it was.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The setter accepts null and replaces the string.Empty start value. Callers reading LogId
		/// after an assignment or a deserialization cannot assume it is non-null.
		/// </summary>
		[DataMember]
		public string LogId
		{
			set{ _LogId=value;}
			get{return _LogId;}
		}
		[DataMember]
		public string OperatorId
		{
			set{ _OperatorId=value;}
			get{return _OperatorId;}
		}
		[DataMember]
		public string OperatorName
		{
			set{ _OperatorName=value;}
			get{return _OperatorName;}
		}
		[DataMember]
		public DateTime Date
		{
			set{ _Date=value;}
			get{return _Date;}
		}
		/// <summary>
		/// The lower-case property name is also the serialized element name. Data-member names are
		/// matched case-sensitively, so changing its casing stops existing payloads from filling
		/// it.
		/// </summary>
		[DataMember]
		public string status
		{
			set{ _status=value;}
			get{return _status;}
		}
		[DataMember]
		public string LogRemark
		{
			set{ _LogRemark=value;}
			get{return _LogRemark;}
		}
		[DataMember]
		public string UserId
		{
			set{ _UserId=value;}
			get{return _UserId;}
		}
		[DataMember]
		public string ReferralId
		{
			set{ _ReferralId=value;}
			get{return _ReferralId;}
		}
		[DataMember]
		public string GeneralExamination
		{
			set{ _GeneralExamination=value;}
			get{return _GeneralExamination;}
		}
		[DataMember]
		public string GeneralOther
		{
			set{ _GeneralOther=value;}
			get{return _GeneralOther;}
		}
		[DataMember]
		public string GeneralType
		{
			set{ _GeneralType=value;}
			get{return _GeneralType;}
		}
		[DataMember]
		public string GeneralTotal
		{
			set{ _GeneralTotal=value;}
			get{return _GeneralTotal;}
		}
		[DataMember]
		public string GeneralCategory
		{
			set{ _GeneralCategory=value;}
			get{return _GeneralCategory;}
		}
		[DataMember]
		public string GeneralSubItem
		{
			set{ _GeneralSubItem=value;}
			get{return _GeneralSubItem;}
		}
		[DataMember]
		public string GeneralMobility
		{
			set{ _GeneralMobility=value;}
			get{return _GeneralMobility;}
		}
		[DataMember]
		public string GeneralDisability
		{
			set{ _GeneralDisability=value;}
			get{return _GeneralDisability;}
		}
		[DataMember]
		public string GeneralHospitalization
		{
			set{ _GeneralHospitalization=value;}
			get{return _GeneralHospitalization;}
		}
		[DataMember]
		public int GeneralHospitalizationDays
		{
			set{ _GeneralHospitalizationDays=value;}
			get{return _GeneralHospitalizationDays;}
		}
		[DataMember]
		public string GeneralIndividualNote
		{
			set{ _GeneralIndividualNote=value;}
			get{return _GeneralIndividualNote;}
		}
		[DataMember]
		public int GeneralIndividualNoteDays
		{
			set{ _GeneralIndividualNoteDays=value;}
			get{return _GeneralIndividualNoteDays;}
		}
		/// <summary>
		/// The Physical*Check members and PhysicalFinding are free text with no enumeration or
		/// format enforced. Paired members such as the left and right vision checks are stored
		/// independently of each other.
		/// </summary>
		[DataMember]
		public string PhysicalHeartCheck
		{
			set{ _PhysicalHeartCheck=value;}
			get{return _PhysicalHeartCheck;}
		}
		[DataMember]
		public string PhysicalLiverCheck
		{
			set{ _PhysicalLiverCheck=value;}
			get{return _PhysicalLiverCheck;}
		}
		[DataMember]
		public string PhysicalSpleenCheck
		{
			set{ _PhysicalSpleenCheck=value;}
			get{return _PhysicalSpleenCheck;}
		}
		[DataMember]
		public string PhysicalLungCheck
		{
			set{ _PhysicalLungCheck=value;}
			get{return _PhysicalLungCheck;}
		}
		[DataMember]
		public string PhysicalChestCheck
		{
			set{ _PhysicalChestCheck=value;}
			get{return _PhysicalChestCheck;}
		}
		[DataMember]
		public string PhysicalSpineCheck
		{
			set{ _PhysicalSpineCheck=value;}
			get{return _PhysicalSpineCheck;}
		}
		[DataMember]
		public string PhysicalSpineSideCheck
		{
			set{ _PhysicalSpineSideCheck=value;}
			get{return _PhysicalSpineSideCheck;}
		}
		[DataMember]
		public string PhysicalBreathCheck
		{
			set{ _PhysicalBreathCheck=value;}
			get{return _PhysicalBreathCheck;}
		}
		[DataMember]
		public string PhysicalSkinCheck
		{
			set{ _PhysicalSkinCheck=value;}
			get{return _PhysicalSkinCheck;}
		}
		[DataMember]
		public string PhysicalTongueCheck
		{
			set{ _PhysicalTongueCheck=value;}
			get{return _PhysicalTongueCheck;}
		}
		[DataMember]
		public string PhysicalRightEarCheck
		{
			set{ _PhysicalRightEarCheck=value;}
			get{return _PhysicalRightEarCheck;}
		}
		[DataMember]
		public string PhysicalRightToothCheck
		{
			set{ _PhysicalRightToothCheck=value;}
			get{return _PhysicalRightToothCheck;}
		}
		[DataMember]
		public string PhysicalEyeCheck
		{
			set{ _PhysicalEyeCheck=value;}
			get{return _PhysicalEyeCheck;}
		}
		[DataMember]
		public string PhysicalRespiratoryCheck
		{
			set{ _PhysicalRespiratoryCheck=value;}
			get{return _PhysicalRespiratoryCheck;}
		}
		[DataMember]
		public string PhysicalFinding
		{
			set{ _PhysicalFinding=value;}
			get{return _PhysicalFinding;}
		}
		[DataMember]
		public string PhysicalLeftVisionCheck
		{
			set{ _PhysicalLeftVisionCheck=value;}
			get{return _PhysicalLeftVisionCheck;}
		}
		[DataMember]
		public string PhysicalRightVisionCheck
		{
			set{ _PhysicalRightVisionCheck=value;}
			get{return _PhysicalRightVisionCheck;}
		}
		[DataMember]
		public string PhysicalHearingCheck
		{
			set{ _PhysicalHearingCheck=value;}
			get{return _PhysicalHearingCheck;}
		}
		/// <summary>
		/// The Checkup* members are further free-text strings. They are serialized alphabetically
		/// among the other members, not as a group.
		/// </summary>
		[DataMember]
		public string CheckupStomach
		{
			set{ _CheckupStomach=value;}
			get{return _CheckupStomach;}
		}
		[DataMember]
		public string CheckupMouth
		{
			set{ _CheckupMouth=value;}
			get{return _CheckupMouth;}
		}
		[DataMember]
		public string CheckupBone
		{
			set{ _CheckupBone=value;}
			get{return _CheckupBone;}
		}
		[DataMember]
		public string CheckupJoint
		{
			set{ _CheckupJoint=value;}
			get{return _CheckupJoint;}
		}
		[DataMember]
		public string CheckupFlesh
		{
			set{ _CheckupFlesh=value;}
			get{return _CheckupFlesh;}
		}
		[DataMember]
		public string CheckupSkinTexture
		{
			set{ _CheckupSkinTexture=value;}
			get{return _CheckupSkinTexture;}
		}
		[DataMember]
		public string UnitId
		{
			set{ _UnitId=value;}
			get{return _UnitId;}
		}
		[DataMember]
		public byte State
		{
			set{ _State=value;}
			get{return _State;}
		}
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		#endregion Model

	}
	#endregion

	#region DeathReportRecord
	/// <summary>
	/// Has the same leading and trailing members as BodyConditionLog but no shared base class. A
	/// change to a common member such as LogId or State has to be repeated in each of the three
	/// classes to keep their contracts aligned.
	/// </summary>
	[DataContract]
	public class DeathReportRecord
	{
		#region Model
		private string _LogId = string.Empty;
		private string _OperatorId = string.Empty;
		private string _OperatorName = string.Empty;
		private DateTime _Date = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _LogRemark = string.Empty;
		private string _UserId = string.Empty;
		private string _ReferralId = string.Empty;
		/// <summary>
		/// These flags start false. A deserialized object whose payload omits one is also false,
		/// because default(bool) matches the initializer.
		/// </summary>
		private bool _IsClosed = false;
		/// <summary>
		/// Number is a string, so leading zeros and non-digit characters are kept, and it sorts as
		/// text rather than numerically.
		/// </summary>
		private string _Number = string.Empty;
		private bool _IsReviewed = false;
		/// <summary>
		/// DeathTime, ReviewTime and RegistrationDate are independent DateTime values. Nothing here
		/// orders them relative to one another.
		/// </summary>
		private DateTime _DeathTime = DefaultValue.DefaultValueForNullDate;
		private string _DeathPlace = string.Empty;
		private DateTime _ReviewTime = DefaultValue.DefaultValueForNullDate;
		private string _ReviewPlace = string.Empty;
		private string _ReviewMethod = string.Empty;
		private bool _ReviewIsFollowUp = false;
		private string _ReviewDoctorName = string.Empty;
		/// <summary>
		/// The four lettered cause strings and DeathDirectCause are separate members. No member
		/// combines or ranks them, so any relation between them is kept by callers.
		/// </summary>
		private string _DeathCauseA = string.Empty;
		private string _DeathCauseB = string.Empty;
		private string _DeathCauseC = string.Empty;
		private string _DeathCauseD = string.Empty;
		private string _DeathDirectCause = string.Empty;
		/// <summary>
		/// sw_syfl_dm and sw_syfl_mc are a pair of separate strings with no link enforced between
		/// them. Their names as written are also their serialized element names.
		/// </summary>
		private string _sw_syfl_dm = string.Empty;
		private string _sw_syfl_mc = string.Empty;
		private DateTime _RegistrationDate = DefaultValue.DefaultValueForNullDate;
		private string _RegistrarName = string.Empty;
		private string _RegistrarId = string.Empty;
		private string _RegistrationReason = string.Empty;
		private string _RegistrationHospitalId = string.Empty;
		/// <summary>
		/// RegistrationRegionId and RegistrationRegionName are stored separately. Setting one does
		/// not update the other, so they can fall out of step.
		/// </summary>
		private string _RegistrationRegionId = string.Empty;
		private string _RegistrationRegionName = string.Empty;
		private string _UnitId = string.Empty;
		private byte _State = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string LogId
		{
			set{ _LogId=value;}
			get{return _LogId;}
		}
		[DataMember]
		public string OperatorId
		{
			set{ _OperatorId=value;}
			get{return _OperatorId;}
		}
		[DataMember]
		public string OperatorName
		{
			set{ _OperatorName=value;}
			get{return _OperatorName;}
		}
		[DataMember]
		public DateTime Date
		{
			set{ _Date=value;}
			get{return _Date;}
		}
		[DataMember]
		public string status
		{
			set{ _status=value;}
			get{return _status;}
		}
		[DataMember]
		public string LogRemark
		{
			set{ _LogRemark=value;}
			get{return _LogRemark;}
		}
		[DataMember]
		public string UserId
		{
			set{ _UserId=value;}
			get{return _UserId;}
		}
		[DataMember]
		public string ReferralId
		{
			set{ _ReferralId=value;}
			get{return _ReferralId;}
		}
		[DataMember]
		public bool IsClosed
		{
			set{ _IsClosed=value;}
			get{return _IsClosed;}
		}
		[DataMember]
		public string Number
		{
			set{ _Number=value;}
			get{return _Number;}
		}
		[DataMember]
		public bool IsReviewed
		{
			set{ _IsReviewed=value;}
			get{return _IsReviewed;}
		}
		[DataMember]
		public DateTime DeathTime
		{
			set{ _DeathTime=value;}
			get{return _DeathTime;}
		}
		[DataMember]
		public string DeathPlace
		{
			set{ _DeathPlace=value;}
			get{return _DeathPlace;}
		}
		[DataMember]
		public DateTime ReviewTime
		{
			set{ _ReviewTime=value;}
			get{return _ReviewTime;}
		}
		[DataMember]
		public string ReviewPlace
		{
			set{ _ReviewPlace=value;}
			get{return _ReviewPlace;}
		}
		[DataMember]
		public string ReviewMethod
		{
			set{ _ReviewMethod=value;}
			get{return _ReviewMethod;}
		}
		[DataMember]
		public bool ReviewIsFollowUp
		{
			set{ _ReviewIsFollowUp=value;}
			get{return _ReviewIsFollowUp;}
		}
		[DataMember]
		public string ReviewDoctorName
		{
			set{ _ReviewDoctorName=value;}
			get{return _ReviewDoctorName;}
		}
		[DataMember]
		public string DeathCauseA
		{
			set{ _DeathCauseA=value;}
			get{return _DeathCauseA;}
		}
		[DataMember]
		public string DeathCauseB
		{
			set{ _DeathCauseB=value;}
			get{return _DeathCauseB;}
		}
		[DataMember]
		public string DeathCauseC
		{
			set{ _DeathCauseC=value;}
			get{return _DeathCauseC;}
		}
		[DataMember]
		public string DeathCauseD
		{
			set{ _DeathCauseD=value;}
			get{return _DeathCauseD;}
		}
		[DataMember]
		public string DeathDirectCause
		{
			set{ _DeathDirectCause=value;}
			get{return _DeathDirectCause;}
		}
		[DataMember]
		public string sw_syfl_dm
		{
			set{ _sw_syfl_dm=value;}
			get{return _sw_syfl_dm;}
		}
		[DataMember]
		public string sw_syfl_mc
		{
			set{ _sw_syfl_mc=value;}
			get{return _sw_syfl_mc;}
		}
		[DataMember]
		public DateTime RegistrationDate
		{
			set{ _RegistrationDate=value;}
			get{return _RegistrationDate;}
		}
		[DataMember]
		public string RegistrarName
		{
			set{ _RegistrarName=value;}
			get{return _RegistrarName;}
		}
		[DataMember]
		public string RegistrarId
		{
			set{ _RegistrarId=value;}
			get{return _RegistrarId;}
		}
		[DataMember]
		public string RegistrationReason
		{
			set{ _RegistrationReason=value;}
			get{return _RegistrationReason;}
		}
		[DataMember]
		public string RegistrationHospitalId
		{
			set{ _RegistrationHospitalId=value;}
			get{return _RegistrationHospitalId;}
		}
		[DataMember]
		public string RegistrationRegionId
		{
			set{ _RegistrationRegionId=value;}
			get{return _RegistrationRegionId;}
		}
		[DataMember]
		public string RegistrationRegionName
		{
			set{ _RegistrationRegionName=value;}
			get{return _RegistrationRegionName;}
		}
		[DataMember]
		public string UnitId
		{
			set{ _UnitId=value;}
			get{return _UnitId;}
		}
		[DataMember]
		public byte State
		{
			set{ _State=value;}
			get{return _State;}
		}
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		#endregion Model

	}
	#endregion

	#region PhysicalMeasurementLog
	/// <summary>
	/// Unlike the other two records, this one has no UnitId; besides LogId it carries MeasureId,
	/// ReferralId and RegistrationId. Numeric readings use decimal, so a value such as 172.5 is
	/// held exactly in base ten rather than approximated as a double would be.
	/// </summary>
	[DataContract]
	public class PhysicalMeasurementLog
	{
		#region Model
		private string _LogId = string.Empty;
		private string _OperatorId = string.Empty;
		private string _OperatorName = string.Empty;
		private DateTime _Date = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _LogRemark = string.Empty;
		private string _UserId = string.Empty;
		private string _MeasureId = string.Empty;
		private string _ReferralId = string.Empty;
		private string _RegistrationId = string.Empty;
		/// <summary>
		/// datatype is a plain string with no fixed set of allowed values.
		/// </summary>
		private string _datatype = string.Empty;
		private DateTime _MeasureDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Readings start at DefaultValue.DefaultValueForDecimal, but a deserialized object missing
		/// a reading holds 0m. An unset reading may therefore show either value.
		/// </summary>
		private decimal _Height = DefaultValue.DefaultValueForDecimal;
		private decimal _Weight = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// BodyMassIndex is stored as supplied, not computed from Height and Weight. With Height
		/// 1.70 and Weight 65, a caller working in metres and kilograms would compute 65 / (1.70 ×
		/// 1.70) ≈ 22.49. This class keeps whatever number is assigned, so the three can disagree.
		/// </summary>
		private decimal _BodyMassIndex = DefaultValue.DefaultValueForDecimal;
		private decimal _FatPercent = DefaultValue.DefaultValueForDecimal;
		private decimal _TargetWeight = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// Systolic and diastolic readings are independent decimals. Nothing compares them, so any
		/// order or range rule between them belongs to callers.
		/// </summary>
		private decimal _SystolicPressure = DefaultValue.DefaultValueForDecimal;
		private decimal _DiastolicPressure = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// HeartRate is an int while the neighbouring readings are decimal. A fractional rate such
		/// as 72.5 cannot be stored; converting a decimal needs an explicit cast, which truncates
		/// it to 72.
		/// </summary>
		private int _HeartRate = DefaultValue.DefaultValueForInt;
		private decimal _Temperature = DefaultValue.DefaultValueForDecimal;
		private string _Finding = string.Empty;
		private string _FindingDescription = string.Empty;
		/// <summary>
		/// Waist and hip are kept separately and there is no ratio member. A waist-to-hip figure,
		/// for example 80 / 100 = 0.8, has to be derived outside this class.
		/// </summary>
		private decimal _WaistMeasure = DefaultValue.DefaultValueForDecimal;
		private decimal _HipMeasure = DefaultValue.DefaultValueForDecimal;
		private string _TongueTexture = string.Empty;
		private string _Pulse = string.Empty;
		private string _ProcessReason = string.Empty;
		/// <summary>
		/// clyyid and clysid are plain strings on either side of ProcessorName. Nothing here links
		/// them to ProcessReason or ProcessorName.
		/// </summary>
		private string _clyyid = string.Empty;
		private string _ProcessorName = string.Empty;
		private string _clysid = string.Empty;
		private byte _State = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string LogId
		{
			set{ _LogId=value;}
			get{return _LogId;}
		}
		[DataMember]
		public string OperatorId
		{
			set{ _OperatorId=value;}
			get{return _OperatorId;}
		}
		[DataMember]
		public string OperatorName
		{
			set{ _OperatorName=value;}
			get{return _OperatorName;}
		}
		[DataMember]
		public DateTime Date
		{
			set{ _Date=value;}
			get{return _Date;}
		}
		[DataMember]
		public string status
		{
			set{ _status=value;}
			get{return _status;}
		}
		[DataMember]
		public string LogRemark
		{
			set{ _LogRemark=value;}
			get{return _LogRemark;}
		}
		[DataMember]
		public string UserId
		{
			set{ _UserId=value;}
			get{return _UserId;}
		}
		[DataMember]
		public string MeasureId
		{
			set{ _MeasureId=value;}
			get{return _MeasureId;}
		}
		[DataMember]
		public string ReferralId
		{
			set{ _ReferralId=value;}
			get{return _ReferralId;}
		}
		[DataMember]
		public string RegistrationId
		{
			set{ _RegistrationId=value;}
			get{return _RegistrationId;}
		}
		[DataMember]
		public string datatype
		{
			set{ _datatype=value;}
			get{return _datatype;}
		}
		[DataMember]
		public DateTime MeasureDate
		{
			set{ _MeasureDate=value;}
			get{return _MeasureDate;}
		}
		[DataMember]
		public decimal Height
		{
			set{ _Height=value;}
			get{return _Height;}
		}
		[DataMember]
		public decimal Weight
		{
			set{ _Weight=value;}
			get{return _Weight;}
		}
		[DataMember]
		public decimal BodyMassIndex
		{
			set{ _BodyMassIndex=value;}
			get{return _BodyMassIndex;}
		}
		[DataMember]
		public decimal FatPercent
		{
			set{ _FatPercent=value;}
			get{return _FatPercent;}
		}
		[DataMember]
		public decimal TargetWeight
		{
			set{ _TargetWeight=value;}
			get{return _TargetWeight;}
		}
		[DataMember]
		public decimal SystolicPressure
		{
			set{ _SystolicPressure=value;}
			get{return _SystolicPressure;}
		}
		[DataMember]
		public decimal DiastolicPressure
		{
			set{ _DiastolicPressure=value;}
			get{return _DiastolicPressure;}
		}
		[DataMember]
		public int HeartRate
		{
			set{ _HeartRate=value;}
			get{return _HeartRate;}
		}
		[DataMember]
		public decimal Temperature
		{
			set{ _Temperature=value;}
			get{return _Temperature;}
		}
		[DataMember]
		public string Finding
		{
			set{ _Finding=value;}
			get{return _Finding;}
		}
		[DataMember]
		public string FindingDescription
		{
			set{ _FindingDescription=value;}
			get{return _FindingDescription;}
		}
		[DataMember]
		public decimal WaistMeasure
		{
			set{ _WaistMeasure=value;}
			get{return _WaistMeasure;}
		}
		[DataMember]
		public decimal HipMeasure
		{
			set{ _HipMeasure=value;}
			get{return _HipMeasure;}
		}
		[DataMember]
		public string TongueTexture
		{
			set{ _TongueTexture=value;}
			get{return _TongueTexture;}
		}
		[DataMember]
		public string Pulse
		{
			set{ _Pulse=value;}
			get{return _Pulse;}
		}
		[DataMember]
		public string ProcessReason
		{
			set{ _ProcessReason=value;}
			get{return _ProcessReason;}
		}
		[DataMember]
		public string clyyid
		{
			set{ _clyyid=value;}
			get{return _clyyid;}
		}
		[DataMember]
		public string ProcessorName
		{
			set{ _ProcessorName=value;}
			get{return _ProcessorName;}
		}
		[DataMember]
		public string clysid
		{
			set{ _clysid=value;}
			get{return _clysid;}
		}
		/// <summary>
		/// State and last_modified carry the same types and names as in the other two records, so
		/// code that reads those two members can treat all three records alike by name.
		/// </summary>
		[DataMember]
		public byte State
		{
			set{ _State=value;}
			get{return _State;}
		}
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		#endregion Model

	}
	#endregion
}
