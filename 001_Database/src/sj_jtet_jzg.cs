/*
 * Carries one staff member's record as a data-contract object: identity, addresses, job and
 * qualification details, kindergarten link and audit stamps. Every property reads and writes its
 * private field directly, with no validation or derived values, so consistency between fields
 * rests with callers. A new instance starts with empty strings (BirthDate excepted), false flags
 * and DefaultValue constants for numbers and dates. The property names are the serialized member
 * names.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Name or Namespace set, the contract uses the class name as written and a namespace
    /// derived from Database.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute]
    public class sj_jtet_jzg
    {

			/// <summary>
			/// Text fields start as String.Empty; a DataContractSerializer read does not run these
			/// initializers, so members absent from the input come back null.
			/// </summary>
			private String _staffId = String.Empty;
			private String _name = String.Empty;
			private String _gender = String.Empty;
			/// <summary>
			/// Age and TeachingStartYear are separate stored ints starting at
			/// DefaultValue.DefaultValueForInt; Age is not computed from BirthDate or from any
			/// year, so it stays as assigned.
			/// </summary>
			private int _age = DefaultValue.DefaultValueForInt;
			/// <summary>
			/// BirthDate alone among the text fields starts null, so callers must handle a null
			/// value here even on a freshly built object.
			/// </summary>
			private String _birthDate = null;

			private String _ethnicity = String.Empty;
			private String _employeeNo = String.Empty;
			private String _registeredAddress = String.Empty;
			private String _registeredAreaId = String.Empty;
			private String _registeredAddressDetail = String.Empty;
			private String _homeAddress = String.Empty;
			private String _homeAreaId = String.Empty;
			private String _homeAddressDetail = String.Empty;
			private String _position = String.Empty;
			
			private String _title = String.Empty;
			private String _phoneNumber = String.Empty;
			private String _educationLevel = String.Empty;
			private String _graduateSchool = String.Empty;
			/// <summary>
			/// JoinDate and LeaveDate start at the null-date constant, and IsOnDuty is kept apart
			/// from them: setting LeaveDate does not clear IsOnDuty, and the reverse is also true.
			/// </summary>
			private DateTime _joinDate = DefaultValue.DefaultValueForNullDate;
			private bool _isOnDuty = false;
			private DateTime _leaveDate = DefaultValue.DefaultValueForNullDate;
			private int _teachingStartYear = DefaultValue.DefaultValueForInt;
			/// <summary>
			/// KindergartenName is stored next to KindergartenId rather than looked up from it, so
			/// a change of kindergarten must update both or they drift apart.
			/// </summary>
			private String _kindergartenId = String.Empty;
			private String _kindergartenName = String.Empty;
			private bool _isHeadTeacher = false;

			/// <summary>
			/// Created, updated and deleted stamps each pair a date with an id and a name; none is
			/// filled automatically, so callers set every part.
			/// </summary>
			private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
			private String _createdById = String.Empty;
			private String _createdByName = String.Empty;
			private bool _status = false;
			private String _biography = String.Empty;
			private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
			private String _deletedById = String.Empty;
			private String _deletedByName = String.Empty;
			private String _unitId = String.Empty;
			private String _updatedById = String.Empty;
			private String _updatedByName = String.Empty;
			private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// The field and property keep the lower-case last_modified spelling, which is also the
		/// serialized member name.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;



			private String _deviceId = String.Empty;
			private bool _isDualQualified = false;
		
		
		/// <summary>
		/// All flags start false, so an unassigned flag reads the same as an explicit false.
		/// </summary>
		private bool _isTrained = false;
		private bool _isTrainingQualified = false;
			
		/// <summary>
		/// The body is empty; every starting value comes from the field initializers above.
		/// </summary>
		public sj_jtet_jzg()
		{}

        /// <summary>
        /// No property sets an Order, so DataContractSerializer writes these members
        /// alphabetically, not in declaration order.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute]
			public String StaffId
		{
			get
			{
				return _staffId;
			}
			set
			{
				_staffId = value;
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
		public int Age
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
		/// Under the data member's default settings, an unset BirthDate is written as a null
		/// element while the other unset strings are written as empty values.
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
		public String EmployeeNo
		{
			get
			{
				return _employeeNo;
			}
			set
			{
				_employeeNo = value;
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
		public String HomeAreaId
		{
			get
			{
				return _homeAreaId;
			}
			set
			{
				_homeAreaId = value;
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
		public String Position
		{
			get
			{
				return _position;
			}
			set
			{
				_position = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String Title
		{
			get
			{
				return _title;
			}
			set
			{
				_title = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public String PhoneNumber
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String EducationLevel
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

		[System.Runtime.Serialization.DataMemberAttribute]
		public String GraduateSchool
		{
			get
			{
				return _graduateSchool;
			}
			set
			{
				_graduateSchool = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime JoinDate
		{
			get
			{
				return _joinDate;
			}
			set
			{
				_joinDate = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool IsOnDuty
		{
			get
			{
				return _isOnDuty;
			}
			set
			{
				_isOnDuty = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime LeaveDate
		{
			get
			{
				return _leaveDate;
			}
			set
			{
				_leaveDate = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public int TeachingStartYear
		{
			get
			{
				return _teachingStartYear;
			}
			set
			{
				_teachingStartYear = value;
			}
		}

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
		public String KindergartenName
		{
			get
			{
				return _kindergartenName;
			}
			set
			{
				_kindergartenName = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool IsHeadTeacher
		{
			get
			{
				return _isHeadTeacher;
			}
			set
			{
				_isHeadTeacher = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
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
		public String Biography
		{
			get
			{
				return _biography;
			}
			set
			{
				_biography = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public DateTime DeletedDate
		{
			get
			{
				return _deletedDate;
			}
			set
			{
				_deletedDate = value;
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
		public DateTime UpdatedDate
		{
			get
			{
				return _updatedDate;
			}
			set
			{
				_updatedDate = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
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
		public bool IsDualQualified
		{
			get
			{
				return _isDualQualified;
			}
			set
			{
				_isDualQualified = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool IsTrained
		{
			get
			{
				return _isTrained;
			}
			set
			{
				_isTrained = value;
			}
		}

		[System.Runtime.Serialization.DataMemberAttribute]
		public bool IsTrainingQualified
		{
			get
			{
				return _isTrainingQualified;
			}
			set
			{
				_isTrainingQualified = value;
			}
		}

    }
}
