/*
 * Holds one flat record as a data contract, tied to a user through UserId and to KindergartenId,
 * and covering contact details, district placement, staff and child counts, health and training
 * data, suspension, and create/update/delete audit fields. Every public property is a plain
 * get/set over a private backing field and is marked DataMember, so the data contract serializers
 * carry it under the property's own name. No property reads or changes another, so there is no
 * shared state and no required call order. Fields start at string.Empty, false or the DefaultValue
 * constants, but those initializers run only when the constructor runs.
 */
using System;

using eroStandComm;
using eroStandComm.CommHelper.Local;

using eroStandComm.CommEnum;

namespace Database
{
	/// <summary>
	/// POCO类
	/// 表名:sj_jtet_yey
	/// </summary>
	[System.Runtime.Serialization.DataContract]
	public class sj_jtet_yey
	{
		#region 读写字段

		/// <summary>
		/// 用户id(sj_user_info)
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UserId
		{
			// The setter stores whatever it is given, null included. No property in this class
			// validates, trims or cross-checks its value. DataMember defaults to IsRequired false
			// and EmitDefaultValue true, so every member is written even when it is empty or
			// false, and a reader accepts a payload that omits any member.
			get{ return _UserId;}
			set
			{
				_UserId = value;
			}
		}
		/// <summary>
		/// A freshly constructed object holds string.Empty here. The data contract serializers
		/// create objects without running the constructor or field initializers, so after
		/// deserializing a payload that lacks this member the field is null instead. The same holds
		/// for every initialized field in the class.
		/// </summary>
		private string _UserId =string.Empty;

		/// <summary>
		/// yey_id
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string KindergartenId
		{
			get{ return _KindergartenId;}
			set
			{
				_KindergartenId = value;
			}
		}
		private string _KindergartenId =string.Empty;

		/// <summary>
		/// 部门代码
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UnitCode
		{
			get{ return _UnitCode;}
			set
			{
				_UnitCode = value;
			}
		}
		private string _UnitCode =string.Empty;

		/// <summary>
		/// 部门名称
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Name
		{
			get{ return _Name;}
			set
			{
				_Name = value;
			}
		}
		private string _Name =string.Empty;

		/// <summary>
		/// 年份
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Year
		{
			get{ return _Year;}
			set
			{
				_Year = value;
			}
		}
		private string _Year =string.Empty;

		/// <summary>
		/// No DataMember sets an Order, so DataContractSerializer writes members alphabetically by
		/// name, not in declaration order; Municipality is not written after Year. Renaming any
		/// property changes both its element name and its position in the output, which breaks
		/// readers built against the old name.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Municipality
		{
			get{ return _Municipality;}
			set
			{
				_Municipality = value;
			}
		}
		private string _Municipality =string.Empty;

		/// <summary>
		/// 单位地址
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Address
		{
			get{ return _Address;}
			set
			{
				_Address = value;
			}
		}
		/// <summary>
		/// Address, AltDetailAddress and the district name fields are separate strings. None is
		/// built from the others, so changing one leaves the rest as they were.
		/// </summary>
		private string _Address =string.Empty;

		/// <summary>
		/// 联系电话
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string ContactPhone
		{
			get{ return _ContactPhone;}
			set
			{
				_ContactPhone = value;
			}
		}
		private string _ContactPhone =string.Empty;

		/// <summary>
		/// 联系人
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string ContactPerson
		{
			get{ return _ContactPerson;}
			set
			{
				_ContactPerson = value;
			}
		}
		private string _ContactPerson =string.Empty;

		/// <summary>
		/// A new instance holds DefaultValue.DefaultValueForNullDate here, while a deserialized
		/// instance whose payload omits this member holds default(DateTime), because initializers
		/// are skipped. Both values can therefore mean that the date was never set, and this
		/// applies to every DateTime in the class.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime EstablishedDate
		{
			get{ return _EstablishedDate;}
			set
			{
				_EstablishedDate = value;
			}
		}
		private DateTime _EstablishedDate =DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// 性质
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string OwnershipType
		{
			get{ return _OwnershipType;}
			set
			{
				_OwnershipType = value;
			}
		}
		private string _OwnershipType =string.Empty;

