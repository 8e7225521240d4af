/*
 * Holds one person's basic information record as a flat, serializable set of values. It covers
 * identifiers for the user, archive, grid and unit, the person's identity, contact and address
 * details, and a parallel set of New values for the same details. It also holds scheduling and
 * sign data, a group of housing and fwjg_ fields, fill and storage data, audit stamps, a status
 * byte and two flags. Each value has a private field and a public property that reads and writes
 * it directly. Nothing in the class links the original and New values or derives one field from
 * another, so the code that fills the object keeps them consistent.
 */
using System;
using System.Data.SqlClient;
using System.Data.OleDb;

using eroStandComm;
using System.Data.Common;
using System.Runtime.Serialization;

namespace Database
{
    #region BasicInfoRecord2
    /// <summary>
    /// Only DataMember properties are serialized, which here covers every property; with no Order
    /// given, DataContractSerializer writes them in alphabetical order of name rather than
    /// declaration order. Property names are the element names on the wire, so renaming one,
    /// including lower-case ones such as fwjg_sheng_dqid, breaks peers that still use the old name.
    /// </summary>
    [DataContract]
    public class BasicInfoRecord2
    {
        #region -Model-

        /// <summary>
        /// String fields start as string.Empty so a new object never returns null text.
        /// DataContractSerializer does not run field initializers or the constructor, so when an
        /// incoming message lacks a member that string is null rather than empty, and readers
        /// should allow for both.
        /// </summary>
        string _userId = string.Empty;
        string _archiveId = string.Empty;
        string _gridId = string.Empty;
        string _n_grid = string.Empty;
        string _personName = string.Empty;
        string _gender = string.Empty;
        string _idCardType = string.Empty;
        string _idCardNumber = string.Empty;
        /// <summary>
        /// Unset dates hold DefaultValue.DefaultValueForNullDate because DateTime cannot be null. A
        /// deserialized object missing the member holds DateTime.MinValue instead, so a check for
        /// an unset date may need to accept either value.
        /// </summary>
        DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
        string _age = string.Empty;
        string _phoneNumber = string.Empty;
        string _nationality = string.Empty;
        string _ethnicity = string.Empty;
        string _educationLevel = string.Empty;
        string _occupation = string.Empty;
        string _registeredAddressAreaId = string.Empty;
        string _registeredAddressRegionId = string.Empty;
        string _registeredAddressRegionName = string.Empty;
        string _registeredAddressDetail = string.Empty;
        string _householdType = string.Empty;
        string _currentAddressAreaId = string.Empty;
        string _currentAddressRegionId = string.Empty;
        string _currentAddressRegionName = string.Empty;
        string _currentAddressDetail = string.Empty;
        string _archiveNumber = string.Empty;
        string _contactCardNumber = string.Empty;
        string _familyRelation = string.Empty;
        /// <summary>
        /// The New fields mirror the original identity, contact, household and address fields one
        /// for one and are stored separately. Writing NewPersonName, for example, leaves PersonName
        /// unchanged, and nothing here copies or compares the two sets.
        /// </summary>
        string _newPersonName = string.Empty;
        string _newIdCardType = string.Empty;
        string _newIdCardNumber = string.Empty;
        DateTime _newBirthDate = DefaultValue.DefaultValueForNullDate;
        string _newAge = string.Empty;
        string _newPhoneNumber = string.Empty;
        string _newNationality = string.Empty;
        string _newRegisteredAddressAreaId = string.Empty;
        string _newRegisteredAddressRegionId = string.Empty;
        string _newRegisteredAddressRegionName = string.Empty;
        string _newRegisteredAddressDetail = string.Empty;
        string _newEthnicity = string.Empty;
        string _newHouseholdType = string.Empty;
        string _newEducationLevel = string.Empty;
        string _newOccupation = string.Empty;
        string _newCurrentAddressAreaId = string.Empty;
        string _newCurrentAddressRegionId = string.Empty;
        string _newCurrentAddressRegionName = string.Empty;
        string _newCurrentAddressDetail = string.Empty;
        /// <summary>
        /// n_dabh is a separate string and is not derived from ArchiveNumber or ArchiveId.
        /// </summary>
        string _n_dabh = string.Empty;
        string _newFamilyRelation = string.Empty;
        /// <summary>
        /// ScheduledTime uses the same unset-date default as the other DateTime fields.
        /// </summary>
        DateTime _scheduledTime = DefaultValue.DefaultValueForNullDate;
        string _signStatus = string.Empty;
        string _floatingPopulationStatus = string.Empty;
        string _housingCode = string.Empty;
        string _housingName = string.Empty;
        /// <summary>
        /// The fwjg_ strings come in sheng, xian and xiang groups, with HousingCityId and
        /// HousingCityName between them; each is stored as given and none is looked up from
        /// another.
        /// </summary>
        string _fwjg_sheng_dqid = string.Empty;
        string _fwjg_sheng_dqmc = string.Empty;
        string _housingCityId = string.Empty;
        string _housingCityName = string.Empty;
        string _fwjg_xian_dqid = string.Empty;
        string _fwjg_xian_dqmc = string.Empty;
        string _fwjg_xian_dwid = string.Empty;
        string _fwjg_xian_dwmc = string.Empty;
        string _fwjg_xiang_dqid = string.Empty;
        string _fwjg_xiang_dqmc = string.Empty;
        string _fwjg_xiang_dwid = string.Empty;
        string _fwjg_xiang_dwmc = string.Empty;
        /// <summary>
        /// HousingDate, FillDate and CreatedDate each start at the unset-date default and are set
        /// independently of one another.
        /// </summary>
        DateTime _housingDate = DefaultValue.DefaultValueForNullDate;
        string _housingOwner = string.Empty;
        string _fwysid = string.Empty;
        DateTime _fillDate = DefaultValue.DefaultValueForNullDate;
        string _fillPerson = string.Empty;
        /// <summary>
        /// StorageId and TransferSourceId are plain strings; nothing here checks that they refer to
        /// an existing record.
        /// </summary>
        string _storageId = string.Empty;
        string _transferSourceId = string.Empty;
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        string _createdByName = string.Empty;
        string _createdById = string.Empty;
        /// <summary>
        /// Status is a byte, so 0 to 255, starting at DefaultValue.DefaultValueForByte; no values
        /// are named here.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        string _unitId = string.Empty;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Both flags start false, and false is also the type default, so a new object and one
        /// deserialized without these members agree on them. They are set independently and may
        /// both be true.
        /// </summary>
        bool _notSubmittedFlag = false;
        bool _verifiedFlag = false;

