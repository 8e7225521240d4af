/*
 * Carries one flat record of identity, class, enrollment, guardian, status and audit values
 * between layers by way of data-contract serialization. Each public property reads and writes
 * exactly one private field, with no validation, conversion or change tracking. Fields start at
 * string.Empty or at values from eroStandComm.DefaultValue when built with the constructor, so a
 * fresh instance has no null strings. Callers fill it property by property and the serializer
 * reads the same properties back.
 */
using System;


namespace Database
{
	#region 序列化类

	/// <summary>
	/// Only members marked DataMember are serialized; because none set Order or Name, they are
	/// written in alphabetical order under their own property names.
	/// </summary>
	[System.Runtime.Serialization.DataContract ]
	public class StudentRecord
	{

		#region 私有变量
		/// <summary>
		/// These initializers run only on construction; DataContractSerializer does not call
		/// constructors on deserialization, so members missing from incoming data end up null or
		/// default(DateTime) instead of these values.
		/// </summary>
		private string _userId = string.Empty ;

		private string _studentId = string.Empty ;

		private string _registrationId = string.Empty ;

		private string _name = string.Empty ;

		private string _gender = string.Empty ;

		/// <summary>
		/// The byte default comes from eroStandComm.DefaultValue and is shared with Status, so both
		/// fields start from the same value.
		/// </summary>
		private byte _age = eroStandComm.DefaultValue.DefaultValueForByte ;

		private string _classId = string.Empty ;

		/// <summary>
		/// Every DateTime field starts from the same shared null-date default, so code testing "no
		/// date set" must compare against that value, not DateTime.MinValue or null.
		/// </summary>
		private DateTime _enrollmentDate =  eroStandComm.DefaultValue.DefaultValueForNullDate;

		private string _enrollmentType = string.Empty ;

		private DateTime _reportDate =  eroStandComm.DefaultValue.DefaultValueForNullDate;

		private string _reportType = string.Empty ;

		private string _year = string.Empty ;

		private string _term = string.Empty ;

		private string _subsidy = string.Empty ;

		private string _classNumber = string.Empty ;

		private string _guardian = string.Empty ;

		private string _guardianRelation = string.Empty ;

		private string _guardianPhone = string.Empty ;

		/// <summary>
		/// Starts false, which is also the value a deserialized instance gets when the member is
		/// absent, so both paths agree here.
		/// </summary>
		private bool _enrolled = false ;

		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte ;

		private string _unitId = string.Empty ;

		/// <summary>
		/// VersionNumber is a DateTime, not a counter, so any concurrency check built on it
		/// compares timestamps.
		/// </summary>
		private DateTime _versionNumber =  eroStandComm.DefaultValue.DefaultValueForNullDate;

		private DateTime _createdDate =  eroStandComm.DefaultValue.DefaultValueForNullDate;

		private string _createdByName = string.Empty ;

		private DateTime _deletedDate =  eroStandComm.DefaultValue.DefaultValueForNullDate;

		private string _deletedByName = string.Empty ;

		private string _createdMachineId = string.Empty ;

		private string _machineId = string.Empty ;

		private DateTime _last_modified =  eroStandComm.DefaultValue.DefaultValueForNullDate;

		private string _remarks = string.Empty ;
		
		private string _deregistrationReason = string.Empty ;

		private DateTime _deregistrationDate =  eroStandComm.DefaultValue.DefaultValueForNullDate;

		private string _deregisteredByName = string.Empty ;

		private string _transferStudentId = string.Empty ;

		#endregion

		#region 构造函数

		/// <summary>
		/// Does nothing itself; all defaults come from the field initializers above.
		/// </summary>
		public StudentRecord()
		{
		}

		#endregion

		#region 公共属性

