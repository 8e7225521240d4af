/*
 * Carries one resident-registration record as a serializable data contract. It holds the person's
 * identity, contact details, registered and home addresses, spouse details, household counts,
 * support-plan and pre-check values, and confirmation data. Every value is a private field behind
 * a plain get/set property marked [DataMember]. No property validates, derives or updates another.
 * Related groups, such as a region code with its area ID and area name, stay consistent only if
 * the caller sets them together. Strings start as string.Empty, flags as false, and bytes and
 * dates as eroStandComm DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using System.Data.SqlClient;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// With no Order or Name on any member, members serialize alphabetically by ordinal comparison.
    /// The lowercase ar_aboxx, last_modified, qr_dybid, qr_status and qr_ysid therefore come after
    /// all capitalized names, and renaming a property renames its element.
    /// </summary>
    [DataContract]
    public class ResidentRegistration
    {
        /// <summary>
        /// DataContractSerializer does not run this constructor or the field initializers. Members
        /// missing from a payload come back as null, 0, false or DateTime.MinValue.
        /// </summary>
        public ResidentRegistration()
        { }

        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {	
            get{ return _userId;}
            set{ _userId = value;}
        }

        /// <summary>
        /// TaxId is free text, stored as given with no format check.
        /// </summary>
        private string _taxId = string.Empty;
        [DataMember]
        public string TaxId
        {	
            get{ return _taxId;}
            set{ _taxId = value;}
        }

        /// <summary>
        /// 姓名
        ///</summary>
        private string _fullName = string.Empty;
        /// <summary>
        /// 姓名

        ///</summary>
        [DataMember]
        public string FullName
        {	
            get{ return _fullName;}
            set{ _fullName = value;}
        }

        /// <summary>
        /// 身份证号码
        ///</summary>
        private string _idNumber = string.Empty;
        /// <summary>
        /// 身份证号码

        ///</summary>
        [DataMember]
        public string IdNumber
        {	
            // IdNumber and BirthDate are kept separately. Nothing here parses the number or
            // derives the date from it, so the two can disagree.
            get{ return _idNumber;}
            set{ _idNumber = value;}
        }

        /// <summary>
        /// 出生日期
        ///</summary>
        private DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 出生日期

        ///</summary>
        [DataMember]
        public DateTime BirthDate
        {	
            // A DateTime cannot be null, so a missing birth date is represented by the
            // DefaultValueForNullDate constant. Callers detect it by comparing against that
            // constant.
            get{ return _birthDate;}
            set{ _birthDate = value;}
        }

        /// <summary>
        /// 民族
        ///</summary>
        private string _ethnicity = string.Empty;
        /// <summary>
        /// 民族

        ///</summary>
        [DataMember]
        public string Ethnicity
        {	
            get{ return _ethnicity;}
            set{ _ethnicity = value;}
        }

        /// <summary>
        /// 联系电话
        ///</summary>
        private string _contactPhone = string.Empty;
        /// <summary>
        /// 联系电话

        ///</summary>
        [DataMember]
        public string ContactPhone
        {	
            // ContactPhone accepts any string, including empty or null, with no format check.
            get{ return _contactPhone;}
            set{ _contactPhone = value;}
        }

        /// <summary>
        /// 文化程度
        ///</summary>
        private string _educationLevel = string.Empty;
        /// <summary>
        /// 文化程度

        ///</summary>
        [DataMember]
        public string EducationLevel
        {	
            // EducationLevel and MaritalStatus are plain strings, and no code list is enforced
            // here.
            get{ return _educationLevel;}
            set{ _educationLevel = value;}
        }

        /// <summary>
        /// 婚姻状况
        ///</summary>
        private string _maritalStatus = string.Empty;
        /// <summary>
        /// 婚姻状况

        ///</summary>
        [DataMember]
        public string MaritalStatus
        {	
            get{ return _maritalStatus;}
            set{ _maritalStatus = value;}
        }

        /// <summary>
        /// 户口所在地代码
        ///</summary>
        private string _registeredRegionId = string.Empty;
        /// <summary>
        /// 户口所在地代码

        ///</summary>
        [DataMember]
        public string RegisteredRegionId
        {	
            // RegisteredRegionId, RegisteredAreaId and RegisteredAreaName are three separate
            // strings. Setting a new area ID leaves the stored area name as it was.
            get{ return _registeredRegionId;}
            set{ _registeredRegionId = value;}
        }

        /// <summary>
        /// 户口所在地代码地区ID
        ///</summary>
        private string _registeredAreaId = string.Empty;
        /// <summary>
        /// 户口所在地代码地区ID

        ///</summary>
        [DataMember]
        public string RegisteredAreaId
        {	
            get{ return _registeredAreaId;}
            set{ _registeredAreaId = value;}
        }

        /// <summary>
        /// 户口所在地代码地区名称
        ///</summary>
        private string _registeredAreaName = string.Empty;
        /// <summary>
        /// 户口所在地代码地区名称

        ///</summary>
        [DataMember]
        public string RegisteredAreaName
        {	
            get{ return _registeredAreaName;}
            set{ _registeredAreaName = value;}
        }

        /// <summary>
        /// 户口所在地
        ///</summary>
        private string _registeredAddress = string.Empty;
        /// <summary>
        /// 户口所在地

        ///</summary>
        [DataMember]
        public string RegisteredAddress
        {	
            get{ return _registeredAddress;}
            set{ _registeredAddress = value;}
        }

        /// <summary>
        /// 家庭住址代码
        ///</summary>
        private string _homeRegionId = string.Empty;
        /// <summary>
        /// 家庭住址代码

        ///</summary>
        [DataMember]
        public string HomeRegionId
        {	
            // The home group follows the same pattern. HomeRegionId, HomeAreaId, HomeAreaName and
            // HomeAddress are each set on their own, and nothing copies the registered address
            // into them.
            get{ return _homeRegionId;}
            set{ _homeRegionId = value;}
        }

        /// <summary>
        /// 家庭住址代码地区ID
        ///</summary>
        private string _homeAreaId = string.Empty;
        /// <summary>
        /// 家庭住址代码地区ID

        ///</summary>
        [DataMember]
        public string HomeAreaId
        {	
            get{ return _homeAreaId;}
            set{ _homeAreaId = value;}
        }

        /// <summary>
        /// 家庭住址代码地区名称
        ///</summary>
        private string _homeAreaName = string.Empty;
        /// <summary>
        /// 家庭住址代码地区名称

        ///</summary>
        [DataMember]
        public string HomeAreaName
        {	
            get{ return _homeAreaName;}
            set{ _homeAreaName = value;}
        }

        /// <summary>
        /// 家庭住址
        ///</summary>
        private string _homeAddress = string.Empty;
        /// <summary>
        /// 家庭住址

        ///</summary>
        [DataMember]
        public string HomeAddress
        {	
            get{ return _homeAddress;}
            set{ _homeAddress = value;}
        }

        /// <summary>
        /// ServiceLevel and ClassCode are raw bytes, with no enum or range check beyond 0–255.
        /// </summary>
        private byte _serviceLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ServiceLevel
        {	
            get{ return _serviceLevel;}
            set{ _serviceLevel = value;}
        }

        private byte _classCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ClassCode
        {	
            get{ return _classCode;}
            set{ _classCode = value;}
        }

        private string _familyPlanNo = string.Empty;
        [DataMember]
        public string FamilyPlanNo
        {	
            get{ return _familyPlanNo;}
            set{ _familyPlanNo = value;}
        }

        /// <summary>
        /// IsEnrolled is not linked to CancelReason or CancelReasonId. Clearing it leaves any
        /// cancel reason in place.
        /// </summary>
        private bool _isEnrolled = false;
        [DataMember]
        public bool IsEnrolled
        {	
            get{ return _isEnrolled;}
            set{ _isEnrolled = value;}
        }

        private string _entryMethod = string.Empty;
        [DataMember]
        public string EntryMethod
        {	
            get{ return _entryMethod;}
            set{ _entryMethod = value;}
        }

        /// <summary>
        /// RecordDate is not stamped automatically. It holds the DefaultValueForNullDate constant
        /// until assigned.
        /// </summary>
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {	
            get{ return _recordDate;}
            set{ _recordDate = value;}
        }

        /// <summary>
        /// CancelReason and CancelReasonId are independent. Setting one leaves the other unchanged.
        /// </summary>
        private string _cancelReason = string.Empty;
        [DataMember]
        public string CancelReason
        {	
            get{ return _cancelReason;}
            set{ _cancelReason = value;}
        }

        private string _cancelReasonId = string.Empty;
        [DataMember]
        public string CancelReasonId
        {	
            get{ return _cancelReasonId;}
            set{ _cancelReasonId = value;}
        }

        /// <summary>
        /// The spouse fields are all plain strings, with no DateTime among them. The spouse region
        /// ID, area ID and area name are as independent of each other as the resident's.
        /// </summary>
        private string _spouseName = string.Empty;
        [DataMember]
        public string SpouseName
        {	
            get{ return _spouseName;}
            set{ _spouseName = value;}
        }

        private string _spouseIdNumber = string.Empty;
        [DataMember]
        public string SpouseIdNumber
        {	
            get{ return _spouseIdNumber;}
            set{ _spouseIdNumber = value;}
        }

        private string _spousePhone = string.Empty;
        [DataMember]
        public string SpousePhone
        {	
            get{ return _spousePhone;}
            set{ _spousePhone = value;}
        }

        private string _spouseEducation = string.Empty;
        [DataMember]
        public string SpouseEducation
        {	
            get{ return _spouseEducation;}
            set{ _spouseEducation = value;}
        }

        private string _spouseEthnicity = string.Empty;
        [DataMember]
        public string SpouseEthnicity
        {	
            get{ return _spouseEthnicity;}
            set{ _spouseEthnicity = value;}
        }

        private string _spouseRegisteredRegionId = string.Empty;
        [DataMember]
        public string SpouseRegisteredRegionId
        {	
            get{ return _spouseRegisteredRegionId;}
            set{ _spouseRegisteredRegionId = value;}
        }

        private string _spouseRegisteredAreaId = string.Empty;
        [DataMember]
        public string SpouseRegisteredAreaId
        {	
            get{ return _spouseRegisteredAreaId;}
            set{ _spouseRegisteredAreaId = value;}
        }

        private string _spouseRegisteredAreaName = string.Empty;
        [DataMember]
        public string SpouseRegisteredAreaName
        {	
            get{ return _spouseRegisteredAreaName;}
            set{ _spouseRegisteredAreaName = value;}
        }

        private string _spouseRegisteredAddress = string.Empty;
        [DataMember]
        public string SpouseRegisteredAddress
        {	
            get{ return _spouseRegisteredAddress;}
            set{ _spouseRegisteredAddress = value;}
        }

        private string _spouseWorkUnit = string.Empty;
        [DataMember]
        public string SpouseWorkUnit
        {	
            get{ return _spouseWorkUnit;}
            set{ _spouseWorkUnit = value;}
        }

        private string _spouseMailAddress = string.Empty;
        [DataMember]
        public string SpouseMailAddress
        {	
            get{ return _spouseMailAddress;}
            set{ _spouseMailAddress = value;}
        }

        private string _spouseHealthStatus = string.Empty;
        [DataMember]
        public string SpouseHealthStatus
        {	
            get{ return _spouseHealthStatus;}
            set{ _spouseHealthStatus = value;}
        }

        /// <summary>
        /// ar_aboxx is passed through unchanged, and nothing in this class reads it.
        /// </summary>
        private string _ar_aboxx = string.Empty;
        [DataMember]
        public string ar_aboxx
        {	
            get{ return _ar_aboxx;}
            set{ _ar_aboxx = value;}
        }

        /// <summary>
        /// 联系人姓名
        ///</summary>
        private string _contactPersonName = string.Empty;
        /// <summary>
        /// 联系人姓名

        ///</summary>
        [DataMember]
        public string ContactPersonName
        {	
            // ContactPersonName, ContactRelation and ContactPersonPhone are independent, and none
            // is required when another is set.
            get{ return _contactPersonName;}
            set{ _contactPersonName = value;}
        }

        private string _contactRelation = string.Empty;
        [DataMember]
        public string ContactRelation
        {	
            get{ return _contactRelation;}
            set{ _contactRelation = value;}
        }

        private string _contactPersonPhone = string.Empty;
        [DataMember]
        public string ContactPersonPhone
        {	
            get{ return _contactPersonPhone;}
            set{ _contactPersonPhone = value;}
        }

        /// <summary>
        /// ChildCount, DisabledCount and ReliefCount each hold 0–255. Arithmetic on them yields
        /// int, so ChildCount + 1 must be cast back with (byte). At 255 that cast gives 0 unchecked
        /// and throws when checked.
        /// </summary>
        private byte _childCount = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ChildCount
        {	
            get{ return _childCount;}
            set{ _childCount = value;}
        }

        private byte _disabledCount = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte DisabledCount
        {	
            get{ return _disabledCount;}
            set{ _disabledCount = value;}
        }

        private byte _reliefCount = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ReliefCount
        {	
            get{ return _reliefCount;}
            set{ _reliefCount = value;}
        }

        /// <summary>
        /// SupportPlanA to SupportPlanD are four free-text slots with no order or dependency
        /// between them. Each starts as an empty string, not null.
        /// </summary>
        private string _supportPlanA = string.Empty;
        [DataMember]
        public string SupportPlanA
        {	
            get{ return _supportPlanA;}
            set{ _supportPlanA = value;}
        }

        private string _supportPlanB = string.Empty;
        [DataMember]
        public string SupportPlanB
        {	
            get{ return _supportPlanB;}
            set{ _supportPlanB = value;}
        }

        private string _supportPlanC = string.Empty;
        [DataMember]
        public string SupportPlanC
        {	
            get{ return _supportPlanC;}
            set{ _supportPlanC = value;}
        }

        private string _supportPlanD = string.Empty;
        [DataMember]
        public string SupportPlanD
        {	
            get{ return _supportPlanD;}
            set{ _supportPlanD = value;}
        }

        /// <summary>
        /// The seven PreCheck bytes are stored values only. Nothing checks them against each other
        /// or against ServiceLevel.
        /// </summary>
        private byte _preCheckMoveIn = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PreCheckMoveIn
        {	
            get{ return _preCheckMoveIn;}
            set{ _preCheckMoveIn = value;}
        }

        private byte _preCheckEval = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PreCheckEval
        {	
            get{ return _preCheckEval;}
            set{ _preCheckEval = value;}
        }

        private byte _preCheckNatural = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PreCheckNatural
        {	
            get{ return _preCheckNatural;}
            set{ _preCheckNatural = value;}
        }

        private byte _preCheckArtificial = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PreCheckArtificial
        {	
            get{ return _preCheckArtificial;}
            set{ _preCheckArtificial = value;}
        }

        private byte _preCheckMedical = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PreCheckMedical
        {	
            get{ return _preCheckMedical;}
            set{ _preCheckMedical = value;}
        }

        /// <summary>
        /// PreCheckTotal is not computed from the other PreCheck fields. Setting PreCheckMoveIn to
        /// 3 leaves it unchanged. A caller's sum is an int, so 200 + 100 = 300 becomes 44 after an
        /// unchecked (byte) cast.
        /// </summary>
        private byte _preCheckTotal = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PreCheckTotal
        {	
            get{ return _preCheckTotal;}
            set{ _preCheckTotal = value;}
        }

        private byte _preCheckExtra = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte PreCheckExtra
        {	
            get{ return _preCheckExtra;}
            set{ _preCheckExtra = value;}
        }

        private string _remarks = string.Empty;
        [DataMember]
        public string Remarks
        {	
            get{ return _remarks;}
            set{ _remarks = value;}
        }

        /// <summary>
        /// IsConfirmed and IsConfirmedByDesk are separate flags. Either can be true while the other
        /// is false, and neither fills ConfirmDate or ConfirmOfficer.
        /// </summary>
        private bool _isConfirmed = false;
        [DataMember]
        public bool IsConfirmed
        {	
            get{ return _isConfirmed;}
            set{ _isConfirmed = value;}
        }

        private bool _isConfirmedByDesk = false;
        [DataMember]
        public bool IsConfirmedByDesk
        {	
            get{ return _isConfirmedByDesk;}
            set{ _isConfirmedByDesk = value;}
        }

        /// <summary>
        /// ConfirmDate holds the DefaultValueForNullDate constant until a confirmation date is
        /// assigned.
        /// </summary>
        private DateTime _confirmDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ConfirmDate
        {	
            get{ return _confirmDate;}
            set{ _confirmDate = value;}
        }

        /// <summary>
        /// ConfirmOfficer, ConfirmNote and ConfirmRegistrar are plain strings, each set on its own.
        /// </summary>
        private string _confirmOfficer = string.Empty;
        [DataMember]
        public string ConfirmOfficer
        {	
            get{ return _confirmOfficer;}
            set{ _confirmOfficer = value;}
        }

        /// <summary>
        /// qr_ysid, qr_status and qr_dybid are plain strings. Because qr_status is text rather than
        /// a number, any comparison on it is a string comparison.
        /// </summary>
        private string _qr_ysid = string.Empty;
        [DataMember]
        public string qr_ysid
        {	
            get{ return _qr_ysid;}
            set{ _qr_ysid = value;}
        }

        private string _qr_status = string.Empty;
        [DataMember]
        public string qr_status
        {	
            get{ return _qr_status;}
            set{ _qr_status = value;}
        }

        private string _confirmNote = string.Empty;
        [DataMember]
        public string ConfirmNote
        {	
            get{ return _confirmNote;}
            set{ _confirmNote = value;}
        }

        private string _confirmRegistrar = string.Empty;
        [DataMember]
        public string ConfirmRegistrar
        {	
            get{ return _confirmRegistrar;}
            set{ _confirmRegistrar = value;}
        }

        private string _qr_dybid = string.Empty;
        [DataMember]
        public string qr_dybid
        {	
            get{ return _qr_dybid;}
            set{ _qr_dybid = value;}
        }

        /// <summary>
        /// 服务点所属单位ID
        ///</summary>
        private string _unitId = string.Empty;
        /// <summary>
        /// 服务点所属单位ID

        ///</summary>
        [DataMember]
        public string UnitId
        {	
            // UnitId is free text with no check against any unit list here.
            get{ return _unitId;}
            set{ _unitId = value;}
        }

        /// <summary>
        /// Nothing in this class interprets State. An int must fit 0–255 before the cast, or it
        /// wraps when unchecked and throws when checked.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {	
            get{ return _state;}
            set{ _state = value;}
        }

        /// <summary>
        /// No setter stamps last_modified. It keeps the DefaultValueForNullDate constant until a
        /// caller assigns it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {	
            get{ return _last_modified;}
            set{ _last_modified = value;}
        }

    }
}
