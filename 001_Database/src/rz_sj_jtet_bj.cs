/*
 * Holds one record of plain string, date, flag and byte values. Each value sits in a private field
 * with a starting default and is exposed through a read-write property marked as a data member, so
 * a data contract serializer can carry it. No property checks or changes its value, and the
 * setters store whatever they are given, including null. The dates and State start from shared
 * defaults in eroStandComm.DefaultValue rather than the language defaults. There is no other logic
 * and no call order to follow.
 */
namespace Database
{
	/// <summary>
	/// Only members marked DataMember are serialized, so the private fields travel through their
	/// public properties, and each property name becomes its serialized member name.
	/// </summary>
	[System.Runtime.Serialization.DataContractAttribute()]
	public class rz_sj_jtet_bj
	{
		// variable definitions
		private string _recordId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		/// <summary>
		/// The three date fields share one default value from eroStandComm.DefaultValue, so callers
		/// can compare against it to tell an unset date.
		/// </summary>
		private System.DateTime _date = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _classId = string.Empty;
		private string _section = string.Empty;
		private string _year = string.Empty;
		private string _scheduleId = string.Empty;
		private string _semester = string.Empty;
		private string _category = string.Empty;
		private string _department = string.Empty;
		private string _name = string.Empty;
		private string _code = string.Empty;
		private System.DateTime _scheduleTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private bool _isDisabled = false;
		private System.DateTime _disabledTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _disabledReason = string.Empty;
		/// <summary>
		/// As a byte, State can only hold 0 to 255.
		/// </summary>
		private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private string _agencyId = string.Empty;
		private string _remark = string.Empty;

		/// <summary>
		/// Deserialization does not call this constructor, so any setup added here would not apply
		/// to objects read from serialized data.
		/// </summary>
		public rz_sj_jtet_bj()		
		{			
		}
		// properties definitions
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string RecordId { get { return _recordId; } 
		  set { _recordId = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OperatorId { get { return _operatorId; } 
		  set { _operatorId = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string OperatorName { get { return _operatorName; } 
		  set { _operatorName = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public System.DateTime Date { get { return _date; } 
		  set { _date = value; }
		} 
		/// <summary>
		/// This property keeps its lowercase name as its serialized member name, so renaming it
		/// changes the data contract for existing senders and readers.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string status { get { return _status; } 
		  set { _status = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string LogRemark { get { return _logRemark; } 
		  set { _logRemark = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UserId { get { return _userId; } 
		  set { _userId = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ClassId { get { return _classId; } 
		  set { _classId = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Section { get { return _section; } 
		  set { _section = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Year { get { return _year; } 
		  set { _year = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ScheduleId { get { return _scheduleId; } 
		  set { _scheduleId = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Semester { get { return _semester; } 
		  set { _semester = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Category { get { return _category; } 
		  set { _category = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Department { get { return _department; } 
		  set { _department = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Name { get { return _name; } 
		  set { _name = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Code { get { return _code; } 
		  set { _code = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public System.DateTime ScheduleTime { get { return _scheduleTime; } 
		  set { _scheduleTime = value; }
		} 
		/// <summary>
		/// IsDisabled, DisabledTime and DisabledReason are set independently. Nothing here keeps
		/// them consistent with each other, so setting one leaves the other two unchanged.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool IsDisabled { get { return _isDisabled; } 
		  set { _isDisabled = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public System.DateTime DisabledTime { get { return _disabledTime; } 
		  set { _disabledTime = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string DisabledReason { get { return _disabledReason; } 
		  set { _disabledReason = value; }
		} 
		/// <summary>
		/// This setter accepts any byte without checking it against a list of valid states.
		/// </summary>
		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte State { get { return _state; } 
		  set { _state = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UnitId { get { return _unitId; } 
		  set { _unitId = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string AgencyId { get { return _agencyId; } 
		  set { _agencyId = value; }
		} 
		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Remark { get { return _remark; } 
		  set { _remark = value; }
		} 

	}
}