		/// <summary>
		/// Setters accept null, which replaces the string.Empty default, so readers of any string
		/// property cannot assume non-null.
		/// </summary>
		[System.Runtime.Serialization.DataMember ]
		public string UserId
		{
			get{return _userId;}
			set{_userId = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string StudentId
		{
			get{return _studentId;}
			set{_studentId = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string RegistrationId
		{
			get{return _registrationId;}
			set{_registrationId = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string Name
		{
			get{return _name;}
			set{_name = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string Gender
		{
			get{return _gender;}
			set{_gender = value;}
		}

		/// <summary>
		/// A byte holds only 0 to 255, so assigning an int needs an explicit cast, which wraps
		/// silently outside checked context, e.g. (byte)300 gives 44.
		/// </summary>
		[System.Runtime.Serialization.DataMember ]
		public byte Age
		{
			get{return _age;}
			set{_age = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string ClassId
		{
			get{return _classId;}
			set{_classId = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public DateTime EnrollmentDate
		{
			get{return _enrollmentDate;}
			set{_enrollmentDate = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string EnrollmentType
		{
			get{return _enrollmentType;}
			set{_enrollmentType = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public DateTime ReportDate
		{
			get{return _reportDate;}
			set{_reportDate = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string ReportType
		{
			get{return _reportType;}
			set{_reportType = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string Year
		{
			get{return _year;}
			set{_year = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string Term
		{
			get{return _term;}
			set{_term = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string Subsidy
		{
			get{return _subsidy;}
			set{_subsidy = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string ClassNumber
		{
			get{return _classNumber;}
			set{_classNumber = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string Guardian
		{
			get{return _guardian;}
			set{_guardian = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string GuardianRelation
		{
			get{return _guardianRelation;}
			set{_guardianRelation = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string GuardianPhone
		{
			get{return _guardianPhone;}
			set{_guardianPhone = value;}
		}

		/// <summary>
		/// Enrolled and Status are stored independently; nothing here keeps them consistent with
		/// each other or with the deregistration fields.
		/// </summary>
		[System.Runtime.Serialization.DataMember ]
		public bool Enrolled
		{
			get{return _enrolled;}
			set{_enrolled = value;}
		}

		/// <summary>
		/// Only the raw byte is kept; the meaning of each value is decided outside this type.
		/// </summary>
		[System.Runtime.Serialization.DataMember ]
		public byte Status
		{
			get{return _status;}
			set{_status = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string UnitId
		{
			get{return _unitId;}
			set{_unitId = value;}
		}

		/// <summary>
		/// Like every date here, this stays at the null-date default until a caller assigns it.
		/// </summary>
		[System.Runtime.Serialization.DataMember ]
		public DateTime VersionNumber
		{
			get{return _versionNumber;}
			set{_versionNumber = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public DateTime CreatedDate
		{
			get{return _createdDate;}
			set{_createdDate = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string CreatedByName
		{
			get{return _createdByName;}
			set{_createdByName = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public DateTime DeletedDate
		{
			get{return _deletedDate;}
			set{_deletedDate = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string DeletedByName
		{
			get{return _deletedByName;}
			set{_deletedByName = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string CreatedMachineId
		{
			get{return _createdMachineId;}
			set{_createdMachineId = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string MachineId
		{
			get{return _machineId;}
			set{_machineId = value;}
		}

		/// <summary>
		/// The lowercase name is also the serialized member name, so renaming this property changes
		/// the wire contract.
		/// </summary>
		[System.Runtime.Serialization.DataMember ]
		public DateTime last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string Remarks
		{
			get{return _remarks;}
			set{_remarks = value;}
		}
		
		/// <summary>
		/// The three deregistration members are set separately; nothing requires them to be filled
		/// together.
		/// </summary>
		[System.Runtime.Serialization.DataMember ]
		public string DeregistrationReason
		{
			get{return _deregistrationReason;}
			set{_deregistrationReason = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public DateTime DeregistrationDate
		{
			get{return _deregistrationDate;}
			set{_deregistrationDate = value;}
		}

		[System.Runtime.Serialization.DataMember ]
		public string DeregisteredByName
		{
			get{return _deregisteredByName;}
			set{_deregisteredByName = value;}
		}

		/// <summary>
		/// Stored as a plain string like StudentId, with no link to another record checked here.
		/// </summary>
		[System.Runtime.Serialization.DataMember ]
		public string TransferStudentId
		{
			get{return _transferStudentId;}
			set{_transferStudentId = value;}
		}

		#endregion
	}

	#endregion
}
