/*
 * Holds one institution record, covering registration, address, staffing counts, training figures
 * and audit stamps, as a plain data-contract object. Each private field starts from a typed
 * default, and each public property reads or writes its field directly, with no checks or side
 * effects. Every property carries [DataMember], so DataContractSerializer moves the properties by
 * name while the backing fields stay off the wire. No member reads another, so properties can be
 * set in any order, and nothing is derived, summed or validated in this class.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// With no Name or Namespace given, the contract takes the class name as written and a
    /// namespace built from the CLR namespace Database. Renaming the class or moving it changes
    /// what serialized peers must match. Members without an Order are written in ordinal name
    /// order, not in the declaration order below, so rearranging properties in this file does not
    /// change the wire format.
    /// </summary>
    [DataContract]
    public class rz_sj_jtet_yey
    {
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _recordId=string.Empty;
        /// <summary>
        /// Like every string field here, _recordId starts as string.Empty, so a newly constructed
        /// object never returns null. DataContractSerializer creates instances without running
        /// constructors or field initializers, however. After deserialization, any string member
        /// absent from the input reads as null rather than string.Empty.
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get{ return _recordId; }
            // The setter accepts any value, including null or text longer than the column width in
            // the field note. A 25-character id is held as 25 characters; no trimming or length
            // check happens here.
            set{ _recordId = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _operatorId=string.Empty;
        /// <summary>
        /// OperatorId and OperatorName are stored separately. Setting one never looks up or changes
        /// the other, so the pair can disagree if only one is assigned.
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get{ return _operatorId; }
            set{ _operatorId = value; }
        }        
        /// <summary>
        /// 操作员姓名
        ///nvarchar(200)
        /// </summary>		
        private string _operatorName=string.Empty;
        [DataMember]
        public string OperatorName
        {
            get{ return _operatorName; }
            set{ _operatorName = value; }
        }        
        /// <summary>
        ///datetime(8)
        /// </summary>		
        private DateTime _recordDate=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The initial value comes from DefaultValue.DefaultValueForNullDate, not
        /// default(DateTime). An unset date on a constructed object equals that constant. A
        /// deserialized object missing this member instead holds default(DateTime), because the
        /// field initializer is skipped.
        /// </summary>
        [DataMember]
        public DateTime RecordDate
        {
            get{ return _recordDate; }
            set{ _recordDate = value; }
        }        
        /// <summary>
        /// P提交 S审核
        ///nvarchar(20)
        /// </summary>		
        private string _status=string.Empty;
        /// <summary>
        /// The property name is lowercase, and with no Name on the attribute the serialized member
        /// is also status. In ordinal ordering, lowercase names sort after every uppercase one, so
        /// status and last_modified are written after all the capitalized members.
        /// </summary>
        [DataMember]
        public string status
        {
            get{ return _status; }
            // Any string is accepted. The codes in the field note are not enforced, so the default
            // empty string or an unrelated value passes through unchanged.
            set{ _status = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _recordRemark=string.Empty;
        [DataMember]
        public string RecordRemark
        {
            get{ return _recordRemark; }
            set{ _recordRemark = value; }
        }        
        /// <summary>
        ///nvarchar(50)
        /// </summary>		
        private string _userId=string.Empty;
        [DataMember]
        public string UserId
        {
            get{ return _userId; }
            set{ _userId = value; }
        }        
        /// <summary>
        ///nvarchar(50)
        /// </summary>		
        private string _institutionId=string.Empty;
        /// <summary>
        /// UserId, InstitutionId, UnitId and ParentInstitutionId are independent strings. Assigning
        /// one never fills, clears or checks another.
        /// </summary>
        [DataMember]
        public string InstitutionId
        {
            get{ return _institutionId; }
            set{ _institutionId = value; }
        }        
        /// <summary>
        ///nvarchar(100)
        /// </summary>		
        private string _departmentCode=string.Empty;
        [DataMember]
        public string DepartmentCode
        {
            get{ return _departmentCode; }
            set{ _departmentCode = value; }
        }        
        /// <summary>
        ///nvarchar(400)
        /// </summary>		
        private string _name=string.Empty;
        /// <summary>
        /// Name, ShortName and InstitutionFullName are three separate strings with different noted
        /// widths (400, 100 and 100). None is copied from another when left empty.
        /// </summary>
        [DataMember]
        public string Name
        {
            get{ return _name; }
            set{ _name = value; }
        }        
        /// <summary>
        ///nvarchar(100)
        /// </summary>		
        private string _year=string.Empty;
        /// <summary>
        /// Year is a string, not a number, so comparisons are textual. For example, "9" sorts after
        /// "10" under ordinal comparison, and no parsing or range check is done.
        /// </summary>
        [DataMember]
        public string Year
        {
            get{ return _year; }
            set{ _year = value; }
        }        
        /// <summary>
        ///nvarchar(100)
        /// </summary>		
        private string _cityName=string.Empty;
        [DataMember]
        public string CityName
        {
            get{ return _cityName; }
            set{ _cityName = value; }
        }        
        /// <summary>
        ///nvarchar(600)
        /// </summary>		
        private string _address=string.Empty;
        [DataMember]
        public string Address
        {
            get{ return _address; }
            set{ _address = value; }
        }        
        /// <summary>
        ///nvarchar(200)
        /// </summary>		
        private string _contactPhone=string.Empty;
        /// <summary>
        /// ContactPhone is free text. No digit, format or length rule is applied before it is
        /// stored.
        /// </summary>
        [DataMember]
        public string ContactPhone
        {
            get{ return _contactPhone; }
            set{ _contactPhone = value; }
        }        
        /// <summary>
        ///nvarchar(200)
        /// </summary>		
        private string _contactPerson=string.Empty;
        [DataMember]
        public string ContactPerson
        {
            get{ return _contactPerson; }
            set{ _contactPerson = value; }
        }        
        /// <summary>
        /// datetime
        ///datetime(8)
        /// </summary>		
        private DateTime _operatingDate=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// OperatingDate has the same default constant as the other dates. It is independent of
        /// RecordDate, CreatedDate and the rest, and none of them is set from it.
        /// </summary>
        [DataMember]
        public DateTime OperatingDate
        {
            get{ return _operatingDate; }
            set{ _operatingDate = value; }
        }        
        /// <summary>
        ///nvarchar(100)
        /// </summary>		
        private string _nature=string.Empty;
        [DataMember]
        public string Nature
        {
            get{ return _nature; }
            set{ _nature = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _registeredDistrictId=string.Empty;
        [DataMember]
        public string RegisteredDistrictId
        {
            get{ return _registeredDistrictId; }
            set{ _registeredDistrictId = value; }
        }        
        /// <summary>
        ///nvarchar(200)
        /// </summary>		
        private string _registeredDistrictCode=string.Empty;
        /// <summary>
        /// The Registered* members form a group of id, code and name. Setting the id does not look
        /// up or update the code or name, so all three must be assigned to stay consistent.
        /// </summary>
        [DataMember]
        public string RegisteredDistrictCode
        {
            get{ return _registeredDistrictCode; }
            set{ _registeredDistrictCode = value; }
        }        
        /// <summary>
        ///ntext(16)
        /// </summary>		
        private string _registeredDistrictName=string.Empty;
        /// <summary>
        /// The 16 in the note is the ntext size reported for the column, not a character limit. On
        /// the C# side this is an ordinary string with no length bound.
        /// </summary>
        [DataMember]
        public string RegisteredDistrictName
        {
            get{ return _registeredDistrictName; }
            set{ _registeredDistrictName = value; }
        }        
        /// <summary>
        /// 地区id 新地址
        ///nvarchar(20)
        /// </summary>		
        private string _currentDistrictId=string.Empty;
        /// <summary>
        /// The Current* members mirror the Registered* group as a second id, code and name set.
        /// Assigning one group neither copies to nor clears the other, so both can hold different
        /// districts at once.
        /// </summary>
        [DataMember]
        public string CurrentDistrictId
        {
            get{ return _currentDistrictId; }
            set{ _currentDistrictId = value; }
        }        
        /// <summary>
        ///nvarchar(200)
        /// </summary>		
        private string _currentDistrictCode=string.Empty;
        [DataMember]
        public string CurrentDistrictCode
        {
            get{ return _currentDistrictCode; }
            set{ _currentDistrictCode = value; }
        }        
        /// <summary>
        ///ntext(16)
        /// </summary>		
        private string _currentDistrictName=string.Empty;
        [DataMember]
        public string CurrentDistrictName
        {
            get{ return _currentDistrictName; }
            set{ _currentDistrictName = value; }
        }        
        /// <summary>
        ///nvarchar(200)
        /// </summary>		
        private string _currentAddressDetail=string.Empty;
        [DataMember]
        public string CurrentAddressDetail
        {
            get{ return _currentAddressDetail; }
            set{ _currentAddressDetail = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _totalStaffCount=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// TotalStaffCount is stored as given and is not computed from CaregiverCount,
        /// SupervisorCount or the other staff counts. This class never sums or compares them.
        /// </summary>
        [DataMember]
        public int TotalStaffCount
        {
            get{ return _totalStaffCount; }
            set{ _totalStaffCount = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _caregiverCount=DefaultValue.DefaultValueForInt;
        [DataMember]
        public int CaregiverCount
        {
            get{ return _caregiverCount; }
            set{ _caregiverCount = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _supervisorCount=DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SupervisorCount
        {
            get{ return _supervisorCount; }
            set{ _supervisorCount = value; }
        }        
        /// <summary>
        ///bit(1)
        /// </summary>		
        private bool _isSuspended=false;
        /// <summary>
        /// Setting IsSuspended does not fill SuspendDate or SuspendReason, and clearing it does not
        /// reset them. The three members are kept apart, so a reader should check each one.
        /// </summary>
        [DataMember]
        public bool IsSuspended
        {
            get{ return _isSuspended; }
            set{ _isSuspended = value; }
        }        
        /// <summary>
        ///datetime(8)
        /// </summary>		
        private DateTime _suspendDate=DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime SuspendDate
        {
            get{ return _suspendDate; }
            set{ _suspendDate = value; }
        }        
        /// <summary>
        ///nvarchar(200)
        /// </summary>		
        private string _suspendReason=string.Empty;
        [DataMember]
        public string SuspendReason
        {
            get{ return _suspendReason; }
            set{ _suspendReason = value; }
        }        
        /// <summary>
        ///nvarchar(40)
        /// </summary>		
        private string _organizationCode=string.Empty;
        [DataMember]
        public string OrganizationCode
        {
            get{ return _organizationCode; }
            set{ _organizationCode = value; }
        }        
        /// <summary>
        /// 运营工商类信息
        ///nvarchar(4000)
        /// </summary>		
        private string _businessScopeInfo=string.Empty;
        /// <summary>
        /// This is the widest string column noted here, at 4000. The setter still applies no length
        /// bound.
        /// </summary>
        [DataMember]
        public string BusinessScopeInfo
        {
            get{ return _businessScopeInfo; }
            set{ _businessScopeInfo = value; }
        }        
        /// <summary>
        /// 0 正常 1删除
        ///tinyint(1)
        /// </summary>		
        private byte _state=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// As a byte this holds 0 to 255. The values listed in the field note are not enforced, so
        /// any of the 256 byte values can be stored and serialized.
        /// </summary>
        [DataMember]
        public byte State
        {
            get{ return _state; }
            set{ _state = value; }
        }        
        /// <summary>
        /// 该条记录归属单位,对应到机构id
        ///nvarchar(20)
        /// </summary>		
        private string _unitId=string.Empty;
        [DataMember]
        public string UnitId
        {
            get{ return _unitId; }
            set{ _unitId = value; }
        }        
        /// <summary>
        ///datetime(8)
        /// </summary>		
        private DateTime _createdDate=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// CreatedDate, CreatedById and CreatedByName are plain settable values. Nothing in this
        /// class stamps them when an object is made.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get{ return _createdDate; }
            set{ _createdDate = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _createdById=string.Empty;
        [DataMember]
        public string CreatedById
        {
            get{ return _createdById; }
            set{ _createdById = value; }
        }        
        /// <summary>
        ///nvarchar(50)
        /// </summary>		
        private string _createdByName=string.Empty;
        [DataMember]
        public string CreatedByName
        {
            get{ return _createdByName; }
            set{ _createdByName = value; }
        }        
        /// <summary>
        ///datetime(8)
        /// </summary>		
        private DateTime _updatedDate=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// No setter in this class touches UpdatedDate or last_modified when another property
        /// changes. Those stamps hold only what is assigned to them.
        /// </summary>
        [DataMember]
        public DateTime UpdatedDate
        {
            get{ return _updatedDate; }
            set{ _updatedDate = value; }
        }        
        /// <summary>
        ///nvarchar(50)
        /// </summary>		
        private string _updatedByName=string.Empty;
        [DataMember]
        public string UpdatedByName
        {
            get{ return _updatedByName; }
            set{ _updatedByName = value; }
        }        
        /// <summary>
        ///datetime(8)
        /// </summary>		
        private DateTime _deletedDate=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The deletion stamps (DeletedDate, DeletedById, DeletedByName) are independent of State.
        /// Changing State does not set them, and setting them does not change State.
        /// </summary>
        [DataMember]
        public DateTime DeletedDate
        {
            get{ return _deletedDate; }
            set{ _deletedDate = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _deletedById=string.Empty;
        [DataMember]
        public string DeletedById
        {
            get{ return _deletedById; }
            set{ _deletedById = value; }
        }        
        /// <summary>
        ///nvarchar(200)
        /// </summary>		
        private string _deletedByName=string.Empty;
        [DataMember]
        public string DeletedByName
        {
            get{ return _deletedByName; }
            set{ _deletedByName = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _clusterId=string.Empty;
        [DataMember]
        public string ClusterId
        {
            get{ return _clusterId; }
            set{ _clusterId = value; }
        }        
        /// <summary>
        /// 服务器时间
        ///datetime(8)
        /// </summary>		
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The snake-case name is serialized exactly as written. Renaming the property without a
        /// DataMember Name that keeps the old name means payloads using last_modified would no
        /// longer fill it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get{ return _last_modified; }
            set{ _last_modified = value; }
        }        
        /// <summary>
        /// 中心,专业队,街道
        ///nvarchar(20)
        /// </summary>		
        private string _category=string.Empty;
        /// <summary>
        /// Category accepts any string. The values in the field note are not checked.
        /// </summary>
        [DataMember]
        public string Category
        {
            get{ return _category; }
            set{ _category = value; }
        }        
        /// <summary>
        ///nvarchar(200)
        /// </summary>		
        private string _pinyinCode=string.Empty;
        [DataMember]
        public string PinyinCode
        {
            get{ return _pinyinCode; }
            set{ _pinyinCode = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _registeredHealthCenterId=string.Empty;
        [DataMember]
        public string RegisteredHealthCenterId
        {
            get{ return _registeredHealthCenterId; }
            set{ _registeredHealthCenterId = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _registeredInfoId=string.Empty;
        [DataMember]
        public string RegisteredInfoId
        {
            get{ return _registeredInfoId; }
            set{ _registeredInfoId = value; }
        }        
        /// <summary>
        /// 机构级别
        ///nvarchar(8)
        /// </summary>		
        private string _level=string.Empty;
        /// <summary>
        /// Level is a short string, width 8 in the note. Any text is accepted, and no ordering
        /// between levels exists in this class.
        /// </summary>
        [DataMember]
        public string Level
        {
            get{ return _level; }
            set{ _level = value; }
        }        
        /// <summary>
        /// 是否完善并合格机构
        ///bit(1)
        /// </summary>		
        private bool _isQualifiedUnit=false;
        [DataMember]
        public bool IsQualifiedUnit
        {
            get{ return _isQualifiedUnit; }
            set{ _isQualifiedUnit = value; }
        }        
        /// <summary>
        /// 法人代表
        ///nvarchar(50)
        /// </summary>		
        private string _legalRepresentative=string.Empty;
        [DataMember]
        public string LegalRepresentative
        {
            get{ return _legalRepresentative; }
            set{ _legalRepresentative = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _directorSeniorCount=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Counts typed as byte cap at 255. Assigning a larger int requires an explicit cast. In an
        /// unchecked context that cast keeps only the low 8 bits, so (byte)300 becomes 44; in a
        /// checked context it throws OverflowException.
        /// </summary>
        [DataMember]
        public byte DirectorSeniorCount
        {
            get{ return _directorSeniorCount; }
            set{ _directorSeniorCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _directorJuniorCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte DirectorJuniorCount
        {
            get{ return _directorJuniorCount; }
            set{ _directorJuniorCount = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _professionalCount02=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The professional counts come in two name groups, suffixes 02, 34, 56 and 23, 45, 6, plus
        /// ProfessionalCountTotal. No member reads another, so whichever group a caller fills, the
        /// rest keep their defaults.
        /// </summary>
        [DataMember]
        public int ProfessionalCount02
        {
            get{ return _professionalCount02; }
            set{ _professionalCount02 = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _professionalCount34=DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ProfessionalCount34
        {
            get{ return _professionalCount34; }
            set{ _professionalCount34 = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _professionalCount56=DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ProfessionalCount56
        {
            get{ return _professionalCount56; }
            set{ _professionalCount56 = value; }
        }        
        /// <summary>
        ///decimal(9)
        /// </summary>		
        private decimal _caregiverArea=DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// A C# decimal holds up to 28 or 29 significant digits at any scale. This property does
        /// not round or limit the value to the column's precision.
        /// </summary>
        [DataMember]
        public decimal CaregiverArea
        {
            get{ return _caregiverArea; }
            set{ _caregiverArea = value; }
        }        
        /// <summary>
        ///bit(1)
        /// </summary>		
        private bool _hasSocialInsurance=false;
        [DataMember]
        public bool HasSocialInsurance
        {
            get{ return _hasSocialInsurance; }
            set{ _hasSocialInsurance = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _healthCareCertificateCount=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Like the other byte counts, this starts from DefaultValue.DefaultValueForByte on
        /// construction. After deserialization without this member it is 0, because initializers do
        /// not run.
        /// </summary>
        [DataMember]
        public byte HealthCareCertificateCount
        {
            get{ return _healthCareCertificateCount; }
            set{ _healthCareCertificateCount = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _applicationCount=DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ApplicationCount
        {
            get{ return _applicationCount; }
            set{ _applicationCount = value; }
        }        
        /// <summary>
        ///bit(1)
        /// </summary>		
        private bool _hasKeyHealthCareFlag=false;
        [DataMember]
        public bool HasKeyHealthCareFlag
        {
            get{ return _hasKeyHealthCareFlag; }
            set{ _hasKeyHealthCareFlag = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _licensedStaffCount=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// LicensedStaffCount, NurseCount, MatronCount, MidwifeCount and OtherStaffCount are
        /// separate bytes. They are not tied to TotalStaffCount or to each other.
        /// </summary>
        [DataMember]
        public byte LicensedStaffCount
        {
            get{ return _licensedStaffCount; }
            set{ _licensedStaffCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _nurseCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte NurseCount
        {
            get{ return _nurseCount; }
            set{ _nurseCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _matronCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte MatronCount
        {
            get{ return _matronCount; }
            set{ _matronCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _midwifeCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte MidwifeCount
        {
            get{ return _midwifeCount; }
            set{ _midwifeCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _otherStaffCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte OtherStaffCount
        {
            get{ return _otherStaffCount; }
            set{ _otherStaffCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _educationBachelorCount=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The four education counts are independent bytes. Their sum is never compared with any
        /// staff total here.
        /// </summary>
        [DataMember]
        public byte EducationBachelorCount
        {
            get{ return _educationBachelorCount; }
            set{ _educationBachelorCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _educationJuniorCollegeCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte EducationJuniorCollegeCount
        {
            get{ return _educationJuniorCollegeCount; }
            set{ _educationJuniorCollegeCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _educationHighSchoolCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte EducationHighSchoolCount
        {
            get{ return _educationHighSchoolCount; }
            set{ _educationHighSchoolCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _educationMiddleSchoolCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte EducationMiddleSchoolCount
        {
            get{ return _educationMiddleSchoolCount; }
            set{ _educationMiddleSchoolCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _matronTrainedCount=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// MatronTrainedCount and MidwifeTrainedCount are not bounded by MatronCount and
        /// MidwifeCount. A trained count above its base count is stored without complaint.
        /// </summary>
        [DataMember]
        public byte MatronTrainedCount
        {
            get{ return _matronTrainedCount; }
            set{ _matronTrainedCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _midwifeTrainedCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte MidwifeTrainedCount
        {
            get{ return _midwifeTrainedCount; }
            set{ _midwifeTrainedCount = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _professionalCountTotal=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// ProfessionalCountTotal is an int, while many neighbouring counts are bytes. It is stored
        /// as assigned and never derived from the banded professional counts.
        /// </summary>
        [DataMember]
        public int ProfessionalCountTotal
        {
            get{ return _professionalCountTotal; }
            set{ _professionalCountTotal = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _shiftCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ShiftCount
        {
            get{ return _shiftCount; }
            set{ _shiftCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _averageAge=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A byte has no fractional part, so an average such as 34.6 must be converted before
        /// assignment. An explicit (byte) cast from a double truncates toward zero, giving 34.
        /// </summary>
        [DataMember]
        public byte AverageAge
        {
            get{ return _averageAge; }
            set{ _averageAge = value; }
        }        
        /// <summary>
        /// 院长姓名
        ///nvarchar(50)
        /// </summary>		
        private string _directorName=string.Empty;
        [DataMember]
        public string DirectorName
        {
            get{ return _directorName; }
            set{ _directorName = value; }
        }        
        /// <summary>
        /// 院长性别
        ///nvarchar(10)
        /// </summary>		
        private string _directorGender=string.Empty;
        [DataMember]
        public string DirectorGender
        {
            get{ return _directorGender; }
            set{ _directorGender = value; }
        }        
        /// <summary>
        /// 院长工作年限
        ///nvarchar(10)
        /// </summary>		
        private string _directorWorkYears=string.Empty;
        /// <summary>
        /// Work years are kept as text, up to 10 characters in the note. "5" and "05" are different
        /// values, and no numeric parsing is done.
        /// </summary>
        [DataMember]
        public string DirectorWorkYears
        {
            get{ return _directorWorkYears; }
            set{ _directorWorkYears = value; }
        }        
        /// <summary>
        ///nvarchar(10)
        /// </summary>		
        private string _directorTrainingDate=string.Empty;
        /// <summary>
        /// The training date is a string, not a DateTime. No format is imposed and nothing is
        /// parsed, so any text up to the column width can be stored.
        /// </summary>
        [DataMember]
        public string DirectorTrainingDate
        {
            get{ return _directorTrainingDate; }
            set{ _directorTrainingDate = value; }
        }        
        /// <summary>
        /// 院长职称
        ///nvarchar(20)
        /// </summary>		
        private string _directorTitle=string.Empty;
        [DataMember]
        public string DirectorTitle
        {
            get{ return _directorTitle; }
            set{ _directorTitle = value; }
        }        
        /// <summary>
        ///nvarchar(50)
        /// </summary>		
        private string _attendantName=string.Empty;
        /// <summary>
        /// The Attendant* members mirror the Director* members (name, gender, work years, training
        /// date, title). Each is an independent string, and setting the director values never fills
        /// the attendant ones.
        /// </summary>
        [DataMember]
        public string AttendantName
        {
            get{ return _attendantName; }
            set{ _attendantName = value; }
        }        
        /// <summary>
        ///nvarchar(10)
        /// </summary>		
        private string _attendantGender=string.Empty;
        [DataMember]
        public string AttendantGender
        {
            get{ return _attendantGender; }
            set{ _attendantGender = value; }
        }        
        /// <summary>
        ///nvarchar(10)
        /// </summary>		
        private string _attendantWorkYears=string.Empty;
        [DataMember]
        public string AttendantWorkYears
        {
            get{ return _attendantWorkYears; }
            set{ _attendantWorkYears = value; }
        }        
        /// <summary>
        ///nvarchar(10)
        /// </summary>		
        private string _attendantTrainingDate=string.Empty;
        [DataMember]
        public string AttendantTrainingDate
        {
            get{ return _attendantTrainingDate; }
            set{ _attendantTrainingDate = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _attendantTitle=string.Empty;
        [DataMember]
        public string AttendantTitle
        {
            get{ return _attendantTitle; }
            set{ _attendantTitle = value; }
        }        
        /// <summary>
        ///bit(1)
        /// </summary>		
        private bool _hasLoginAccess=false;
        /// <summary>
        /// Both access flags start false. A deserialized object missing them also reads false,
        /// because default(bool) is false, so the two creation paths agree here, unlike the string
        /// and date members.
        /// </summary>
        [DataMember]
        public bool HasLoginAccess
        {
            get{ return _hasLoginAccess; }
            set{ _hasLoginAccess = value; }
        }        
        /// <summary>
        ///bit(1)
        /// </summary>		
        private bool _hasReportingAccess=false;
        [DataMember]
        public bool HasReportingAccess
        {
            get{ return _hasReportingAccess; }
            set{ _hasReportingAccess = value; }
        }        
        /// <summary>
        /// 院长培训统计
        ///tinyint(1)
        /// </summary>		
        private byte _directorTrainingNotPassedCount=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The three director training counts (not passed, passed, untrained) are separate bytes.
        /// Nothing checks that they add up to any staff figure.
        /// </summary>
        [DataMember]
        public byte DirectorTrainingNotPassedCount
        {
            get{ return _directorTrainingNotPassedCount; }
            set{ _directorTrainingNotPassedCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _directorTrainingPassedCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte DirectorTrainingPassedCount
        {
            get{ return _directorTrainingPassedCount; }
            set{ _directorTrainingPassedCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _directorUntrainedCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte DirectorUntrainedCount
        {
            get{ return _directorUntrainedCount; }
            set{ _directorUntrainedCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _attendantTrainingNotPassedCount=DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The attendant training counts follow the same pattern as the director ones. They are
        /// independent bytes with no sum enforced.
        /// </summary>
        [DataMember]
        public byte AttendantTrainingNotPassedCount
        {
            get{ return _attendantTrainingNotPassedCount; }
            set{ _attendantTrainingNotPassedCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _attendantTrainingPassedCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte AttendantTrainingPassedCount
        {
            get{ return _attendantTrainingPassedCount; }
            set{ _attendantTrainingPassedCount = value; }
        }        
        /// <summary>
        ///tinyint(1)
        /// </summary>		
        private byte _attendantUntrainedCount=DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte AttendantUntrainedCount
        {
            get{ return _attendantUntrainedCount; }
            set{ _attendantUntrainedCount = value; }
        }        
        /// <summary>
        ///nvarchar(50)
        /// </summary>		
        private string _basicInfoCategory=string.Empty;
        [DataMember]
        public string BasicInfoCategory
        {
            get{ return _basicInfoCategory; }
            set{ _basicInfoCategory = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _professionalCount23=DefaultValue.DefaultValueForInt;
        /// <summary>
        /// ProfessionalCount23, ProfessionalCount45 and ProfessionalCount6 sit alongside the 02, 34
        /// and 56 counts declared earlier. Neither group is computed from the other.
        /// </summary>
        [DataMember]
        public int ProfessionalCount23
        {
            get{ return _professionalCount23; }
            set{ _professionalCount23 = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _professionalCount45=DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ProfessionalCount45
        {
            get{ return _professionalCount45; }
            set{ _professionalCount45 = value; }
        }        
        /// <summary>
        ///int(4)
        /// </summary>		
        private int _professionalCount6=DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ProfessionalCount6
        {
            get{ return _professionalCount6; }
            set{ _professionalCount6 = value; }
        }        
        /// <summary>
        /// 机构简称
        ///nvarchar(100)
        /// </summary>		
        private string _shortName=string.Empty;
        [DataMember]
        public string ShortName
        {
            get{ return _shortName; }
            set{ _shortName = value; }
        }        
        /// <summary>
        ///bit(1)
        /// </summary>		
        private bool _isTemporary=false;
        /// <summary>
        /// IsTemporary and IsResidential are independent flags. Both may be true or both false at
        /// once, and nothing here treats them as exclusive.
        /// </summary>
        [DataMember]
        public bool IsTemporary
        {
            get{ return _isTemporary; }
            set{ _isTemporary = value; }
        }        
        /// <summary>
        ///bit(1)
        /// </summary>		
        private bool _isResidential=false;
        [DataMember]
        public bool IsResidential
        {
            get{ return _isResidential; }
            set{ _isResidential = value; }
        }        
        /// <summary>
        ///nvarchar(100)
        /// </summary>		
        private string _institutionFullName=string.Empty;
        [DataMember]
        public string InstitutionFullName
        {
            get{ return _institutionFullName; }
            set{ _institutionFullName = value; }
        }        
        /// <summary>
        ///bit(1)
        /// </summary>		
        private bool _hasFee=false;
        /// <summary>
        /// HasFee carries no amount. It is a standalone flag that starts false.
        /// </summary>
        [DataMember]
        public bool HasFee
        {
            get{ return _hasFee; }
            set{ _hasFee = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _parentInstitutionId=string.Empty;
        /// <summary>
        /// ParentInstitutionId defaults to an empty string. Nothing checks that it differs from
        /// InstitutionId or names an existing record.
        /// </summary>
        [DataMember]
        public string ParentInstitutionId
        {
            get{ return _parentInstitutionId; }
            set{ _parentInstitutionId = value; }
        }        
        /// <summary>
        ///bit(1)
        /// </summary>		
        private bool _hasOperatingLicense=false;
        /// <summary>
        /// HasOperatingLicense is unrelated to OpeningFlag. Setting either one leaves the other
        /// unchanged.
        /// </summary>
        [DataMember]
        public bool HasOperatingLicense
        {
            get{ return _hasOperatingLicense; }
            set{ _hasOperatingLicense = value; }
        }        
        /// <summary>
        ///nvarchar(20)
        /// </summary>		
        private string _openingFlag=string.Empty;
        /// <summary>
        /// OpeningFlag is a string rather than a bool. It accepts any text up to the noted width,
        /// and an unset value is the empty string on a constructed object or null after
        /// deserialization without it.
        /// </summary>
        [DataMember]
        public string OpeningFlag
        {
            get{ return _openingFlag; }
            set{ _openingFlag = value; }
        }        
    }
}
