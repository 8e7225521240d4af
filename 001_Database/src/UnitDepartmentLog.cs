/*
 * Carries one department record with the common header and audit fields as a data contract, with
 * twenty-three private fields each backing one DataMember property. Values pass through the
 * getters and setters unchanged. Defaults exist only for objects created with new, because
 * deserialization bypasses field initializers and the constructor.
 */
namespace Database
{
	using System;
	using System.Runtime.Serialization;

	using eroStandComm;

	///<summary>
	///CLASS UnitDepartmentLog
	///</summary>
	[DataContract]
	public class UnitDepartmentLog
	{
		string _logId = string.Empty;
		string _operatorId = string.Empty;
		string _operatorName = string.Empty;
		DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		string _status = string.Empty;
		string _logRemark = string.Empty;
		string _userId = string.Empty;
		/// <summary>
		/// DeptCode and ParentDeptCode are plain strings. No check prevents a department from
		/// naming itself or an unknown code as its parent.
		/// </summary>
		string _deptCode = string.Empty;
		string _parentDeptCode = string.Empty;
		string _deptName = string.Empty;
		string _remark = string.Empty;
		bool _isDisabled = false;
		/// <summary>
		/// IsHospitalDept and IsDisabled are independent flags, and both start false whether the
		/// object is created with new or deserialized without them.
		/// </summary>
		bool _isHospitalDept = false;
		string _unitId = string.Empty;
		byte _stateCode = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The created, updated and deleted groups each pair an id string with a DateTime. The two
		/// halves are assigned separately, and the class never fills a date from a set id.
		/// </summary>
		string _createdById = string.Empty;
		DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		string _updatedById = string.Empty;
		DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The deleted pair is declared date first, but member order on the wire is alphabetical
		/// because no Order is given.
		/// </summary>
		DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		string _deletedById = string.Empty;
		DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public UnitDepartmentLog()
		{
		}

		#region Property

		[DataMember]
		public string LogId
		{
			get { return _logId; }
			set { _logId = value; }
		}
		[DataMember]
		public string OperatorId
		{
			get { return _operatorId; }
			set { _operatorId = value; }
		}
		[DataMember]
		public string OperatorName
		{
			get { return _operatorName; }
			set { _operatorName = value; }
		}
		[DataMember]
		public DateTime LogDate
		{
			get { return _logDate; }
			set { _logDate = value; }
		}
		/// <summary>
		/// The lowercase status and the snake_case last_modified keep their casing as data member
		/// names, so renaming either breaks peers that expect them.
		/// </summary>
		[DataMember]
		public string status
		{
			get { return _status; }
			set { _status = value; }
		}
		[DataMember]
		public string LogRemark
		{
			get { return _logRemark; }
			set { _logRemark = value; }
		}
		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
		[DataMember]
		public string DeptCode
		{
			get { return _deptCode; }
			set { _deptCode = value; }
		}
		[DataMember]
		public string ParentDeptCode
		{
			get { return _parentDeptCode; }
			set { _parentDeptCode = value; }
		}
		[DataMember]
		public string DeptName
		{
			get { return _deptName; }
			set { _deptName = value; }
		}
		[DataMember]
		public string Remark
		{
			get { return _remark; }
			set { _remark = value; }
		}
		[DataMember]
		public bool IsDisabled
		{
			get { return _isDisabled; }
			set { _isDisabled = value; }
		}
		[DataMember]
		public bool IsHospitalDept
		{
			get { return _isHospitalDept; }
			set { _isHospitalDept = value; }
		}
		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
		[DataMember]
		public byte StateCode
		{
			get { return _stateCode; }
			set { _stateCode = value; }
		}
		[DataMember]
		public string CreatedById
		{
			get { return _createdById; }
			set { _createdById = value; }
		}
		[DataMember]
		public DateTime CreatedDate
		{
			get { return _createdDate; }
			set { _createdDate = value; }
		}
		[DataMember]
		public string UpdatedById
		{
			get { return _updatedById; }
			set { _updatedById = value; }
		}
		[DataMember]
		public DateTime UpdatedDate
		{
			get { return _updatedDate; }
			set { _updatedDate = value; }
		}
		[DataMember]
		public DateTime DeletedDate
		{
			get { return _deletedDate; }
			set { _deletedDate = value; }
		}
		[DataMember]
		public string DeletedById
		{
			get { return _deletedById; }
			set { _deletedById = value; }
		}
		[DataMember]
		public DateTime VersionDate
		{
			get { return _versionDate; }
			set { _versionDate = value; }
		}
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	};
}
