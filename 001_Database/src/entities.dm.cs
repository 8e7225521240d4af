/*
 * Defines eight serializable classes that carry flat records between the database layer and its
 * callers through data-contract serialization. Each class is only public properties marked
 * [DataMember], and each property reads or writes one private backing field with no validation,
 * conversion or checks across fields. No class refers to another, and none shares state with
 * another. A caller fills an instance through the setters, and a serializer reads it back through
 * the getters. Strings start as String.Empty, and the byte, int and DateTime fields start from
 * constants on DefaultValue, so a newly built instance holds no null strings until a setter
 * assigns one.
 */
using System;
using System.Data.Common;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Flat record of string settings plus a byte Status and a last_modified timestamp. No member
    /// sets Name or Order, so the serializer writes each member under its exact property name, in
    /// alphabetical order rather than declaration order. Matching on read is case-sensitive, so
    /// renaming or recasing a property such as dataLx or username breaks payloads that were already
    /// written.
    /// </summary>
    [DataContract]
    public class dm_io_address
    {
        /// <summary>
        /// The getter returns whatever the setter last stored, so null is possible after an
        /// explicit assignment, even though the field starts as String.Empty.
        /// </summary>
        [DataMember] public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember] public String IoType
        {
            get { return _ioType; }
            set { _ioType = value; }
        }
        [DataMember] public String dataLx
        {
            get { return _dataLx; }
            set { _dataLx = value; }
        }
        [DataMember] public String IpAddress
        {
            get { return _ipAddress; }
            set { _ipAddress = value; }
        }
        [DataMember] public String username
        {
            get { return _username; }
            set { _username = value; }
        }
        [DataMember] public String password
        {
            get { return _password; }
            set { _password = value; }
        }
        [DataMember] public String dataname
        {
            get { return _dataname; }
            set { _dataname = value; }
        }
        [DataMember] public String tbname
        {
            get { return _tbname; }
            set { _tbname = value; }
        }
        /// <summary>
        /// Status is a byte, so any value the caller computes must fit 0 to 255 before it can be
        /// assigned; the property itself does no range check.
        /// </summary>
        [DataMember] public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// Only the timestamp stored by the caller is held here; nothing in this class updates it
        /// when another property changes.
        /// </summary>
        [DataMember] public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }



        /// <summary>
        /// These initializers run only when the class is built with new. A data-contract serializer
        /// creates the object without running constructors or field initializers, so a member
        /// missing from an incoming payload stays at the CLR default (null, 0 or DateTime.MinValue)
        /// and not at the value set here.
        /// </summary>
        private String _unitId = String.Empty;
        private String _ioType = String.Empty;
        private String _dataLx = String.Empty;
        private String _ipAddress = String.Empty;
        private String _username = String.Empty;
        private String _password = String.Empty;
        private String _dataname = String.Empty;
        private String _tbname = String.Empty;
        /// <summary>
        /// The starting values come from DefaultValue constants in eroStandComm. Code that tests
        /// for an unset Status or date must compare against those same constants and not against 0
        /// or DateTime.MinValue, because a deserialized instance can hold either.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


    }

    /// <summary>
    /// Record keyed by userid and UnitId, with a name, Secret, Fee, Status, IoType, an expiry date
    /// and supperCode. It has the same flat property-over-field layout as dm_io_address, and it
    /// serializes and deserializes the same way.
    /// </summary>
    [DataContract]
    public class dm_io_his_user
    {
        [DataMember] public String userid
        {
            get { return _userid; }
            set { _userid = value; }
        }
        [DataMember] public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember] public String Name
        {
            get { return _name; }
            set { _name = value; }
        }
        /// <summary>
        /// Secret is serialized like every other member: it is written under its property name and
        /// holds exactly the string it was given.
        /// </summary>
        [DataMember] public String Secret
        {
            get { return _secret; }
            set { _secret = value; }
        }
        /// <summary>
        /// Fee is held as a string, so this class neither parses nor checks it; any numeric meaning
        /// is left to the code that reads it.
        /// </summary>
        [DataMember] public String Fee
        {
            get { return _fee; }
            set { _fee = value; }
        }
        [DataMember] public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember] public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        [DataMember] public String IoType
        {
            get { return _ioType; }
            set { _ioType = value; }
        }
        /// <summary>
        /// ExpiryDate and last_modified start from the same DefaultValue date constant, and the
        /// class does not enforce any order between the two dates.
        /// </summary>
        [DataMember] public DateTime ExpiryDate
        {
            get { return _expiryDate; }
            set { _expiryDate = value; }
        }
        [DataMember] public String supperCode
        {
            get { return _supperCode; }
            set { _supperCode = value; }
        }



        /// <summary>
        /// Backing fields in the same order as the properties; the same rule as in the other
        /// classes applies, so these initial values hold only for instances built with new.
        /// </summary>
        private String _userid = String.Empty;
        private String _unitId = String.Empty;
        private String _name = String.Empty;
        private String _secret = String.Empty;
        private String _fee = String.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private String _ioType = String.Empty;
        private DateTime _expiryDate = DefaultValue.DefaultValueForNullDate;
        private String _supperCode = String.Empty;


    }

    /// <summary>
    /// Record with a parent key, category, login strings, province, organization and city fields, a
    /// Status, and created/updated audit fields. Unlike the other classes here it has no UnitId
    /// member.
    /// </summary>
    [DataContract]
    public class dm_io_user
    {
        [DataMember] public String ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
        }
        [DataMember] public String IoCategory
        {
            get { return _ioCategory; }
            set { _ioCategory = value; }
        }
        /// <summary>
        /// The lowercase names username and password are the wire names as written, and matching on
        /// read is case-sensitive.
        /// </summary>
        [DataMember] public String username
        {
            get { return _username; }
            set { _username = value; }
        }
        [DataMember] public String password
        {
            get { return _password; }
            set { _password = value; }
        }
        [DataMember] public String provinceId
        {
            get { return _provinceId; }
            set { _provinceId = value; }
        }
        [DataMember] public String OrganizationCode
        {
            get { return _organizationCode; }
            set { _organizationCode = value; }
        }
        [DataMember] public String OrganizationName
        {
            get { return _organizationName; }
            set { _organizationName = value; }
        }
        [DataMember] public String CityId
        {
            get { return _cityId; }
            set { _cityId = value; }
        }
        [DataMember] public String CityName
        {
            get { return _cityName; }
            set { _cityName = value; }
        }
        [DataMember] public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember] public String CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }
        [DataMember] public String CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        /// <summary>
        /// CreatedDate and UpdatedDate are independent fields, so nothing stops UpdatedDate from
        /// being earlier than CreatedDate or left at its initial value.
        /// </summary>
        [DataMember] public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember] public String UpdatedById
        {
            get { return _updatedById; }
            set { _updatedById = value; }
        }
        [DataMember] public String UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }
        [DataMember] public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }



        /// <summary>
        /// Sixteen backing fields, one per property; the strings start empty and the three
        /// non-string fields start from DefaultValue constants.
        /// </summary>
        private String _parentId = String.Empty;
        private String _ioCategory = String.Empty;
        private String _username = String.Empty;
        private String _password = String.Empty;
        private String _provinceId = String.Empty;
        private String _organizationCode = String.Empty;
        private String _organizationName = String.Empty;
        private String _cityId = String.Empty;
        private String _cityName = String.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private String _createdById = String.Empty;
        private String _createdByName = String.Empty;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private String _updatedById = String.Empty;
        private String _updatedByName = String.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;


    }

    /// <summary>
    /// Region record holding region identifiers and names, administrative levels for both the
    /// region and a company region, managing-unit and staff fields, a Status and last_modified.
    /// </summary>
    [DataContract]
    public class RegionUnitRecord
    {
        /// <summary>
        /// ParentId here is an int, whereas dm_io_user and dm_mfxm_link declare ParentId as a
        /// String, so values cannot be copied between these classes without conversion.
        /// </summary>
        [DataMember] public int ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
        }
        [DataMember] public String RegionId
        {
            get { return _regionId; }
            set { _regionId = value; }
        }
        [DataMember] public String ParentRegionId
        {
            get { return _parentRegionId; }
            set { _parentRegionId = value; }
        }
        [DataMember] public String RegionName
        {
            get { return _regionName; }
            set { _regionName = value; }
        }
        /// <summary>
        /// AdminLevel and CompanyAdminLevel are separate bytes; the class keeps no relation between
        /// them or between AdminLevel and AdminLevelName.
        /// </summary>
        [DataMember] public byte AdminLevel
        {
            get { return _adminLevel; }
            set { _adminLevel = value; }
        }
        [DataMember] public String AdminLevelName
        {
            get { return _adminLevelName; }
            set { _adminLevelName = value; }
        }
        [DataMember] public String ManagingUnitName
        {
            get { return _managingUnitName; }
            set { _managingUnitName = value; }
        }
        /// <summary>
        /// gldwid is serialized under exactly that name; it is a plain string with no link to
        /// ManagingUnitName enforced here.
        /// </summary>
        [DataMember] public String gldwid
        {
            get { return _gldwid; }
            set { _gldwid = value; }
        }
        [DataMember] public String ManagingStaff
        {
            get { return _managingStaff; }
            set { _managingStaff = value; }
        }
        [DataMember] public String ManagingStaffCode
        {
            get { return _managingStaffCode; }
            set { _managingStaffCode = value; }
        }
        [DataMember] public String CompanyRegionId
        {
            get { return _companyRegionId; }
            set { _companyRegionId = value; }
        }
        [DataMember] public String CompanyRegionName
        {
            get { return _companyRegionName; }
            set { _companyRegionName = value; }
        }
        [DataMember] public byte CompanyAdminLevel
        {
            get { return _companyAdminLevel; }
            set { _companyAdminLevel = value; }
        }
        [DataMember] public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember] public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }



        /// <summary>
        /// The int and byte fields start from DefaultValue constants, and the strings start empty.
        /// </summary>
        private int _parentId = DefaultValue.DefaultValueForInt;
        private String _regionId = String.Empty;
        private String _parentRegionId = String.Empty;
        private String _regionName = String.Empty;
        private byte _adminLevel = DefaultValue.DefaultValueForByte;
        private String _adminLevelName = String.Empty;
        private String _managingUnitName = String.Empty;
        private String _gldwid = String.Empty;
        private String _managingStaff = String.Empty;
        private String _managingStaffCode = String.Empty;
        private String _companyRegionId = String.Empty;
        private String _companyRegionName = String.Empty;
        private byte _companyAdminLevel = DefaultValue.DefaultValueForByte;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


    }

    /// <summary>
    /// Link record joining a parent key, a mapped table, dybid and mf_mkid to a free-item entry
    /// with a name, business attribute, numeric range, unit and quantity, plus Status, UnitId and
    /// audit fields.
    /// </summary>
    [DataContract]
    public class dm_mfxm_link
    {
        [DataMember] public String ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
        }
        [DataMember] public String MappedTable
        {
            get { return _mappedTable; }
            set { _mappedTable = value; }
        }
        [DataMember] public String dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }
        [DataMember] public String mf_mkid
        {
            get { return _mf_mkid; }
            set { _mf_mkid = value; }
        }
        [DataMember] public String FreeParentId
        {
            get { return _freeParentId; }
            set { _freeParentId = value; }
        }
        [DataMember] public String FreeItemName
        {
            get { return _freeItemName; }
            set { _freeItemName = value; }
        }
        [DataMember] public String BusinessAttribute
        {
            get { return _businessAttribute; }
            set { _businessAttribute = value; }
        }
        /// <summary>
        /// FreeRangeStart and FreeRangeEnd are set independently, and the class does not check that
        /// the start is at most the end. For example, start 10 and end 5 are stored as given.
        /// </summary>
        [DataMember] public int FreeRangeStart
        {
            get { return _freeRangeStart; }
            set { _freeRangeStart = value; }
        }
        [DataMember] public int FreeRangeEnd
        {
            get { return _freeRangeEnd; }
            set { _freeRangeEnd = value; }
        }
        [DataMember] public String FreeUnit
        {
            get { return _freeUnit; }
            set { _freeUnit = value; }
        }
        /// <summary>
        /// FreeQuantity is a byte, so a caller holding an int must cast it. An unchecked cast of
        /// 300 wraps to 44, and a checked cast throws OverflowException.
        /// </summary>
        [DataMember] public byte FreeQuantity
        {
            get { return _freeQuantity; }
            set { _freeQuantity = value; }
        }
        [DataMember] public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember] public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember] public String CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }
        [DataMember] public String CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        [DataMember] public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember] public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        [DataMember] public String UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }
        [DataMember] public String UpdatedById
        {
            get { return _updatedById; }
            set { _updatedById = value; }
        }
        [DataMember] public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }



        /// <summary>
        /// Twenty backing fields, one per property; the three DateTime fields and the numeric
        /// fields start from DefaultValue constants.
        /// </summary>
        private String _parentId = String.Empty;
        private String _mappedTable = String.Empty;
        private String _dybid = String.Empty;
        private String _mf_mkid = String.Empty;
        private String _freeParentId = String.Empty;
        private String _freeItemName = String.Empty;
        private String _businessAttribute = String.Empty;
        private int _freeRangeStart = DefaultValue.DefaultValueForInt;
        private int _freeRangeEnd = DefaultValue.DefaultValueForInt;
        private String _freeUnit = String.Empty;
        private byte _freeQuantity = DefaultValue.DefaultValueForByte;
        private byte _status = DefaultValue.DefaultValueForByte;
        private String _unitId = String.Empty;
        private String _createdById = String.Empty;
        private String _createdByName = String.Empty;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private String _updatedByName = String.Empty;
        private String _updatedById = String.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


    }

    /// <summary>
    /// Node in a tree of tests, linked by Code and ParentCode, with an IsDirectory flag, a
    /// TestStatus flag, audit and publish fields, and a Version/PreviousVersion pair.
    /// </summary>
    [DataContract]
    public class HealthLiteracyTest
    {
        [DataMember] public String Code
        {
            get { return _code; }
            set { _code = value; }
        }
        /// <summary>
        /// ParentCode is only a string copy of another record's Code; this class does not resolve
        /// it or detect cycles.
        /// </summary>
        [DataMember] public String ParentCode
        {
            get { return _parentCode; }
            set { _parentCode = value; }
        }
        [DataMember] public String Name
        {
            get { return _name; }
            set { _name = value; }
        }
        [DataMember] public String Url
        {
            get { return _url; }
            set { _url = value; }
        }
        /// <summary>
        /// Both flags start false. A deserialized instance with the member missing also ends up
        /// false, because false is the CLR default for bool, so these two members behave the same
        /// on either path.
        /// </summary>
        [DataMember] public bool IsDirectory
        {
            get { return _isDirectory; }
            set { _isDirectory = value; }
        }
        [DataMember] public bool TestStatus
        {
            get { return _testStatus; }
            set { _testStatus = value; }
        }
        [DataMember] public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember] public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember] public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember] public String CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }
        [DataMember] public String CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        [DataMember] public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        [DataMember] public String UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }
        [DataMember] public DateTime PublishedDate
        {
            get { return _publishedDate; }
            set { _publishedDate = value; }
        }
        [DataMember] public String PublishedByName
        {
            get { return _publishedByName; }
            set { _publishedByName = value; }
        }
        [DataMember] public String PublishedById
        {
            get { return _publishedById; }
            set { _publishedById = value; }
        }
        [DataMember] public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        /// <summary>
        /// Version and PreviousVersion are plain bytes that the class never moves or increments; a
        /// caller that bumps Version must copy the old value into PreviousVersion itself, and a
        /// byte cannot go past 255.
        /// </summary>
        [DataMember] public byte Version
        {
            get { return _version; }
            set { _version = value; }
        }
        [DataMember] public byte PreviousVersion
        {
            get { return _previousVersion; }
            set { _previousVersion = value; }
        }



        /// <summary>
        /// Nineteen backing fields; the two bools start false, and the byte and DateTime fields
        /// start from DefaultValue constants.
        /// </summary>
        private String _code = String.Empty;
        private String _parentCode = String.Empty;
        private String _name = String.Empty;
        private String _url = String.Empty;
        private bool _isDirectory = false;
        private bool _testStatus = false;
        private String _unitId = String.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private String _createdById = String.Empty;
        private String _createdByName = String.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private String _updatedByName = String.Empty;
        private DateTime _publishedDate = DefaultValue.DefaultValueForNullDate;
        private String _publishedByName = String.Empty;
        private String _publishedById = String.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private byte _version = DefaultValue.DefaultValueForByte;
        private byte _previousVersion = DefaultValue.DefaultValueForByte;


    }

    /// <summary>
    /// Answer record tied to a set and a question by SetId and QuestionId, carrying the answer
    /// text, UnitId, Status, and created, updated and published audit fields.
    /// </summary>
    [DataContract]
    public class HealthLiteracyAnswer
    {
        /// <summary>
        /// SetId and QuestionId are free strings; nothing here checks that they match an existing
        /// HealthLiteracyQuestion.QuestionId or any other record.
        /// </summary>
        [DataMember] public String SetId
        {
            get { return _setId; }
            set { _setId = value; }
        }
        [DataMember] public String QuestionId
        {
            get { return _questionId; }
            set { _questionId = value; }
        }
        [DataMember] public String answer
        {
            get { return _answer; }
            set { _answer = value; }
        }
        [DataMember] public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember] public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember] public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember] public String CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }
        [DataMember] public String CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        [DataMember] public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        [DataMember] public String UpdatedById
        {
            get { return _updatedById; }
            set { _updatedById = value; }
        }
        [DataMember] public String UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }
        [DataMember] public DateTime PublishedDate
        {
            get { return _publishedDate; }
            set { _publishedDate = value; }
        }
        [DataMember] public String PublishedById
        {
            get { return _publishedById; }
            set { _publishedById = value; }
        }
        [DataMember] public String PublishedByName
        {
            get { return _publishedByName; }
            set { _publishedByName = value; }
        }
        [DataMember] public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }



        /// <summary>
        /// Fifteen backing fields; the same initializer rule as the classes above applies.
        /// </summary>
        private String _setId = String.Empty;
        private String _questionId = String.Empty;
        private String _answer = String.Empty;
        private String _unitId = String.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private String _createdById = String.Empty;
        private String _createdByName = String.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private String _updatedById = String.Empty;
        private String _updatedByName = String.Empty;
        private DateTime _publishedDate = DefaultValue.DefaultValueForNullDate;
        private String _publishedById = String.Empty;
        private String _publishedByName = String.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


    }

    /// <summary>
    /// Question record that can nest under another question through ParentQuestionId and belongs to
    /// a test through TestId, with question text, Remarks, Status, UnitId, and audit and publish
    /// fields.
    /// </summary>
    [DataContract]
    public class HealthLiteracyQuestion
    {
        [DataMember] public String QuestionId
        {
            get { return _questionId; }
            set { _questionId = value; }
        }
        /// <summary>
        /// ParentQuestionId and TestId are plain strings with no lookup or consistency check
        /// between them.
        /// </summary>
        [DataMember] public String ParentQuestionId
        {
            get { return _parentQuestionId; }
            set { _parentQuestionId = value; }
        }
        [DataMember] public String TestId
        {
            get { return _testId; }
            set { _testId = value; }
        }
        [DataMember] public String question
        {
            get { return _question; }
            set { _question = value; }
        }
        [DataMember] public String Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }
        [DataMember] public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember] public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember] public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember] public String CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }
        /// <summary>
        /// This class has no CreatedByName or UpdatedByName members; cjczyxm is its own string
        /// member, serialized under exactly that name.
        /// </summary>
        [DataMember] public String cjczyxm
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }
        [DataMember] public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        [DataMember] public String UpdatedById
        {
            get { return _updatedById; }
            set { _updatedById = value; }
        }
        /// <summary>
        /// PublishedDate, like the other dates, starts from the DefaultValue date constant and is
        /// set only by callers.
        /// </summary>
        [DataMember] public DateTime PublishedDate
        {
            get { return _publishedDate; }
            set { _publishedDate = value; }
        }
        [DataMember] public String PublishedById
        {
            get { return _publishedById; }
            set { _publishedById = value; }
        }
        [DataMember] public String PublishedByName
        {
            get { return _publishedByName; }
            set { _publishedByName = value; }
        }
        [DataMember] public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }



        /// <summary>
        /// Sixteen backing fields; the strings start empty, and the byte and DateTime fields start
        /// from DefaultValue constants.
        /// </summary>
        private String _questionId = String.Empty;
        private String _parentQuestionId = String.Empty;
        private String _testId = String.Empty;
        private String _question = String.Empty;
        private String _remarks = String.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private String _unitId = String.Empty;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private String _createdById = String.Empty;
        private String _cjczyxm = String.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private String _updatedById = String.Empty;
        private DateTime _publishedDate = DefaultValue.DefaultValueForNullDate;
        private String _publishedById = String.Empty;
        private String _publishedByName = String.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


    }

}
