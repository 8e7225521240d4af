/*
 * Holds one detail line carrying a ProjectId and ProjectName, a cost type, an amount, a unit and a
 * mandatory flag, as a data contract whose properties are plain accessors over private fields with
 * no validation.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContract]
	public class ProjectItemDetail
	{
		string _userId = string.Empty;
		string _recordId = string.Empty;
		/// <summary>
		/// ProjectId and ProjectName are stored side by side and nothing here checks that the name
		/// matches the id, so both must be updated together.
		/// </summary>
		string _projectId = string.Empty;
		string _projectName = string.Empty;
		string _costType = string.Empty;
		/// <summary>
		/// Amount starts at DefaultValue.DefaultValueForDecimal when built with new. A
		/// DataContractSerializer read that omits it leaves decimal zero instead, because field
		/// initializers do not run on that path.
		/// </summary>
		decimal _amount = DefaultValue.DefaultValueForDecimal;
		string _unit = string.Empty;
		bool _isMandatory = false;
		string _remark = string.Empty;
		byte _status = DefaultValue.DefaultValueForByte;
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
		public string ProjectId
		{
			get
			{
				return _projectId;
			}

			set
			{
				_projectId = value;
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
		public decimal Amount
		{
			get
			{
				return _amount;
			}

			set
			{
				_amount = value;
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
		public bool IsMandatory
		{
			get
			{
				return _isMandatory;
			}

			set
			{
				_isMandatory = value;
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
