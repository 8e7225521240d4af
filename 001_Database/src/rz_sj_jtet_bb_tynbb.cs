/*
 * Holds one record as a flat set of serializable values: log and operator details, place and
 * kindergarten identifiers, child and staff counts, per-section lock flags each with a paired name
 * string, paired counts and rates, submission details and a date range. Every value sits in a
 * private field behind a plain get/set property with no validation, computation or side effect, so
 * any rule linking two members must be kept by the code that fills the object. The class is marked
 * as a data contract and every property as a data member, so the data-contract serializer reads
 * and writes all of them by property name. Fields start from empty strings, false, or constants on
 * DefaultValue, and those starting values apply only when an instance is built with new.
 */
using System;

using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// DataContractAttribute is given no Name or Namespace, so the contract name is the class name
    /// and the XML namespace is derived from the CLR namespace Database. Renaming the class or
    /// moving it to another namespace changes the names that the other side of the wire must match.
    /// Only members marked with DataMemberAttribute are serialized, so a new property left unmarked
    /// is silently dropped in transit. No constructor is declared, so the compiler supplies a
    /// public parameterless one.
    /// </summary>
    [DataContractAttribute]
    public class rz_sj_jtet_bb_tynbb
    {
        /// <summary>
        /// Strings start as string.Empty rather than null, but only for objects created with new.
        /// The data-contract serializer builds instances without running constructors or field
        /// initializers, so a string member missing from incoming data comes back null, and a
        /// numeric or date member comes back as its CLR default.
        /// </summary>
        string _logId = string.Empty;
        /// <summary>
        /// With no Name argument, the wire name is the property name exactly as spelled. With no
        /// Order argument, the serializer writes the members in alphabetical order. IsRequired is
        /// left false, so a payload that omits this member is accepted without error.
        /// </summary>
        [DataMemberAttribute]
        public string LogId { get { return _logId; } set { _logId = value; } }
        /// <summary>
        /// The operator id and the operator name are set separately. Nothing here checks that the
        /// name belongs to the id.
        /// </summary>
        string _operatorId = string.Empty;
        [DataMemberAttribute]
        public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
        string _operatorName = string.Empty;
        [DataMemberAttribute]
        public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
        /// <summary>
        /// An object built with new starts with DefaultValue.DefaultValueForNullDate. A
        /// deserialized object whose payload lacks this member holds default(DateTime) instead, so
        /// code testing whether the date is unset should handle both values.
        /// </summary>
        DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
        /// <summary>
        /// The lower-case property name is also the serialized element name, and element matching
        /// is case-sensitive. Renaming it to Status would stop it from matching existing payloads.
        /// </summary>
        string _status = string.Empty;
        [DataMemberAttribute]
        public string status { get { return _status; } set { _status = value; } }
        /// <summary>
        /// This is free text. No length or content check is made before it is stored.
        /// </summary>
        string _logRemark = string.Empty;
        [DataMemberAttribute]
        public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }


        /// <summary>
        /// UserId, DataId and Year are all kept as text and are not linked to each other.
        /// </summary>
        string _userId = string.Empty;
        [DataMemberAttribute]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        string _dataId = string.Empty;
        [DataMemberAttribute]
        public string DataId
        {
            get { return _dataId; }
            set { _dataId = value; }
        }

        /// <summary>
        /// Year is a string, so comparing or sorting it is ordinal rather than numeric. Four-digit
        /// values order as numbers would, but "999" sorts after "1000" because '9' is greater than
        /// '1'.
        /// </summary>
        string _year = string.Empty;
        [DataMemberAttribute]
        public string Year
        {
            get { return _year; }
            set { _year = value; }
        }

        /// <summary>
        /// Like the other identifiers here, these two members are plain strings under the exact
        /// names shown. The setters do not check them against any other member of the record.
        /// </summary>
        string _xiang_dqid = string.Empty;
        [DataMemberAttribute]
        public string xiang_dqid
        {
            get { return _xiang_dqid; }
            set { _xiang_dqid = value; }
        }

        string _xiang_dqfhmc = string.Empty;
        [DataMemberAttribute]
        public string xiang_dqfhmc
        {
            get { return _xiang_dqfhmc; }
            set { _xiang_dqfhmc = value; }
        }

        string _xian_dqid = string.Empty;
        [DataMemberAttribute]
        public string xian_dqid
        {
            get { return _xian_dqid; }
            set { _xian_dqid = value; }
        }

        /// <summary>
        /// A byte holds only 0 to 255. Assigning an int needs an explicit cast, which wraps
        /// silently in an unchecked context: (byte)300 stores 44. In a checked context the same
        /// cast throws OverflowException.
        /// </summary>
        byte _xian_sx = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte xian_sx
        {
            get { return _xian_sx; }
            set { _xian_sx = value; }
        }

        /// <summary>
        /// The kindergarten id, area id, area name and name are four independent strings. Changing
        /// the id does not refresh either name, so callers must update them together.
        /// </summary>
        string _kindergartenId = string.Empty;
        [DataMemberAttribute]
        public string KindergartenId
        {
            get { return _kindergartenId; }
            set { _kindergartenId = value; }
        }

        string _kindergartenAreaId = string.Empty;
        [DataMemberAttribute]
        public string KindergartenAreaId
        {
            get { return _kindergartenAreaId; }
            set { _kindergartenAreaId = value; }
        }

        string _kindergartenAreaName = string.Empty;
        [DataMemberAttribute]
        public string KindergartenAreaName
        {
            get { return _kindergartenAreaName; }
            set { _kindergartenAreaName = value; }
        }

        string _kindergartenName = string.Empty;
        [DataMemberAttribute]
        public string KindergartenName
        {
            get { return _kindergartenName; }
            set { _kindergartenName = value; }
        }

        /// <summary>
        /// ChildrenTotal is stored, not derived. Setting the three age-band counts to 10, 20 and 30
        /// leaves ChildrenTotal at its start value rather than 60.
        /// </summary>
        int _childrenTotal = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ChildrenTotal
        {
            get { return _childrenTotal; }
            set { _childrenTotal = value; }
        }

        /// <summary>
        /// The age-band counts are ints, unlike the staff counts below, which are bytes. Nothing
        /// here enforces non-negative values or checks the bands against the total.
        /// </summary>
        int _childrenAged0To2 = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ChildrenAged0To2
        {
            get { return _childrenAged0To2; }
            set { _childrenAged0To2 = value; }
        }

        int _childrenAged3To4 = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ChildrenAged3To4
        {
            get { return _childrenAged3To4; }
            set { _childrenAged3To4 = value; }
        }

        int _childrenAged5To6 = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ChildrenAged5To6
        {
            get { return _childrenAged5To6; }
            set { _childrenAged5To6 = value; }
        }

        /// <summary>
        /// Staff counts are bytes, capped at 255. Adding two bytes in C# yields an int, so a sum
        /// such as 200 + 100 gives 300 correctly and only wraps to 44 if cast back into one of
        /// these properties.
        /// </summary>
        byte _staffBsCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte StaffBsCount
        {
            get { return _staffBsCount; }
            set { _staffBsCount = value; }
        }

        byte _fullTimeStaffCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte FullTimeStaffCount
        {
            get { return _fullTimeStaffCount; }
            set { _fullTimeStaffCount = value; }
        }

        byte _principalCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte PrincipalCount
        {
            get { return _principalCount; }
            set { _principalCount = value; }
        }

        /// <summary>
        /// These three byte members follow the same rules as the other staff counts: they are
        /// stored as given, are limited to 0 to 255 and are not summed into any total.
        /// </summary>
        byte _jbqk_bjry_js = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte jbqk_bjry_js
        {
            get { return _jbqk_bjry_js; }
            set { _jbqk_bjry_js = value; }
        }

        byte _jbqk_bjry_byy = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte jbqk_bjry_byy
        {
            get { return _jbqk_bjry_byy; }
            set { _jbqk_bjry_byy = value; }
        }

        byte _jbqk_bjry_bjys = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte jbqk_bjry_bjys
        {
            get { return _jbqk_bjry_bjys; }
            set { _jbqk_bjry_bjys = value; }
        }

        /// <summary>
        /// ClassNannyCount, CookCount and OtherStaffCount are independent bytes. None is added into
        /// StaffBsCount or FullTimeStaffCount by this class.
        /// </summary>
        byte _classNannyCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte ClassNannyCount
        {
            get { return _classNannyCount; }
            set { _classNannyCount = value; }
        }

        byte _cookCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte CookCount
        {
            get { return _cookCount; }
            set { _cookCount = value; }
        }
        
        byte _otherStaffCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte OtherStaffCount
        {
            get { return _otherStaffCount; }
            set { _otherStaffCount = value; }
        }

        /// <summary>
        /// The average is held as a whole byte, so the caller must reduce a fractional average
        /// first. An explicit cast truncates toward zero, so (byte)34.7 stores 34.
        /// </summary>
        byte _averageAge = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte AverageAge
        {
            get { return _averageAge; }
            set { _averageAge = value; }
        }

        /// <summary>
        /// The four education-level counts are separate bytes with no check that they add up to any
        /// staff count.
        /// </summary>
        byte _bachelorCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte BachelorCount
        {
            get { return _bachelorCount; }
            set { _bachelorCount = value; }
        }

        byte _collegeCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte CollegeCount
        {
            get { return _collegeCount; }
            set { _collegeCount = value; }
        }

        byte _highSchoolCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte HighSchoolCount
        {
            get { return _highSchoolCount; }
            set { _highSchoolCount = value; }
        }

        byte _middleSchoolCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte MiddleSchoolCount
        {
            get { return _middleSchoolCount; }
            set { _middleSchoolCount = value; }
        }

        /// <summary>
        /// These are int counts, so they have the full int range. Nothing relates them to
        /// ChildrenTotal or to each other.
        /// </summary>
        int _enrolledChildrenCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int EnrolledChildrenCount
        {
            get { return _enrolledChildrenCount; }
            set { _enrolledChildrenCount = value; }
        }

        int _tuitionFreeChildrenCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int TuitionFreeChildrenCount
        {
            get { return _tuitionFreeChildrenCount; }
            set { _tuitionFreeChildrenCount = value; }
        }

        int _placedChildrenCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int PlacedChildrenCount
        {
            get { return _placedChildrenCount; }
            set { _placedChildrenCount = value; }
        }

        /// <summary>
        /// The lock flag and the name string beside it are set independently. Clearing the flag to
        /// false leaves the stored name in place unless the caller also resets it.
        /// </summary>
        bool _basicDataLocked = false;
        [DataMemberAttribute]
        public bool BasicDataLocked
        {
            get { return _basicDataLocked; }
            set { _basicDataLocked = value; }
        }

        string _basicLockedByName = string.Empty;
        [DataMemberAttribute]
        public string BasicLockedByName
        {
            get { return _basicLockedByName; }
            set { _basicLockedByName = value; }
        }

        /// <summary>
        /// These two codes are stored as raw bytes. The meaning of each value is not defined in
        /// this class, and any byte is accepted.
        /// </summary>
        byte _institutionNatureManagedCode = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte InstitutionNatureManagedCode
        {
            get { return _institutionNatureManagedCode; }
            set { _institutionNatureManagedCode = value; }
        }

        byte _institutionNatureOperatedCode = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte InstitutionNatureOperatedCode
        {
            get { return _institutionNatureOperatedCode; }
            set { _institutionNatureOperatedCode = value; }
        }

        /// <summary>
        /// InstitutionLevel is text rather than a code, unlike the two byte codes above.
        /// </summary>
        string _institutionLevel = string.Empty;
        [DataMemberAttribute]
        public string InstitutionLevel
        {
            get { return _institutionLevel; }
            set { _institutionLevel = value; }
        }

        byte _notifiedUnitCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte NotifiedUnitCount
        {
            get { return _notifiedUnitCount; }
            set { _notifiedUnitCount = value; }
        }

        /// <summary>
        /// The address, representative and phone are stored as typed. No format, length or
        /// emptiness check is applied.
        /// </summary>
        string _institutionAddress = string.Empty;
        [DataMemberAttribute]
        public string InstitutionAddress
        {
            get { return _institutionAddress; }
            set { _institutionAddress = value; }
        }

        string _legalRepresentative = string.Empty;
        [DataMemberAttribute]
        public string LegalRepresentative
        {
            get { return _legalRepresentative; }
            set { _legalRepresentative = value; }
        }

        string _contactPhone = string.Empty;
        [DataMemberAttribute]
        public string ContactPhone
        {
            get { return _contactPhone; }
            set { _contactPhone = value; }
        }

        /// <summary>
        /// The formal and contract class-teacher counts are separate bytes. Neither is added into
        /// any staff total here.
        /// </summary>
        byte _classTeacherFormalCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte ClassTeacherFormalCount
        {
            get { return _classTeacherFormalCount; }
            set { _classTeacherFormalCount = value; }
        }

        byte _classTeacherContractCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte ClassTeacherContractCount
        {
            get { return _classTeacherContractCount; }
            set { _classTeacherContractCount = value; }
        }


        /// <summary>
        /// Because the permit number is a string, leading zeros and non-digit characters are kept
        /// exactly as entered.
        /// </summary>
        string _provisionalPermitNo = string.Empty;
        [DataMemberAttribute]
        public string ProvisionalPermitNo
        {
            get { return _provisionalPermitNo; }
            set { _provisionalPermitNo = value; }
        }

        /// <summary>
        /// These four report and notice counts are bytes, limited to 255 each, and are unrelated to
        /// one another here.
        /// </summary>
        byte _submittedReportCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte SubmittedReportCount
        {
            get { return _submittedReportCount; }
            set { _submittedReportCount = value; }
        }

        byte _notSubmittedNoticeCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte NotSubmittedNoticeCount
        {
            get { return _notSubmittedNoticeCount; }
            set { _notSubmittedNoticeCount = value; }
        }

        byte _applicationReviewCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte ApplicationReviewCount
        {
            get { return _applicationReviewCount; }
            set { _applicationReviewCount = value; }
        }

        byte _notifiedDeadlineCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte NotifiedDeadlineCount
        {
            get { return _notifiedDeadlineCount; }
            set { _notifiedDeadlineCount = value; }
        }

        /// <summary>
        /// Section1Locked and Section1LockedByName follow the same pattern as the basic-data lock:
        /// two independent values with no rule keeping them consistent.
        /// </summary>
        bool _section1Locked = false;
        [DataMemberAttribute]
        public bool Section1Locked
        {
            get { return _section1Locked; }
            set { _section1Locked = value; }
        }

        string _section1LockedByName = string.Empty;
        [DataMemberAttribute]
        public string Section1LockedByName
        {
            get { return _section1LockedByName; }
            set { _section1LockedByName = value; }
        }

        /// <summary>
        /// Work years and training hours are kept as text, so they sort as strings: "9" orders
        /// after "10". Any numeric use needs parsing by the caller, which must handle an empty or
        /// null value.
        /// </summary>
        string _classTeacherName = string.Empty;
        [DataMemberAttribute]
        public string ClassTeacherName
        {
            get { return _classTeacherName; }
            set { _classTeacherName = value; }
        }

        string _classTeacherGender = string.Empty;
        [DataMemberAttribute]
        public string ClassTeacherGender
        {
            get { return _classTeacherGender; }
            set { _classTeacherGender = value; }
        }

        string _classTeacherWorkYears = string.Empty;
        [DataMemberAttribute]
        public string ClassTeacherWorkYears
        {
            get { return _classTeacherWorkYears; }
            set { _classTeacherWorkYears = value; }
        }

        string _classTeacherTrainingHours = string.Empty;
        [DataMemberAttribute]
        public string ClassTeacherTrainingHours
        {
            get { return _classTeacherTrainingHours; }
            set { _classTeacherTrainingHours = value; }
        }

        string _classTeacherTitle = string.Empty;
        [DataMemberAttribute]
        public string ClassTeacherTitle
        {
            get { return _classTeacherTitle; }
            set { _classTeacherTitle = value; }
        }

        /// <summary>
        /// The nanny fields mirror the class-teacher text fields: free strings, with the same
        /// string ordering for years and hours.
        /// </summary>
        string _nannyName = string.Empty;
        [DataMemberAttribute]
        public string NannyName
        {
            get { return _nannyName; }
            set { _nannyName = value; }
        }

        string _nannyWorkYears = string.Empty;
        [DataMemberAttribute]
        public string NannyWorkYears
        {
            get { return _nannyWorkYears; }
            set { _nannyWorkYears = value; }
        }

        string _nannyTrainingHours = string.Empty;
        [DataMemberAttribute]
        public string NannyTrainingHours
        {
            get { return _nannyTrainingHours; }
            set { _nannyTrainingHours = value; }
        }

        /// <summary>
        /// The in-service training counts for nannies and cooks are bytes and are not tied to
        /// ClassNannyCount or CookCount.
        /// </summary>
        byte _nannyInServiceTrainingCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte NannyInServiceTrainingCount
        {
            get { return _nannyInServiceTrainingCount; }
            set { _nannyInServiceTrainingCount = value; }
        }

        byte _cookInServiceTrainingCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte CookInServiceTrainingCount
        {
            get { return _cookInServiceTrainingCount; }
            set { _cookInServiceTrainingCount = value; }
        }

        /// <summary>
        /// SubstituteTeacherCount and PracticeCount are plain byte counts with the usual 0 to 255
        /// limit.
        /// </summary>
        byte _substituteTeacherCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte SubstituteTeacherCount
        {
            get { return _substituteTeacherCount; }
            set { _substituteTeacherCount = value; }
        }

        byte _practiceCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte PracticeCount
        {
            get { return _practiceCount; }
            set { _practiceCount = value; }
        }

        /// <summary>
        /// Section2Locked pairs with Section2LockedByName under the same rule as the other section
        /// locks: setting one leaves the other untouched.
        /// </summary>
        bool _section2Locked = false;
        [DataMemberAttribute]
        public bool Section2Locked
        {
            get { return _section2Locked; }
            set { _section2Locked = value; }
        }

        string _section2LockedByName = string.Empty;
        [DataMemberAttribute]
        public string Section2LockedByName
        {
            get { return _section2LockedByName; }
            set { _section2LockedByName = value; }
        }

        /// <summary>
        /// New-enrolment and enrolment-statistics counts are ints. EnrolmentRate beside them is not
        /// computed from them in this class.
        /// </summary>
        int _newEnrolmentCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int NewEnrolmentCount
        {
            get { return _newEnrolmentCount; }
            set { _newEnrolmentCount = value; }
        }

        int _enrolmentStatCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int EnrolmentStatCount
        {
            get { return _enrolmentStatCount; }
            set { _enrolmentStatCount = value; }
        }

        /// <summary>
        /// Rates are decimals, which hold base-10 fractions exactly. They are stored as given, and
        /// their scale (fraction or percent) is not fixed here. A caller computing a rate from
        /// counts must guard a zero denominator, because decimal division by zero throws
        /// DivideByZeroException.
        /// </summary>
        decimal _enrolmentRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal EnrolmentRate
        {
            get { return _enrolmentRate; }
            set { _enrolmentRate = value; }
        }

        /// <summary>
        /// The expected count, the actual count and the rate are three independent values. Setting
        /// the counts to 50 and 45 does not set RegionalStatRate.
        /// </summary>
        int _regionalStatExpectedCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int RegionalStatExpectedCount
        {
            get { return _regionalStatExpectedCount; }
            set { _regionalStatExpectedCount = value; }
        }

        int _regionalStatActualCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int RegionalStatActualCount
        {
            get { return _regionalStatActualCount; }
            set { _regionalStatActualCount = value; }
        }

        decimal _regionalStatRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal RegionalStatRate
        {
            get { return _regionalStatRate; }
            set { _regionalStatRate = value; }
        }

        /// <summary>
        /// From here on, most counts come paired with a decimal rate. Each pair is filled
        /// separately, so a changed count leaves its rate stale until the caller updates it.
        /// </summary>
        int _healthCheckCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int HealthCheckCount
        {
            get { return _healthCheckCount; }
            set { _healthCheckCount = value; }
        }

        decimal _healthCheckRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal HealthCheckRate
        {
            get { return _healthCheckRate; }
            set { _healthCheckRate = value; }
        }

        /// <summary>
        /// SpecialNeedsSecondCount is a separate int. It is not added to or subtracted from
        /// SpecialNeedsCount here.
        /// </summary>
        int _specialNeedsCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int SpecialNeedsCount
        {
            get { return _specialNeedsCount; }
            set { _specialNeedsCount = value; }
        }

        decimal _specialNeedsRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal SpecialNeedsRate
        {
            get { return _specialNeedsRate; }
            set { _specialNeedsRate = value; }
        }

        int _specialNeedsSecondCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int SpecialNeedsSecondCount
        {
            get { return _specialNeedsSecondCount; }
            set { _specialNeedsSecondCount = value; }
        }

        int _shortCourseCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ShortCourseCount
        {
            get { return _shortCourseCount; }
            set { _shortCourseCount = value; }
        }

        decimal _shortCourseRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal ShortCourseRate
        {
            get { return _shortCourseRate; }
            set { _shortCourseRate = value; }
        }

        /// <summary>
        /// ShortCourseSecondCount, like the other second counts, is independent of its first count
        /// and its rate.
        /// </summary>
        int _shortCourseSecondCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ShortCourseSecondCount
        {
            get { return _shortCourseSecondCount; }
            set { _shortCourseSecondCount = value; }
        }

        int _twinCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int TwinCount
        {
            get { return _twinCount; }
            set { _twinCount = value; }
        }

        decimal _twinRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal TwinRate
        {
            get { return _twinRate; }
            set { _twinRate = value; }
        }

        /// <summary>
        /// TwinSecondCount and TwinExtraSecondCount are two more independent ints, with no rule
        /// relating them to TwinCount.
        /// </summary>
        int _twinSecondCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int TwinSecondCount
        {
            get { return _twinSecondCount; }
            set { _twinSecondCount = value; }
        }

        int _twinExtraSecondCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int TwinExtraSecondCount
        {
            get { return _twinExtraSecondCount; }
            set { _twinExtraSecondCount = value; }
        }

        int _mergedClassCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int MergedClassCount
        {
            get { return _mergedClassCount; }
            set { _mergedClassCount = value; }
        }

        decimal _mergedClassRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal MergedClassRate
        {
            get { return _mergedClassRate; }
            set { _mergedClassRate = value; }
        }

        /// <summary>
        /// The recovered count and recovery rate are independent of MergedClassCount and
        /// MergedClassRate. Nothing checks that recovered stays at or below merged.
        /// </summary>
        int _mergedRecoveredCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int MergedRecoveredCount
        {
            get { return _mergedRecoveredCount; }
            set { _mergedRecoveredCount = value; }
        }

        decimal _mergedRecoveryRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal MergedRecoveryRate
        {
            get { return _mergedRecoveryRate; }
            set { _mergedRecoveryRate = value; }
        }

        /// <summary>
        /// LanguageTrainingCount is not the sum of the daily, special and course counts declared
        /// further down.
        /// </summary>
        int _languageTrainingCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int LanguageTrainingCount
        {
            get { return _languageTrainingCount; }
            set { _languageTrainingCount = value; }
        }

        decimal _languageTrainingRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public  decimal LanguageTrainingRate
        {
            get { return _languageTrainingRate; }
            set { _languageTrainingRate = value; }
        }

        /// <summary>
        /// AllocationRate is not derived from AllocationBaseCount and AllocationTargetCount further
        /// down. All three are set separately.
        /// </summary>
        int _allocationCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int AllocationCount
        {
            get { return _allocationCount; }
            set { _allocationCount = value; }
        }

        decimal _allocationRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal AllocationRate
        {
            get { return _allocationRate; }
            set { _allocationRate = value; }
        }

        /// <summary>
        /// ManagedCount and ManagedCount02 are distinct members. Neither is copied into the other.
        /// </summary>
        int _managedCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ManagedCount
        {
            get { return _managedCount; }
            set { _managedCount = value; }
        }

        decimal _managedRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal ManagedRate
        {
            get { return _managedRate; }
            set { _managedRate = value; }
        }

        int _trainingCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int TrainingCount
        {
            get { return _trainingCount; }
            set { _trainingCount = value; }
        }

        decimal _trainingRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal TrainingRate
        {
            get { return _trainingRate; }
            set { _trainingRate = value; }
        }

        /// <summary>
        /// RemovedCount and RemovedRate follow the same pairing as the other count-and-rate
        /// members.
        /// </summary>
        int _removedCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int RemovedCount
        {
            get { return _removedCount; }
            set { _removedCount = value; }
        }

        decimal _removedRate = DefaultValue.DefaultValueForDecimal;
        [DataMemberAttribute]
        public decimal RemovedRate
        {
            get { return _removedRate; }
            set { _removedRate = value; }
        }

        /// <summary>
        /// ProcessedCount has no paired rate and is not compared with any other count here.
        /// </summary>
        int _processedCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ProcessedCount
        {
            get { return _processedCount; }
            set { _processedCount = value; }
        }

        /// <summary>
        /// Section3Locked and its name string complete the set of lock pairs, and they carry the
        /// same independence rule.
        /// </summary>
        bool _section3Locked = false;
        [DataMemberAttribute]
        public bool Section3Locked
        {
            get { return _section3Locked; }
            set { _section3Locked = value; }
        }

        string _section3LockedByName = string.Empty;
        [DataMemberAttribute]
        public string Section3LockedByName
        {
            get { return _section3LockedByName; }
            set { _section3LockedByName = value; }
        }

        /// <summary>
        /// The numeric grade and its display name are set separately. Changing DataGrade does not
        /// update DataGradeName.
        /// </summary>
        byte _dataGrade = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte DataGrade
        {
            get { return _dataGrade; }
            set { _dataGrade = value; }
        }

        string _dataGradeName = string.Empty;
        [DataMemberAttribute]
        public string DataGradeName
        {
            get { return _dataGradeName; }
            set { _dataGradeName = value; }
        }

        /// <summary>
        /// SubmitTime follows the same date rule as LogDate. With new it starts at the DefaultValue
        /// date, and after deserialization without this member it holds default(DateTime).
        /// </summary>
        DateTime _submitTime= DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime SubmitTime
        {
            get { return _submitTime; }
            set { _submitTime = value; }
        }

        string _submitUnitName = string.Empty;
        [DataMemberAttribute]
        public string SubmitUnitName
        {
            get { return _submitUnitName; }
            set { _submitUnitName = value; }
        }

        /// <summary>
        /// SubmitOperator is a separate string from OperatorId and OperatorName. The class does not
        /// link them.
        /// </summary>
        string _submitOperator = string.Empty;
        [DataMemberAttribute]
        public string SubmitOperator
        {
            get { return _submitOperator; }
            set { _submitOperator = value; }
        }

        /// <summary>
        /// ReportState is a raw byte. Which values are valid is decided outside this class, and the
        /// setter accepts any value from 0 to 255.
        /// </summary>
        byte _reportState = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte ReportState
        {
            get { return _reportState; }
            set { _reportState = value; }
        }

        /// <summary>
        /// UnitId and AgencyId are plain strings with no check against KindergartenId or the other
        /// identifiers.
        /// </summary>
        string _unitId = string.Empty;
        [DataMemberAttribute]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        string _agencyId = string.Empty;
        [DataMemberAttribute]
        public string AgencyId
        {
            get { return _agencyId; }
            set { _agencyId = value; }
        }

        /// <summary>
        /// last_modified changes only when it is assigned directly. No other setter in the class
        /// touches it, so it does not track edits by itself.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        /// <summary>
        /// The continuing, 11G and 9G training counts are ints that are not summed into
        /// TrainingCount.
        /// </summary>
        int _trainingContinuingCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int TrainingContinuingCount
        {
            get { return _trainingContinuingCount; }
            set { _trainingContinuingCount = value; }
        }

        int _training11GCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int Training11GCount
        {
            get { return _training11GCount; }
            set { _training11GCount = value; }
        }

        int _training9GCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int Training9GCount
        {
            get { return _training9GCount; }
            set { _training9GCount = value; }
        }

        int _managedCount02 = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ManagedCount02
        {
            get { return _managedCount02; }
            set { _managedCount02 = value; }
        }

        /// <summary>
        /// The daily, special and course language counts are three independent ints.
        /// </summary>
        int _languageDailyCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int LanguageDailyCount
        {
            get { return _languageDailyCount; }
            set { _languageDailyCount = value; }
        }

        int _languageSpecialCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int LanguageSpecialCount
        {
            get { return _languageSpecialCount; }
            set { _languageSpecialCount = value; }
        }

        int _languageCourseCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int LanguageCourseCount
        {
            get { return _languageCourseCount; }
            set { _languageCourseCount = value; }
        }

        /// <summary>
        /// The base and target counts are stored as given. Nothing here requires target to stay
        /// within base or recomputes AllocationRate from them.
        /// </summary>
        int _allocationBaseCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int AllocationBaseCount
        {
            get { return _allocationBaseCount; }
            set { _allocationBaseCount = value; }
        }

        int _allocationTargetCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int AllocationTargetCount
        {
            get { return _allocationTargetCount; }
            set { _allocationTargetCount = value; }
        }

        /// <summary>
        /// These six training status values are free strings. Their allowed contents are not
        /// checked, and the on-post, completed and untrained values are not kept mutually
        /// exclusive.
        /// </summary>
        string _classTeacherTrainingOnPostStatus = string.Empty;
        [DataMemberAttribute]
        public string ClassTeacherTrainingOnPostStatus
        {
            get { return _classTeacherTrainingOnPostStatus; }
            set { _classTeacherTrainingOnPostStatus = value; }
        }

        string _classTeacherTrainingCompletedStatus = string.Empty;
        [DataMemberAttribute]
        public string ClassTeacherTrainingCompletedStatus
        {
            get { return _classTeacherTrainingCompletedStatus; }
            set { _classTeacherTrainingCompletedStatus = value; }
        }

        string _classTeacherUntrainedStatus = string.Empty;
        [DataMemberAttribute]
        public string ClassTeacherUntrainedStatus
        {
            get { return _classTeacherUntrainedStatus; }
            set { _classTeacherUntrainedStatus = value; }
        }

        string _classNannyTrainingOnPostStatus = string.Empty;
        [DataMemberAttribute]
        public string ClassNannyTrainingOnPostStatus
        {
            get { return _classNannyTrainingOnPostStatus; }
            set { _classNannyTrainingOnPostStatus = value; }
        }

        string _classNannyTrainingCompletedStatus = string.Empty;
        [DataMemberAttribute]
        public string ClassNannyTrainingCompletedStatus
        {
            get { return _classNannyTrainingCompletedStatus; }
            set { _classNannyTrainingCompletedStatus = value; }
        }

        string _classNannyUntrainedStatus = string.Empty;
        [DataMemberAttribute]
        public string ClassNannyUntrainedStatus
        {
            get { return _classNannyUntrainedStatus; }
            set { _classNannyUntrainedStatus = value; }
        }


        /// <summary>
        /// BasicCategory is text, so any category string is accepted unchanged.
        /// </summary>
        string _basicCategory = string.Empty;
        [DataMemberAttribute]
        public string BasicCategory
        {
            get { return _basicCategory; }
            set { _basicCategory = value; }
        }

        /// <summary>
        /// ChildrenAged3To6Count is stored separately. Counts of 12 for ages 3 to 4 and 15 for ages
        /// 5 to 6 do not set it to 27.
        /// </summary>
        int _childrenAged3To6Count = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int ChildrenAged3To6Count
        {
            get { return _childrenAged3To6Count; }
            set { _childrenAged3To6Count = value; }
        }

        /// <summary>
        /// NannyGender, like ClassTeacherGender, is free text with no fixed set of values.
        /// </summary>
        string _nannyGender = string.Empty;
        [DataMemberAttribute]
        public string NannyGender
        {
            get { return _nannyGender; }
            set { _nannyGender = value; }
        }

        /// <summary>
        /// This int member keeps its name as the wire name. It is not derived from any other count
        /// in the class.
        /// </summary>
        int _b3_dqtj_sjrs_all = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int b3_dqtj_sjrs_all
        {
            get { return _b3_dqtj_sjrs_all; }
            set { _b3_dqtj_sjrs_all = value; }
        }


        /// <summary>
        /// The passed, failed and pending permit counts are bytes with no check that they add up to
        /// any other count.
        /// </summary>
        byte _provisionalPermitPassedCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte ProvisionalPermitPassedCount
        {
            get { return _provisionalPermitPassedCount; }
            set { _provisionalPermitPassedCount = value; }
        }

        byte _provisionalPermitFailedCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte ProvisionalPermitFailedCount
        {
            get { return _provisionalPermitFailedCount; }
            set { _provisionalPermitFailedCount = value; }
        }

        byte _provisionalPermitPendingCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte ProvisionalPermitPendingCount
        {
            get { return _provisionalPermitPendingCount; }
            set { _provisionalPermitPendingCount = value; }
        }

        /// <summary>
        /// The six special-check counts are independent bytes. For example, pass plus fail is not
        /// required to equal SpecialCheckCount.
        /// </summary>
        byte _specialCheckCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte SpecialCheckCount
        {
            get { return _specialCheckCount; }
            set { _specialCheckCount = value; }
        }

        byte _specialCheckPositiveCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte SpecialCheckPositiveCount
        {
            get { return _specialCheckPositiveCount; }
            set { _specialCheckPositiveCount = value; }
        }

        byte _specialCheckQualifiedCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte SpecialCheckQualifiedCount
        {
            get { return _specialCheckQualifiedCount; }
            set { _specialCheckQualifiedCount = value; }
        }

        byte _specialCheckPassCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte SpecialCheckPassCount
        {
            get { return _specialCheckPassCount; }
            set { _specialCheckPassCount = value; }
        }

        byte _specialCheckFailCount = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte SpecialCheckFailCount
        {
            get { return _specialCheckFailCount; }
            set { _specialCheckFailCount = value; }
        }

        /// <summary>
        /// LicenseStatus is a raw byte whose value meanings are not defined in this class.
        /// </summary>
        byte _licenseStatus = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte LicenseStatus
        {
            get { return _licenseStatus; }
            set { _licenseStatus = value; }
        }

        /// <summary>
        /// StartDate and EndDate are not checked against each other, so an end before the start is
        /// stored as given. An untouched object built with new has both equal to
        /// DefaultValue.DefaultValueForNullDate.
        /// </summary>
        DateTime _startDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime StartDate
        {
            get { return _startDate; }
            set { _startDate = value; }
        }

        DateTime _endDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime EndDate
        {
            get { return _endDate; }
            set { _endDate = value; }
        }
    }
}
