/*
 * Describes one project entry as a serializable data contract, with its name, code, age range,
 * cost and serving department. Every property simply returns or replaces its private field, so no
 * range, format or consistency check happens here and callers enforce all of them. Fields start
 * from empty strings, false or the DefaultValue constants when the object is built with new. A
 * DataContractSerializer read skips those initializers and fills only the members present in the
 * payload.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContract]
	public class ProjectItem
	{
		string _userId = string.Empty;
		string _recordId = string.Empty;
		string _projectName = string.Empty;
		string _projectCode = string.Empty;
		string _dateCategory = string.Empty;
		/// <summary>
		/// NoticeDate is a string, unlike the DateTime fields below, so it is neither parsed nor
		/// checked and its format is whatever the writer stored.
		/// </summary>
		string _noticeDate = string.Empty;
		string _startAgeWeight = string.Empty;
		/// <summary>
		/// StartAge and EndAge are set independently and the class never compares them, so any
		/// order between them, such as StartAge 18 not exceeding EndAge 60, is a rule callers must
		/// keep themselves.
		/// </summary>
		int _startAge = DefaultValue.DefaultValueForInt;
		int _endAge = DefaultValue.DefaultValueForInt;
		string _unit = string.Empty;
		string _projectDescription = string.Empty;
		string _costType = string.Empty;
		/// <summary>
		/// BaseCost is decimal, so amounts keep exact base-ten fractions such as 12.50 without the
		/// rounding a double would add.
		/// </summary>
		decimal _baseCost = DefaultValue.DefaultValueForDecimal;
		string _projectImageUrl = string.Empty;
		string _fwksid = string.Empty;
		string _serviceDeptName = string.Empty;
		bool _isDisabled = false;
		DateTime _disabledDate = DefaultValue.DefaultValueForNullDate;
		string _remark = string.Empty;
		string _orgId = string.Empty;
		byte _status = DefaultValue.DefaultValueForByte;
		DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		string _creator = string.Empty;
		string _cjrid = string.Empty;
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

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
		public string RecordId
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
		[DataMember]
		public string ProjectName
		{
			get
			{
				return _projectName;
			}

			set
			{
				_projectName = value;
			}
		}
		[DataMember]
		public string ProjectCode
		{
			get
			{
				return _projectCode;
			}

			set
			{
				_projectCode = value;
			}
		}
		[DataMember]
		public string DateCategory
		{
			get
			{
				return _dateCategory;
			}

			set
			{
				_dateCategory = value;
			}
		}
		[DataMember]
		public string NoticeDate
		{
			get
			{
				return _noticeDate;
			}

			set
			{
				_noticeDate = value;
			}
		}
		[DataMember]
		public string StartAgeWeight
		{
			get
			{
				return _startAgeWeight;
			}

			set
			{
				_startAgeWeight = value;
			}
		}
		[DataMember]
		public int StartAge
		{
			get
			{
				return _startAge;
			}

			set
			{
				_startAge = value;
			}
		}
		[DataMember]
		public int EndAge
		{
			get
			{
				return _endAge;
			}

			set
			{
				_endAge = value;
			}
		}
		[DataMember]
		public string unit
		{
			get
			{
				return _unit;
			}

			set
			{
				_unit = value;
			}
		}
		[DataMember]
		public string ProjectDescription
		{
			get
			{
				return _projectDescription;
			}

			set
			{
				_projectDescription = value;
			}
		}
		[DataMember]
		public string CostType
		{
			get
			{
				return _costType;
			}

			set
			{
				_costType = value;
			}
		}
		[DataMember]
		public decimal BaseCost
		{
			get
			{
				return _baseCost;
			}

			set
			{
				_baseCost = value;
			}
		}
		[DataMember]
		public string ProjectImageUrl
		{
			get
			{
				return _projectImageUrl;
			}

			set
			{
				_projectImageUrl = value;
			}
		}
		[DataMember]
		public string fwksid
		{
			get
			{
				return _fwksid;
			}

			set
			{
				_fwksid = value;
			}
		}
		[DataMember]
		public string ServiceDeptName
		{
			get
			{
				return _serviceDeptName;
			}

			set
			{
				_serviceDeptName = value;
			}
		}
		/// <summary>
		/// IsDisabled and DisabledDate are stored separately, so setting one does not touch the
		/// other and callers must keep them in step.
		/// </summary>
		[DataMember]
		public bool IsDisabled
		{
			get
			{
				return _isDisabled;
			}

			set
			{
				_isDisabled = value;
			}
		}
		[DataMember]
		public DateTime DisabledDate
		{
			get
			{
				return _disabledDate;
			}

			set
			{
				_disabledDate = value;
			}
		}
		[DataMember]
		public string Remark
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
		[DataMember]
		public string OrgId
		{
			get
			{
				return _orgId;
			}

			set
			{
				_orgId = value;
			}
		}
		/// <summary>
		/// Status is a byte from 0 to 255 starting at DefaultValue.DefaultValueForByte, so a wider
		/// integer assigned to it must be cast and must fit that range.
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
		public string Creator
		{
			get
			{
				return _creator;
			}

			set
			{
				_creator = value;
			}
		}
		[DataMember]
		public string cjrid
		{
			get
			{
				return _cjrid;
			}

			set
			{
				_cjrid = value;
			}
		}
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
	}
}
