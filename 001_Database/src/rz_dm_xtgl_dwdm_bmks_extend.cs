/*
 * Stores the common header plus a few extra descriptive strings for one unit and department pair
 * as a data contract of fourteen DataMember properties over private fields. There is no logic;
 * defaults apply only to instances created with new.
 */
namespace Database
{
	using System;
	using System.Runtime.Serialization;

	using eroStandComm;

	///<summary>
	///CLASS rz_dm_xtgl_dwdm_bmks_extend
	///</summary>
	[DataContract]
	public class rz_dm_xtgl_dwdm_bmks_extend
	{
		string _logId = string.Empty;
		string _operatorId = string.Empty;
		string _operatorName = string.Empty;
		DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		string _status = string.Empty;
		string _logRemark = string.Empty;
		string _userId = string.Empty;
		/// <summary>
		/// The two ids are the only link this class has to other records, and nothing here checks
		/// that they match existing data.
		/// </summary>
		string _unitId = string.Empty;
		string _deptId = string.Empty;
		string _directPhone = string.Empty;
		string _deptLocation = string.Empty;
		string _deptIntro = string.Empty;
		/// <summary>
		/// Objects made with new start at DefaultValue.DefaultValueForByte. A deserialized object
		/// with no StateCode holds 0 instead, because initializers are skipped.
		/// </summary>
		byte _stateCode = DefaultValue.DefaultValueForByte;
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public rz_dm_xtgl_dwdm_bmks_extend()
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
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
		[DataMember]
		public string DeptId
		{
			get { return _deptId; }
			set { _deptId = value; }
		}
		[DataMember]
		public string DirectPhone
		{
			get { return _directPhone; }
			set { _directPhone = value; }
		}
		[DataMember]
		public string DeptLocation
		{
			get { return _deptLocation; }
			set { _deptLocation = value; }
		}
		[DataMember]
		public string DeptIntro
		{
			get { return _deptIntro; }
			set { _deptIntro = value; }
		}
		[DataMember]
		public byte StateCode
		{
			get { return _stateCode; }
			set { _stateCode = value; }
		}
		/// <summary>
		/// The snake_case name is the wire name, and like every setter here this one only assigns,
		/// so nothing updates it automatically.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	};
}