		/// <summary>
		/// MainDistrictId, MainDistrictPath and MainDistrictName are independent strings. Setting
		/// the id does not update the path or the name, so nothing here keeps the three consistent
		/// with each other.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string MainDistrictId
		{
			get{ return _MainDistrictId;}
			set
			{
				_MainDistrictId = value;
			}
		}
		private string _MainDistrictId =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string MainDistrictPath
		{
			get{ return _MainDistrictPath;}
			set
			{
				_MainDistrictPath = value;
			}
		}
		private string _MainDistrictPath =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string MainDistrictName
		{
			get{ return _MainDistrictName;}
			set
			{
				_MainDistrictName = value;
			}
		}
		private string _MainDistrictName =string.Empty;

		/// <summary>
		/// The Alt district trio works the same way as the Main trio and is stored separately from
		/// it. A record may hold either trio, both, or neither.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string AltDistrictId
		{
			get{ return _AltDistrictId;}
			set
			{
				_AltDistrictId = value;
			}
		}
		private string _AltDistrictId =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string AltDistrictPath
		{
			get{ return _AltDistrictPath;}
			set
			{
				_AltDistrictPath = value;
			}
		}
		private string _AltDistrictPath =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string AltDistrictName
		{
			get{ return _AltDistrictName;}
			set
			{
				_AltDistrictName = value;
			}
		}
		private string _AltDistrictName =string.Empty;

		/// <summary>
		/// 明细地址：路、门牌等
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string AltDetailAddress
		{
			get{ return _AltDetailAddress;}
			set
			{
				_AltDetailAddress = value;
			}
		}
		private string _AltDetailAddress =string.Empty;

