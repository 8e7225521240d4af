/*
 * Carries one person's record as a data-contract object: identity, addresses, guardian and parent
 * details, enrollment and leave data, and created, updated and deleted stamps. Each property reads
 * and writes its private field directly, so the class enforces no required fields, formats or
 * relations between values. Strings start as String.Empty except BirthDate, which starts null.
 * Dates, decimals and ints start at DefaultValue constants, and flags start false. The property
 * names are the serialized member names, so renaming one breaks data exchanged under the old name.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Without an explicit Name or Namespace the contract name is the class name as written, lower
    /// case and underscores included, in a namespace derived from Database.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute]
    public class sj_jtet_jbda
    {

			/// <summary>
			/// Text fields start as String.Empty, so apart from BirthDate a new instance returns no
			/// null strings; a DataContractSerializer read skips these initializers and leaves
			/// members missing from the input null.
			/// </summary>
			private String _recordId = String.Empty;
			private String _serialNo = String.Empty;
			private String _cardNo = String.Empty;
			private String _name = String.Empty;
			private String _gender = String.Empty;
			/// <summary>
			/// EnrollDate is a DateTime while BirthDate below is a String, so the two dates are
			/// stored in different forms and nothing here parses or compares them.
			/// </summary>
			private DateTime _enrollDate = DefaultValue.DefaultValueForNullDate;
			/// <summary>
			/// BirthDate alone among the text fields starts as null rather than String.Empty, so
			/// string operations on it need a null check even on a freshly constructed object.
			/// </summary>
			private String _birthDate = null;

			private String _ethnicity = String.Empty;
			private String _photo = String.Empty;
			private String _studentRegNo = String.Empty;
			private String _homeAddress = String.Empty;
			/// <summary>
			/// Each address is held three ways, as a text value, an area id and a detail string,
			/// and no code keeps them in step: changing one leaves the other two as they were.
			/// </summary>
			private String _homeAddressAreaId = String.Empty;
			private String _homeAddressDetail = String.Empty;
			private String _registeredAddress = String.Empty;
			private String _registeredAreaId = String.Empty;
			private String _registeredAddressDetail = String.Empty;
			private String _householdType = String.Empty;
			/// <summary>
			/// IdCardNo and the phone fields are plain strings with no format or length check;
			/// whatever is assigned is what gets serialized.
			/// </summary>
			private String _idCardNo = String.Empty;
			private String _guardianName = String.Empty;
			private String _guardianPhone = String.Empty;
			private String _guardianRelation = String.Empty;
			private String _familySituation = String.Empty;
			/// <summary>
			/// The SocialStatus values are five separate strings, each starting empty and read or
			/// written on its own; no combined value is kept or derived from them.
			/// </summary>
			private String _socialStatusGm = String.Empty;

			private String _socialStatusRsxg = String.Empty;
			private String _socialStatusDxb = String.Empty;
			private String _socialStatusQmr = String.Empty;
			private String _socialStatusAh = String.Empty;
			private String _note = String.Empty;
			private String _reportDescription = String.Empty;
			private String _remark = String.Empty;
			private String _deliveryMethod = String.Empty;
			
			/// <summary>
			/// Flags default to false, so an unassigned flag cannot be told apart from one
			/// deliberately set to false.
			/// </summary>
			private bool _agreedToJoin = false;
			private bool _isSecondChild = false;
			/// <summary>
			/// The created, updated and deleted stamps each pair a time with an id and a name, and
			/// every part starts at its default. No setter records the current time or user, so
			/// callers must fill each part.
			/// </summary>
			private DateTime _createdTime = DefaultValue.DefaultValueForNullDate;
			private String _createdById = String.Empty;
			private String _createdByName = String.Empty;
			private String _deviceId = String.Empty;
			/// <summary>
			/// Status starts false and is independent of DeletedTime, DeleteReason and LeaveTime;
			/// assigning those does not change it.
			/// </summary>
			private bool _status = false;
			private DateTime _updatedTime = DefaultValue.DefaultValueForNullDate;
			private String _updatedById = String.Empty;
			private String _updatedByName = String.Empty;
			private DateTime _deletedTime = DefaultValue.DefaultValueForNullDate;
			private String _deletedById = String.Empty;
			private String _deletedByName = String.Empty;

			private String _deleteReason = String.Empty;
			private String _unitId = String.Empty;
			private String _kindergartenId = String.Empty;
			private bool _isResident = false;
			/// <summary>
			/// A record with no leave keeps LeaveTime at the null-date constant and LeaveReason
			/// empty, so that pair is what checks for an unset leave should compare against.
			/// </summary>
			private DateTime _leaveTime = DefaultValue.DefaultValueForNullDate;
			private String _leaveReason = String.Empty;
			private String _fatherName = String.Empty;
			/// <summary>
			/// Heights are Decimal and start at DefaultValue.DefaultValueForDecimal; ages are int
			/// and start at DefaultValue.DefaultValueForInt. Those constants are what an unassigned
			/// height or age holds.
			/// </summary>
			private Decimal _fatherHeight = DefaultValue.DefaultValueForDecimal;
			private String _fatherWorkUnit = String.Empty;
			private String _fatherProfession = String.Empty;
			private String _fatherPhone = String.Empty;
			/// <summary>
			/// Parent ages are stored as given, not computed from any date, so they do not change
			/// as time passes unless a caller rewrites them.
			/// </summary>
			private int _fatherAge = DefaultValue.DefaultValueForInt;
			private String _fatherEducation = String.Empty;
			private String _motherName = String.Empty;
			private Decimal _motherHeight = DefaultValue.DefaultValueForDecimal;
			private String _motherWorkUnit = String.Empty;
			private String _motherProfession = String.Empty;
			private String _motherPhone = String.Empty;
			private int _motherAge = DefaultValue.DefaultValueForInt;
			private String _motherEducation = String.Empty;
			
		/// <summary>
		/// The body is empty; starting values come from the field initializers, which run before
		/// it.
		/// </summary>
		public sj_jtet_jbda()
		{}

        /// <summary>
        /// No property sets an Order, so DataContractSerializer writes these members alphabetically
        /// by name, not in the order declared below.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
			public String RecordId
		{
			get
			{
				return _recordId;
			}
			set
			{
				_recordId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String SerialNo
		{
			get
			{
				return _serialNo;
			}
			set
			{
				_serialNo = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String CardNo
		{
			get
			{
				return _cardNo;
			}
			set
			{
				_cardNo = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String Name
		{
			get
			{
				return _name;
			}
			set
			{
				_name = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String Gender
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime EnrollDate
		{
			get
			{
				return _enrollDate;
			}
			set
			{
				_enrollDate = value;
			}
		}

		/// <summary>
		/// With the data member's default settings, an unset BirthDate is serialized as a null
		/// element, while the other unset strings are written as empty values.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
		public String BirthDate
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String Ethnicity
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String Photo
		{
			get
			{
				return _photo;
			}
			set
			{
				_photo = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String StudentRegNo
		{
			get
			{
				return _studentRegNo;
			}
			set
			{
				_studentRegNo = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String HomeAddress
		{
			get
			{
				return _homeAddress;
			}
			set
			{
				_homeAddress = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String HomeAddressAreaId
		{
			get
			{
				return _homeAddressAreaId;
			}
			set
			{
				_homeAddressAreaId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String HomeAddressDetail
		{
			get
			{
				return _homeAddressDetail;
			}
			set
			{
				_homeAddressDetail = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String RegisteredAddress
		{
			get
			{
				return _registeredAddress;
			}
			set
			{
				_registeredAddress = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String RegisteredAreaId
		{
			get
			{
				return _registeredAreaId;
			}
			set
			{
				_registeredAreaId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String RegisteredAddressDetail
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String HouseholdType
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String IdCardNo
		{
			get
			{
				return _idCardNo;
			}
			set
			{
				_idCardNo = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String GuardianName
		{
			get
			{
				return _guardianName;
			}
			set
			{
				_guardianName = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String GuardianPhone
		{
			get
			{
				return _guardianPhone;
			}
			set
			{
				_guardianPhone = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String GuardianRelation
		{
			get
			{
				return _guardianRelation;
			}
			set
			{
				_guardianRelation = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String FamilySituation
		{
			get
			{
				return _familySituation;
			}
			set
			{
				_familySituation = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String SocialStatusGm
		{
			get
			{
				return _socialStatusGm;
			}
			set
			{
				_socialStatusGm = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String SocialStatusRsxg
		{
			get
			{
				return _socialStatusRsxg;
			}
			set
			{
				_socialStatusRsxg = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String SocialStatusDxb
		{
			get
			{
				return _socialStatusDxb;
			}
			set
			{
				_socialStatusDxb = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String SocialStatusQmr
		{
			get
			{
				return _socialStatusQmr;
			}
			set
			{
				_socialStatusQmr = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String SocialStatusAh
		{
			get
			{
				return _socialStatusAh;
			}
			set
			{
				_socialStatusAh = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String Note
		{
			get
			{
				return _note;
			}
			set
			{
				_note = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String ReportDescription
		{
			get
			{
				return _reportDescription;
			}
			set
			{
				_reportDescription = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String Remark
		{
			get
			{
				return _remark;
			}
			set
			{
				_remark = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String DeliveryMethod
		{
			get
			{
				return _deliveryMethod;
			}
			set
			{
				_deliveryMethod = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool AgreedToJoin
		{
			get
			{
				return _agreedToJoin;
			}
			set
			{
				_agreedToJoin = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool IsSecondChild
		{
			get
			{
				return _isSecondChild;
			}
			set
			{
				_isSecondChild = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime CreatedTime
		{
			get
			{
				return _createdTime;
			}
			set
			{
				_createdTime = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String CreatedById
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String CreatedByName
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String DeviceId
		{
			get
			{
				return _deviceId;
			}
			set
			{
				_deviceId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool Status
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime UpdatedTime
		{
			get
			{
				return _updatedTime;
			}
			set
			{
				_updatedTime = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String UpdatedById
		{
			get
			{
				return _updatedById;
			}
			set
			{
				_updatedById = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String UpdatedByName
		{
			get
			{
				return _updatedByName;
			}
			set
			{
				_updatedByName = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime DeletedTime
		{
			get
			{
				return _deletedTime;
			}
			set
			{
				_deletedTime = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String DeletedById
		{
			get
			{
				return _deletedById;
			}
			set
			{
				_deletedById = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String DeletedByName
		{
			get
			{
				return _deletedByName;
			}
			set
			{
				_deletedByName = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String DeleteReason
		{
			get
			{
				return _deleteReason;
			}
			set
			{
				_deleteReason = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String UnitId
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
		/// KindergartenId and UnitId are separate strings; nothing here checks that either refers
		/// to an existing record or that they agree.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute]
		public String KindergartenId
		{
			get
			{
				return _kindergartenId;
			}
			set
			{
				_kindergartenId = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool IsResident
		{
			get
			{
				return _isResident;
			}
			set
			{
				_isResident = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime LeaveTime
		{
			get
			{
				return _leaveTime;
			}
			set
			{
				_leaveTime = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String LeaveReason
		{
			get
			{
				return _leaveReason;
			}
			set
			{
				_leaveReason = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String FatherName
		{
			get
			{
				return _fatherName;
			}
			set
			{
				_fatherName = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public Decimal FatherHeight
		{
			get
			{
				return _fatherHeight;
			}
			set
			{
				_fatherHeight = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String FatherWorkUnit
		{
			get
			{
				return _fatherWorkUnit;
			}
			set
			{
				_fatherWorkUnit = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String FatherProfession
		{
			get
			{
				return _fatherProfession;
			}
			set
			{
				_fatherProfession = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String FatherPhone
		{
			get
			{
				return _fatherPhone;
			}
			set
			{
				_fatherPhone = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public int FatherAge
		{
			get
			{
				return _fatherAge;
			}
			set
			{
				_fatherAge = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String FatherEducation
		{
			get
			{
				return _fatherEducation;
			}
			set
			{
				_fatherEducation = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String MotherName
		{
			get
			{
				return _motherName;
			}
			set
			{
				_motherName = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public Decimal MotherHeight
		{
			get
			{
				return _motherHeight;
			}
			set
			{
				_motherHeight = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String MotherWorkUnit
		{
			get
			{
				return _motherWorkUnit;
			}
			set
			{
				_motherWorkUnit = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String MotherProfession
		{
			get
			{
				return _motherProfession;
			}
			set
			{
				_motherProfession = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String MotherPhone
		{
			get
			{
				return _motherPhone;
			}
			set
			{
				_motherPhone = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public int MotherAge
		{
			get
			{
				return _motherAge;
			}
			set
			{
				_motherAge = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String MotherEducation
		{
			get
			{
				return _motherEducation;
			}
			set
			{
				_motherEducation = value;
			}
		}

    }
}