        #endregion

        #region -Constructor-

        /// <summary>
        /// Empty; every default comes from the field initializers, which run before this body when
        /// the object is created with new.
        /// </summary>
        public BasicInfoRecord2()
        {
        }
        #endregion

        #region -Propertys-

        /// <summary>
        /// Each property below passes its field straight through with no validation, so null, empty
        /// or any text is accepted.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _userId;
            }

            set
            {
                _userId = value;
            }
        }

        [DataMember]
        public string ArchiveId
        {
            get
            {
                return _archiveId;
            }

            set
            {
                _archiveId = value;
            }
        }

        [DataMember]
        public string GridId
        {
            get
            {
                return _gridId;
            }

            set
            {
                _gridId = value;
            }
        }

        /// <summary>
        /// n_grid and GridId are two separate values; setting one leaves the other unchanged.
        /// </summary>
        [DataMember]
        public string n_grid
        {
            get
            {
                return _n_grid;
            }

            set
            {
                _n_grid = value;
            }
        }

        [DataMember]
        public string PersonName
        {
            get
            {
                return _personName;
            }

            set
            {
                _personName = value;
            }
        }

        [DataMember]
        public string Gender
        {
            get
            {
                return _gender;
            }

            set
            {
                _gender = value;
            }
        }

        /// <summary>
        /// IdCardType and IdCardNumber are stored as given; the number is not checked against the
        /// type, BirthDate or Gender.
        /// </summary>
        [DataMember]
        public string IdCardType
        {
            get
            {
                return _idCardType;
            }

            set
            {
                _idCardType = value;
            }
        }

        [DataMember]
        public string IdCardNumber
        {
            get
            {
                return _idCardNumber;
            }

            set
            {
                _idCardNumber = value;
            }
        }

        /// <summary>
        /// BirthDate has no link to Age: if a caller sets BirthDate on a new object and never
        /// writes Age, Age stays string.Empty.
        /// </summary>
        [DataMember]
        public DateTime BirthDate
        {
            get
            {
                return _birthDate;
            }

            set
            {
                _birthDate = value;
            }
        }

        /// <summary>
        /// Age is text, so a value such as "35" is held exactly as written and no numeric range is
        /// enforced.
        /// </summary>
        [DataMember]
        public string Age
        {
            get
            {
                return _age;
            }

            set
            {
                _age = value;
            }
        }

        /// <summary>
        /// PhoneNumber is stored as text, so leading zeros and separators are kept exactly as
        /// supplied.
        /// </summary>
        [DataMember]
        public string PhoneNumber
        {
            get
            {
                return _phoneNumber;
            }

            set
            {
                _phoneNumber = value;
            }
        }

        [DataMember]
        public string Nationality
        {
            get
            {
                return _nationality;
            }

            set
            {
                _nationality = value;
            }
        }

        [DataMember]
        public string Ethnicity
        {
            get
            {
                return _ethnicity;
            }

            set
            {
                _ethnicity = value;
            }
        }

        [DataMember]
        public string EducationLevel
        {
            get
            {
                return _educationLevel;
            }

            set
            {
                _educationLevel = value;
            }
        }

        [DataMember]
        public string Occupation
        {
            get
            {
                return _occupation;
            }

            set
            {
                _occupation = value;
            }
        }

        /// <summary>
        /// The registered address is held in four parts: an area id, a region id, a region name and
        /// free detail text. The region name is not looked up from the region id, so the two can
        /// disagree if only one is written.
        /// </summary>
        [DataMember]
        public string RegisteredAddressAreaId
        {
            get
            {
                return _registeredAddressAreaId;
            }

            set
            {
                _registeredAddressAreaId = value;
            }
        }

        [DataMember]
        public string RegisteredAddressRegionId
        {
            get
            {
                return _registeredAddressRegionId;
            }

            set
            {
                _registeredAddressRegionId = value;
            }
        }

        [DataMember]
        public string RegisteredAddressRegionName
        {
            get
            {
                return _registeredAddressRegionName;
            }

            set
            {
                _registeredAddressRegionName = value;
            }
        }

        [DataMember]
        public string RegisteredAddressDetail
        {
            get
            {
                return _registeredAddressDetail;
            }

            set
            {
                _registeredAddressDetail = value;
            }
        }

        /// <summary>
        /// HouseholdType accepts any string; no allowed values are checked here.
        /// </summary>
        [DataMember]
        public string HouseholdType
        {
            get
            {
                return _householdType;
            }

            set
            {
                _householdType = value;
            }
        }

        /// <summary>
        /// The current address has the same four-part shape as the registered address and is stored
        /// separately, so updating it means writing each of the four current properties; none
        /// follows from the registered ones.
        /// </summary>
        [DataMember]
        public string CurrentAddressAreaId
        {
            get
            {
                return _currentAddressAreaId;
            }

            set
            {
                _currentAddressAreaId = value;
            }
        }

        [DataMember]
        public string CurrentAddressRegionId
        {
            get
            {
                return _currentAddressRegionId;
            }

            set
            {
                _currentAddressRegionId = value;
            }
        }

        [DataMember]
        public string CurrentAddressRegionName
        {
            get
            {
                return _currentAddressRegionName;
            }

            set
            {
                _currentAddressRegionName = value;
            }
        }

        [DataMember]
        public string CurrentAddressDetail
        {
            get
            {
                return _currentAddressDetail;
            }

            set
            {
                _currentAddressDetail = value;
            }
        }

        /// <summary>
        /// ArchiveNumber is a separate string from ArchiveId and n_dabh; no link among them is kept
        /// here.
        /// </summary>
        [DataMember]
        public string ArchiveNumber
        {
            get
            {
                return _archiveNumber;
            }

            set
            {
                _archiveNumber = value;
            }
        }

        [DataMember]
        public string ContactCardNumber
        {
            get
            {
                return _contactCardNumber;
            }

            set
            {
                _contactCardNumber = value;
            }
        }

        [DataMember]
        public string FamilyRelation
        {
            get
            {
                return _familyRelation;
            }

            set
            {
                _familyRelation = value;
            }
        }

        /// <summary>
        /// NewPersonName writes only its own field; PersonName is untouched, so both names remain
        /// readable side by side.
        /// </summary>
        [DataMember]
        public string NewPersonName
        {
            get
            {
                return _newPersonName;
            }

            set
            {
                _newPersonName = value;
            }
        }

        [DataMember]
        public string NewIdCardType
        {
            get
            {
                return _newIdCardType;
            }

            set
            {
                _newIdCardType = value;
            }
        }

        [DataMember]
        public string NewIdCardNumber
        {
            get
            {
                return _newIdCardNumber;
            }

            set
            {
                _newIdCardNumber = value;
            }
        }

        /// <summary>
        /// NewBirthDate and NewAge are independent, like BirthDate and Age; setting NewBirthDate
        /// leaves NewAge, BirthDate and Age unchanged.
        /// </summary>
        [DataMember]
        public DateTime NewBirthDate
        {
            get
            {
                return _newBirthDate;
            }

            set
            {
                _newBirthDate = value;
            }
        }

        [DataMember]
        public string NewAge
        {
            get
            {
                return _newAge;
            }

            set
            {
                _newAge = value;
            }
        }

        [DataMember]
        public string NewPhoneNumber
        {
            get
            {
                return _newPhoneNumber;
            }

            set
            {
                _newPhoneNumber = value;
            }
        }

        [DataMember]
        public string NewNationality
        {
            get
            {
                return _newNationality;
            }

            set
            {
                _newNationality = value;
            }
        }

        /// <summary>
        /// The New registered address repeats the four-part shape; NewRegisteredAddressRegionName
        /// is not derived from NewRegisteredAddressRegionId.
        /// </summary>
        [DataMember]
        public string NewRegisteredAddressAreaId
        {
            get
            {
                return _newRegisteredAddressAreaId;
            }

            set
            {
                _newRegisteredAddressAreaId = value;
            }
        }

        [DataMember]
        public string NewRegisteredAddressRegionId
        {
            get
            {
                return _newRegisteredAddressRegionId;
            }

            set
            {
                _newRegisteredAddressRegionId = value;
            }
        }

        [DataMember]
        public string NewRegisteredAddressRegionName
        {
            get
            {
                return _newRegisteredAddressRegionName;
            }

            set
            {
                _newRegisteredAddressRegionName = value;
            }
        }

        [DataMember]
        public string NewRegisteredAddressDetail
        {
            get
            {
                return _newRegisteredAddressDetail;
            }

            set
            {
                _newRegisteredAddressDetail = value;
            }
        }

        [DataMember]
        public string NewEthnicity
        {
            get
            {
                return _newEthnicity;
            }

            set
            {
                _newEthnicity = value;
            }
        }

        [DataMember]
        public string NewHouseholdType
        {
            get
            {
                return _newHouseholdType;
            }

            set
            {
                _newHouseholdType = value;
            }
        }

        [DataMember]
        public string NewEducationLevel
        {
            get
            {
                return _newEducationLevel;
            }

            set
            {
                _newEducationLevel = value;
            }
        }

        [DataMember]
        public string NewOccupation
        {
            get
            {
                return _newOccupation;
            }

            set
            {
                _newOccupation = value;
            }
        }

        /// <summary>
        /// The New current address also has four independent parts and does not fall back to the
        /// original current address when left empty.
        /// </summary>
        [DataMember]
        public string NewCurrentAddressAreaId
        {
            get
            {
                return _newCurrentAddressAreaId;
            }

            set
            {
                _newCurrentAddressAreaId = value;
            }
        }

        [DataMember]
        public string NewCurrentAddressRegionId
        {
            get
            {
                return _newCurrentAddressRegionId;
            }

            set
            {
                _newCurrentAddressRegionId = value;
            }
        }

        [DataMember]
        public string NewCurrentAddressRegionName
        {
            get
            {
                return _newCurrentAddressRegionName;
            }

            set
            {
                _newCurrentAddressRegionName = value;
            }
        }

        [DataMember]
        public string NewCurrentAddressDetail
        {
            get
            {
                return _newCurrentAddressDetail;
            }

            set
            {
                _newCurrentAddressDetail = value;
            }
        }

        /// <summary>
        /// n_dabh sits among the New properties but has no original counterpart in this class.
        /// </summary>
        [DataMember]
        public string n_dabh
        {
            get
            {
                return _n_dabh;
            }

            set
            {
                _n_dabh = value;
            }
        }

        [DataMember]
        public string NewFamilyRelation
        {
            get
            {
                return _newFamilyRelation;
            }

            set
            {
                _newFamilyRelation = value;
            }
        }

        /// <summary>
        /// ScheduledTime stays at the unset-date default until assigned.
        /// </summary>
        [DataMember]
        public DateTime ScheduledTime
        {
            get
            {
                return _scheduledTime;
            }

            set
            {
                _scheduledTime = value;
            }
        }

        /// <summary>
        /// SignStatus and FloatingPopulationStatus are free text; no allowed values are enforced,
        /// and they do not affect any other member.
        /// </summary>
        [DataMember]
        public string SignStatus
        {
            get
            {
                return _signStatus;
            }

            set
            {
                _signStatus = value;
            }
        }

        [DataMember]
        public string FloatingPopulationStatus
        {
            get
            {
                return _floatingPopulationStatus;
            }

            set
            {
                _floatingPopulationStatus = value;
            }
        }

        /// <summary>
        /// HousingCode and HousingName are stored apart; setting the code does not fill in the
        /// name.
        /// </summary>
        [DataMember]
        public string HousingCode
        {
            get
            {
                return _housingCode;
            }

            set
            {
                _housingCode = value;
            }
        }

        [DataMember]
        public string HousingName
        {
            get
            {
                return _housingName;
            }

            set
            {
                _housingName = value;
            }
        }

        /// <summary>
        /// The fwjg_sheng_ pair is written and read as given; the class does not resolve one from
        /// the other.
        /// </summary>
        [DataMember]
        public string fwjg_sheng_dqid
        {
            get
            {
                return _fwjg_sheng_dqid;
            }

            set
            {
                _fwjg_sheng_dqid = value;
            }
        }

        [DataMember]
        public string fwjg_sheng_dqmc
        {
            get
            {
                return _fwjg_sheng_dqmc;
            }

            set
            {
                _fwjg_sheng_dqmc = value;
            }
        }

        /// <summary>
        /// HousingCityId and HousingCityName are independent strings; a mismatch between them is
        /// not detected here.
        /// </summary>
        [DataMember]
        public string HousingCityId
        {
            get
            {
                return _housingCityId;
            }

            set
            {
                _housingCityId = value;
            }
        }

        [DataMember]
        public string HousingCityName
        {
            get
            {
                return _housingCityName;
            }

            set
            {
                _housingCityName = value;
            }
        }

        /// <summary>
        /// The fwjg_xian_ group holds four strings, dqid, dqmc, dwid and dwmc, each with its own
        /// field and no link to the others.
        /// </summary>
        [DataMember]
        public string fwjg_xian_dqid
        {
            get
            {
                return _fwjg_xian_dqid;
            }

            set
            {
                _fwjg_xian_dqid = value;
            }
        }

        [DataMember]
        public string fwjg_xian_dqmc
        {
            get
            {
                return _fwjg_xian_dqmc;
            }

            set
            {
                _fwjg_xian_dqmc = value;
            }
        }

        [DataMember]
        public string fwjg_xian_dwid
        {
            get
            {
                return _fwjg_xian_dwid;
            }

            set
            {
                _fwjg_xian_dwid = value;
            }
        }

        [DataMember]
        public string fwjg_xian_dwmc
        {
            get
            {
                return _fwjg_xian_dwmc;
            }

            set
            {
                _fwjg_xian_dwmc = value;
            }
        }

        /// <summary>
        /// The fwjg_xiang_ group has the same four-string shape as the fwjg_xian_ group and is
        /// equally independent of it.
        /// </summary>
        [DataMember]
        public string fwjg_xiang_dqid
        {
            get
            {
                return _fwjg_xiang_dqid;
            }

            set
            {
                _fwjg_xiang_dqid = value;
            }
        }

        [DataMember]
        public string fwjg_xiang_dqmc
        {
            get
            {
                return _fwjg_xiang_dqmc;
            }

            set
            {
                _fwjg_xiang_dqmc = value;
            }
        }

        [DataMember]
        public string fwjg_xiang_dwid
        {
            get
            {
                return _fwjg_xiang_dwid;
            }

            set
            {
                _fwjg_xiang_dwid = value;
            }
        }

        [DataMember]
        public string fwjg_xiang_dwmc
        {
            get
            {
                return _fwjg_xiang_dwmc;
            }

            set
            {
                _fwjg_xiang_dwmc = value;
            }
        }

        [DataMember]
        public DateTime HousingDate
        {
            get
            {
                return _housingDate;
            }

            set
            {
                _housingDate = value;
            }
        }

        /// <summary>
        /// HousingOwner is free text; it is not matched against PersonName.
        /// </summary>
        [DataMember]
        public string HousingOwner
        {
            get
            {
                return _housingOwner;
            }

            set
            {
                _housingOwner = value;
            }
        }

        /// <summary>
        /// fwysid is stored as given, with no check against the other housing fields.
        /// </summary>
        [DataMember]
        public string fwysid
        {
            get
            {
                return _fwysid;
            }

            set
            {
                _fwysid = value;
            }
        }

        /// <summary>
        /// FillDate and FillPerson are set separately; assigning FillPerson does not stamp
        /// FillDate.
        /// </summary>
        [DataMember]
        public DateTime FillDate
        {
            get
            {
                return _fillDate;
            }

            set
            {
                _fillDate = value;
            }
        }

        [DataMember]
        public string FillPerson
        {
            get
            {
                return _fillPerson;
            }

            set
            {
                _fillPerson = value;
            }
        }

        /// <summary>
        /// StorageId and TransferSourceId are plain strings with no lookup or validation.
        /// </summary>
        [DataMember]
        public string StorageId
        {
            get
            {
                return _storageId;
            }

            set
            {
                _storageId = value;
            }
        }

        [DataMember]
        public string TransferSourceId
        {
            get
            {
                return _transferSourceId;
            }

            set
            {
                _transferSourceId = value;
            }
        }

        /// <summary>
        /// Creation stamps are not filled automatically; CreatedDate, CreatedByName and CreatedById
        /// keep their defaults until a caller writes them.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get
            {
                return _createdDate;
            }

            set
            {
                _createdDate = value;
            }
        }

        [DataMember]
        public string CreatedByName
        {
            get
            {
                return _createdByName;
            }

            set
            {
                _createdByName = value;
            }
        }

        [DataMember]
        public string CreatedById
        {
            get
            {
                return _createdById;
            }

            set
            {
                _createdById = value;
            }
        }

        /// <summary>
        /// Status is a byte, so any value from 0 to 255 is accepted.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get
            {
                return _status;
            }

            set
            {
                _status = value;
            }
        }

        [DataMember]
        public string UnitId
        {
            get
            {
                return _unitId;
            }

            set
            {
                _unitId = value;
            }
        }

        /// <summary>
        /// last_modified changes only when assigned directly; writing other properties leaves it as
        /// it was.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }

            set
            {
                _last_modified = value;
            }
        }

        /// <summary>
        /// NotSubmittedFlag and VerifiedFlag are independent; setting VerifiedFlag to true does not
        /// clear NotSubmittedFlag, so all four combinations can occur.
        /// </summary>
        [DataMember]
        public bool NotSubmittedFlag
        {
            get
            {
                return _notSubmittedFlag;
            }

            set
            {
                _notSubmittedFlag = value;
            }
        }

        /// <summary>
        /// VerifiedFlag is serialized as a plain boolean; a deserialized object lacking it reads
        /// false, the same as a new one.
        /// </summary>
        [DataMember]
        public bool VerifiedFlag
        {
            get
            {
                return _verifiedFlag;
            }

            set
            {
                _verifiedFlag = value;
            }
        }
        #endregion
    }
    #endregion
}