		/// <summary>
		/// 人数_教师数
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int HeadcountTeachers
		{
			get{ return _HeadcountTeachers;}
			set
			{
				_HeadcountTeachers = value;
			}
		}
		/// <summary>
		/// Starts at DefaultValue.DefaultValueForInt. Counts are not range-checked, so a negative
		/// headcount is stored exactly as it is assigned.
		/// </summary>
		private int _HeadcountTeachers =DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMember]
		public int HeadcountHealthWorkers
		{
			get{ return _HeadcountHealthWorkers;}
			set
			{
				_HeadcountHealthWorkers = value;
			}
		}
		private int _HeadcountHealthWorkers =DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMember]
		public int HeadcountCooks
		{
			get{ return _HeadcountCooks;}
			set
			{
				_HeadcountCooks = value;
			}
		}
		private int _HeadcountCooks =DefaultValue.DefaultValueForInt;

		/// <summary>
		/// IsSuspended, SuspendedDate and SuspendReason are set separately. Setting IsSuspended
		/// back to false leaves the date and the reason as they were.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public bool IsSuspended
		{
			get{ return _IsSuspended;}
			set
			{
				_IsSuspended = value;
			}
		}
		private bool _IsSuspended =false;

		[System.Runtime.Serialization.DataMember]
		public DateTime SuspendedDate
		{
			get{ return _SuspendedDate;}
			set
			{
				_SuspendedDate = value;
			}
		}
		private DateTime _SuspendedDate =DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMember]
		public string SuspendReason
		{
			get{ return _SuspendReason;}
			set
			{
				_SuspendReason = value;
			}
		}
		private string _SuspendReason =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string OrganizationCode
		{
			get{ return _OrganizationCode;}
			set
			{
				_OrganizationCode = value;
			}
		}
		private string _OrganizationCode =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string BusinessRegistrationInfo
		{
			get{ return _BusinessRegistrationInfo;}
			set
			{
				_BusinessRegistrationInfo = value;
			}
		}
		private string _BusinessRegistrationInfo =string.Empty;

		/// <summary>
		/// 状态
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public byte Status
		{
			// A byte, so it holds only values from 0 to 255. The meaning of each value is not
			// defined in this class.
			get{ return _Status;}
			set
			{
				_Status = value;
			}
		}
		private byte _Status =DefaultValue.DefaultValueForByte;

		/// <summary>
		/// 单位id
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string ParentUnitId
		{
			get{ return _ParentUnitId;}
			set
			{
				_ParentUnitId = value;
			}
		}
		/// <summary>
		/// A plain string. Nothing here checks that it refers to an existing record.
		/// </summary>
		private string _ParentUnitId =string.Empty;

		/// <summary>
		/// 创建日期
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime CreatedDate
		{
			get{ return _CreatedDate;}
			set
			{
				_CreatedDate = value;
			}
		}
		private DateTime _CreatedDate =DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// 创建操作员id
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string CreatedByOperatorId
		{
			// Creation and deletion each record an operator id and name, but updates record only a
			// name. This class therefore keeps no id for the operator who updated the record.
			get{ return _CreatedByOperatorId;}
			set
			{
				_CreatedByOperatorId = value;
			}
		}
		private string _CreatedByOperatorId =string.Empty;

		/// <summary>
		/// 创建操作员姓名
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string CreatedByOperatorName
		{
			get{ return _CreatedByOperatorName;}
			set
			{
				_CreatedByOperatorName = value;
			}
		}
		private string _CreatedByOperatorName =string.Empty;

		/// <summary>
		/// 更新日期
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime UpdatedDate
		{
			get{ return _UpdatedDate;}
			set
			{
				_UpdatedDate = value;
			}
		}
		private DateTime _UpdatedDate =DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// 更新操作员姓名
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UpdatedByOperatorName
		{
			get{ return _UpdatedByOperatorName;}
			set
			{
				_UpdatedByOperatorName = value;
			}
		}
		private string _UpdatedByOperatorName =string.Empty;

		/// <summary>
		/// 删除日期
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime DeletedDate
		{
			// Deletion is recorded only as data. Setting DeletedDate or the deleting operator
			// fields does not change Status or any other member.
			get{ return _DeletedDate;}
			set
			{
				_DeletedDate = value;
			}
		}
		private DateTime _DeletedDate =DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// 删除操作员ID
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string DeletedByOperatorId
		{
			get{ return _DeletedByOperatorId;}
			set
			{
				_DeletedByOperatorId = value;
			}
		}
		private string _DeletedByOperatorId =string.Empty;

		/// <summary>
		/// 删除操作员姓名
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string DeletedByOperatorName
		{
			get{ return _DeletedByOperatorName;}
			set
			{
				_DeletedByOperatorName = value;
			}
		}
		private string _DeletedByOperatorName =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string StreetId
		{
			get{ return _StreetId;}
			set
			{
				_StreetId = value;
			}
		}
		private string _StreetId =string.Empty;

		/// <summary>
		/// 最近修改的时间戳（标准字段）
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime last_modified
		{
			// Changes only when it is assigned. Setting other properties leaves last_modified
			// unchanged.
			get{ return _last_modified;}
			set
			{
				_last_modified = value;
			}
		}
		private DateTime _last_modified =DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMember]
		public string Category
		{
			get{ return _Category;}
			set
			{
				_Category = value;
			}
		}
		private string _Category =string.Empty;

		/// <summary>
		/// 拼音码_视图检索用
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string PinyinCode
		{
			// Stored independently of Name, ShortName and FullName. It is not recomputed when any
			// of them changes.
			get{ return _PinyinCode;}
			set
			{
				_PinyinCode = value;
			}
		}
		private string _PinyinCode =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string HealthServiceCenterId
		{
			get{ return _HealthServiceCenterId;}
			set
			{
				_HealthServiceCenterId = value;
			}
		}
		private string _HealthServiceCenterId =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string InfoCenterId
		{
			get{ return _InfoCenterId;}
			set
			{
				_InfoCenterId = value;
			}
		}
		private string _InfoCenterId =string.Empty;

		/// <summary>
		/// 级别
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Level
		{
			get{ return _Level;}
			set
			{
				_Level = value;
			}
		}
		private string _Level =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public bool IsHealthQualified
		{
			get{ return _IsHealthQualified;}
			set
			{
				_IsHealthQualified = value;
			}
		}
		private bool _IsHealthQualified =false;

		[System.Runtime.Serialization.DataMember]
		public string LegalRepresentative
		{
			get{ return _LegalRepresentative;}
			set
			{
				_LegalRepresentative = value;
			}
		}
		private string _LegalRepresentative =string.Empty;

		/// <summary>
		/// Byte counts hold values from 0 to 255. An int needs a cast before it can be assigned
		/// here: in an unchecked context (byte)300 becomes 44, and in a checked context it throws
		/// OverflowException.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public byte DoctorFullTimeCount
		{
			get{ return _DoctorFullTimeCount;}
			set
			{
				_DoctorFullTimeCount = value;
			}
		}
		private byte _DoctorFullTimeCount =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte DoctorPartTimeCount
		{
			get{ return _DoctorPartTimeCount;}
			set
			{
				_DoctorPartTimeCount = value;
			}
		}
		private byte _DoctorPartTimeCount =DefaultValue.DefaultValueForByte;

		/// <summary>
		/// The age-band counts and ChildrenTotal are separate fields, and ChildrenTotal is not
		/// derived from the bands. For example, bands of 10, 12 and 8 leave ChildrenTotal at
		/// whatever value was last assigned, not 30.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int ChildrenAge0To2
		{
			get{ return _ChildrenAge0To2;}
			set
			{
				_ChildrenAge0To2 = value;
			}
		}
		private int _ChildrenAge0To2 =DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMember]
		public int ChildrenAge3To4
		{
			get{ return _ChildrenAge3To4;}
			set
			{
				_ChildrenAge3To4 = value;
			}
		}
		private int _ChildrenAge3To4 =DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMember]
		public int ChildrenAge5To6
		{
			get{ return _ChildrenAge5To6;}
			set
			{
				_ChildrenAge5To6 = value;
			}
		}
		private int _ChildrenAge5To6 =DefaultValue.DefaultValueForInt;

		/// <summary>
		/// A decimal stores a value like 12.5 exactly in base ten, so it round-trips without binary
		/// rounding. No unit or range is enforced.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public decimal HealthRoomArea
		{
			get{ return _HealthRoomArea;}
			set
			{
				_HealthRoomArea = value;
			}
		}
		private decimal _HealthRoomArea =DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMember]
		public bool HasSeparateInfirmary
		{
			get{ return _HasSeparateInfirmary;}
			set
			{
				_HasSeparateInfirmary = value;
			}
		}
		private bool _HasSeparateInfirmary =false;

		[System.Runtime.Serialization.DataMember]
		public byte HealthNoticeCount
		{
			get{ return _HealthNoticeCount;}
			set
			{
				_HealthNoticeCount = value;
			}
		}
		private byte _HealthNoticeCount =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public int SupervisionGrade
		{
			get{ return _SupervisionGrade;}
			set
			{
				_SupervisionGrade = value;
			}
		}
		private int _SupervisionGrade =DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMember]
		public bool IsKeyHealthUnit
		{
			get{ return _IsKeyHealthUnit;}
			set
			{
				_IsKeyHealthUnit = value;
			}
		}
		private bool _IsKeyHealthUnit =false;

		[System.Runtime.Serialization.DataMember]
		public byte HeadcountQualifiedStaff
		{
			get{ return _HeadcountQualifiedStaff;}
			set
			{
				_HeadcountQualifiedStaff = value;
			}
		}
		private byte _HeadcountQualifiedStaff =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte HeadcountChildcare
		{
			get{ return _HeadcountChildcare;}
			set
			{
				_HeadcountChildcare = value;
			}
		}
		private byte _HeadcountChildcare =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte HeadcountNannies
		{
			get{ return _HeadcountNannies;}
			set
			{
				_HeadcountNannies = value;
			}
		}
		private byte _HeadcountNannies =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte HeadcountCleaners
		{
			get{ return _HeadcountCleaners;}
			set
			{
				_HeadcountCleaners = value;
			}
		}
		private byte _HeadcountCleaners =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte HeadcountOther
		{
			get{ return _HeadcountOther;}
			set
			{
				_HeadcountOther = value;
			}
		}
		private byte _HeadcountOther =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte EducationBachelors
		{
			get{ return _EducationBachelors;}
			set
			{
				_EducationBachelors = value;
			}
		}
		private byte _EducationBachelors =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte EducationJuniorCollege
		{
			get{ return _EducationJuniorCollege;}
			set
			{
				_EducationJuniorCollege = value;
			}
		}
		private byte _EducationJuniorCollege =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte EducationHighSchool
		{
			get{ return _EducationHighSchool;}
			set
			{
				_EducationHighSchool = value;
			}
		}
		private byte _EducationHighSchool =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte EducationMiddleSchool
		{
			get{ return _EducationMiddleSchool;}
			set
			{
				_EducationMiddleSchool = value;
			}
		}
		private byte _EducationMiddleSchool =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte NannyFoodSafetyCertified
		{
			get{ return _NannyFoodSafetyCertified;}
			set
			{
				_NannyFoodSafetyCertified = value;
			}
		}
		private byte _NannyFoodSafetyCertified =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte CleanerFoodSafetyCertified
		{
			get{ return _CleanerFoodSafetyCertified;}
			set
			{
				_CleanerFoodSafetyCertified = value;
			}
		}
		private byte _CleanerFoodSafetyCertified =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public int ChildrenTotal
		{
			get{ return _ChildrenTotal;}
			set
			{
				_ChildrenTotal = value;
			}
		}
		private int _ChildrenTotal =DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMember]
		public byte ClassCount
		{
			get{ return _ClassCount;}
			set
			{
				_ClassCount = value;
			}
		}
		private byte _ClassCount =DefaultValue.DefaultValueForByte;

		/// <summary>
		/// Holds whole years only. An average such as 4.6 cannot be stored, so the caller rounds or
		/// truncates it before casting to byte.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public byte AverageAgeYears
		{
			get{ return _AverageAgeYears;}
			set
			{
				_AverageAgeYears = value;
			}
		}
		private byte _AverageAgeYears =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public string DoctorName
		{
			get{ return _DoctorName;}
			set
			{
				_DoctorName = value;
			}
		}
		private string _DoctorName =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string DoctorGender
		{
			get{ return _DoctorGender;}
			set
			{
				_DoctorGender = value;
			}
		}
		private string _DoctorGender =string.Empty;

		/// <summary>
		/// Kept as text, unlike the numeric counts, so any arithmetic needs parsing first. The
		/// default string.Empty does not parse as a number.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string DoctorWorkYears
		{
			get{ return _DoctorWorkYears;}
			set
			{
				_DoctorWorkYears = value;
			}
		}
		private string _DoctorWorkYears =string.Empty;

		/// <summary>
		/// A date kept as a string rather than a DateTime, so no format or validity check is
		/// applied. It can be compared with the DateTime members only after it has been parsed.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string DoctorFoodSafetyTrainingDate
		{
			get{ return _DoctorFoodSafetyTrainingDate;}
			set
			{
				_DoctorFoodSafetyTrainingDate = value;
			}
		}
		private string _DoctorFoodSafetyTrainingDate =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string DoctorTitle
		{
			get{ return _DoctorTitle;}
			set
			{
				_DoctorTitle = value;
			}
		}
		private string _DoctorTitle =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string NurseName
		{
			get{ return _NurseName;}
			set
			{
				_NurseName = value;
			}
		}
		private string _NurseName =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string NurseGender
		{
			get{ return _NurseGender;}
			set
			{
				_NurseGender = value;
			}
		}
		private string _NurseGender =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string NurseWorkYears
		{
			get{ return _NurseWorkYears;}
			set
			{
				_NurseWorkYears = value;
			}
		}
		private string _NurseWorkYears =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string NurseFoodSafetyTrainingDate
		{
			get{ return _NurseFoodSafetyTrainingDate;}
			set
			{
				_NurseFoodSafetyTrainingDate = value;
			}
		}
		private string _NurseFoodSafetyTrainingDate =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string NurseTitle
		{
			get{ return _NurseTitle;}
			set
			{
				_NurseTitle = value;
			}
		}
		private string _NurseTitle =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public bool HasNutritionDailyLog
		{
			get{ return _HasNutritionDailyLog;}
			set
			{
				_HasNutritionDailyLog = value;
			}
		}
		private bool _HasNutritionDailyLog =false;

		[System.Runtime.Serialization.DataMember]
		public bool HasNutritionMenuDisclosure
		{
			get{ return _HasNutritionMenuDisclosure;}
			set
			{
				_HasNutritionMenuDisclosure = value;
			}
		}
		private bool _HasNutritionMenuDisclosure =false;

		/// <summary>
		/// The three doctor training counts, and the three nurse counts below, are separate bytes.
		/// Nothing requires them to add up to DoctorFullTimeCount, DoctorPartTimeCount or any other
		/// total.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public byte DoctorTrainingNotObtained
		{
			get{ return _DoctorTrainingNotObtained;}
			set
			{
				_DoctorTrainingNotObtained = value;
			}
		}
		private byte _DoctorTrainingNotObtained =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte DoctorTrainingObtained
		{
			get{ return _DoctorTrainingObtained;}
			set
			{
				_DoctorTrainingObtained = value;
			}
		}
		private byte _DoctorTrainingObtained =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte DoctorUntrained
		{
			get{ return _DoctorUntrained;}
			set
			{
				_DoctorUntrained = value;
			}
		}
		private byte _DoctorUntrained =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte NurseTrainingNotObtained
		{
			get{ return _NurseTrainingNotObtained;}
			set
			{
				_NurseTrainingNotObtained = value;
			}
		}
		private byte _NurseTrainingNotObtained =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte NurseTrainingObtained
		{
			get{ return _NurseTrainingObtained;}
			set
			{
				_NurseTrainingObtained = value;
			}
		}
		private byte _NurseTrainingObtained =DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMember]
		public byte NurseUntrained
		{
			get{ return _NurseUntrained;}
			set
			{
				_NurseUntrained = value;
			}
		}
		private byte _NurseUntrained =DefaultValue.DefaultValueForByte;

		/// <summary>
		/// InstitutionCategory, Category and MainCategory are unrelated strings in this class.
		/// Setting one does not affect the others.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string InstitutionCategory
		{
			get{ return _InstitutionCategory;}
			set
			{
				_InstitutionCategory = value;
			}
		}
		private string _InstitutionCategory =string.Empty;

		/// <summary>
		/// These extra age bands are declared apart from ChildrenAge0To2, ChildrenAge3To4 and
		/// ChildrenAge5To6, but they are serialized alphabetically among them. Like the other
		/// bands, they do not feed into ChildrenTotal.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int ChildrenAge2To3
		{
			get{ return _ChildrenAge2To3;}
			set
			{
				_ChildrenAge2To3 = value;
			}
		}
		private int _ChildrenAge2To3 =DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMember]
		public int ChildrenAge4To5
		{
			get{ return _ChildrenAge4To5;}
			set
			{
				_ChildrenAge4To5 = value;
			}
		}
		private int _ChildrenAge4To5 =DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMember]
		public int ChildrenAge6
		{
			get{ return _ChildrenAge6;}
			set
			{
				_ChildrenAge6 = value;
			}
		}
		private int _ChildrenAge6 =DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMember]
		public string ShortName
		{
			get{ return _ShortName;}
			set
			{
				_ShortName = value;
			}
		}
		private string _ShortName =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public bool IsTemporary
		{
			get{ return _IsTemporary;}
			set
			{
				_IsTemporary = value;
			}
		}
		private bool _IsTemporary =false;

		[System.Runtime.Serialization.DataMember]
		public bool IsBoarding
		{
			get{ return _IsBoarding;}
			set
			{
				_IsBoarding = value;
			}
		}
		private bool _IsBoarding =false;

		[System.Runtime.Serialization.DataMember]
		public string FullName
		{
			get{ return _FullName;}
			set
			{
				_FullName = value;
			}
		}
		private string _FullName =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public bool IsBranch
		{
			get{ return _IsBranch;}
			set
			{
				_IsBranch = value;
			}
		}
		private bool _IsBranch =false;

		/// <summary>
		/// IsBranch and ParentKindergartenId are not tied together. A true IsBranch with an empty
		/// ParentKindergartenId, or the reverse, is stored as given.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string ParentKindergartenId
		{
			get{ return _ParentKindergartenId;}
			set
			{
				_ParentKindergartenId = value;
			}
		}
		private string _ParentKindergartenId =string.Empty;

		/// <summary>
		/// 拥有办学许可证
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public bool HasOperatingLicense
		{
			get{ return _HasOperatingLicense;}
			set
			{
				_HasOperatingLicense = value;
			}
		}
		private bool _HasOperatingLicense =false;

		[System.Runtime.Serialization.DataMember]
		public string MainCategory
		{
			get{ return _MainCategory;}
			set
			{
				_MainCategory = value;
			}
		}
		private string _MainCategory =string.Empty;

		/// <summary>
		/// Despite the Is prefix, this is a string, not a bool. It defaults to string.Empty rather
		/// than false, accepts any text, and is serialized as text.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string IsOpenForAdmission
		{
			get{ return _IsOpenForAdmission;}
			set
			{
				_IsOpenForAdmission = value;
			}
		}
		private string _IsOpenForAdmission =string.Empty;

		#endregion

		#region 构造函数

		/// <summary>
		/// Calling this constructor runs the field initializers above. An instance created by the
		/// data contract deserializer skips this constructor, so it skips those initial values too.
		/// </summary>
		public sj_jtet_yey()
		{
		}
		#endregion
	}
}
