/*
 * Holds one serial-number record for a unit as a twenty-five-member data contract. It covers the
 * serial values, the machine it refers to, start and end dates, attachment text, three reserved
 * strings, and create, update and delete audit data. Every property is a bare get/set over its
 * field, so nothing checks that EndDate follows StartDate, that the machine fields agree, or that
 * IsSyncDeleted matches DeletedDate. Date fields are non-nullable; one never assigned reads as the
 * shared default from eroStandComm.DefaultValue, not null.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class UserSerialNumber
	{
		public UserSerialNumber()
		{
		}

		/// <summary>
		/// SerialId and SerialNo are separate strings. The class neither derives one from the other
		/// nor enforces uniqueness.
		/// </summary>
		string _SerialId = string.Empty;
		[DataMember]
		public string SerialId 
		{ 
			get { return _SerialId; } 
			set { _SerialId = value;  }
		}


		string _UnitId = string.Empty;
		[DataMember]
		public string UnitId 
		{ 
			get { return _UnitId; } 
			set { _UnitId = value;  }
		}


		System.DateTime _VersionDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime VersionDate 
		{ 
			get { return _VersionDate; } 
			set { _VersionDate = value;  }
		}


		byte _Status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status 
		{ 
			get { return _Status; } 
			set { _Status = value;  }
		}


		string _QueryId = string.Empty;
		[DataMember]
		public string QueryId 
		{ 
			get { return _QueryId; } 
			set { _QueryId = value;  }
		}


		/// <summary>
		/// MachineName, MachineId and MachineDescription are stored independently. CreatedMachineId
		/// further down is yet another field, so the creating machine and the one recorded here can
		/// differ.
		/// </summary>
		string _MachineName = string.Empty;
		[DataMember]
		public string MachineName 
		{ 
			get { return _MachineName; } 
			set { _MachineName = value;  }
		}


		string _MachineId = string.Empty;
		[DataMember]
		public string MachineId 
		{ 
			get { return _MachineId; } 
			set { _MachineId = value;  }
		}


		string _AttachmentInfo = string.Empty;
		[DataMember]
		public string AttachmentInfo 
		{ 
			get { return _AttachmentInfo; } 
			set { _AttachmentInfo = value;  }
		}


		string _MachineDescription = string.Empty;
		[DataMember]
		public string MachineDescription 
		{ 
			get { return _MachineDescription; } 
			set { _MachineDescription = value;  }
		}


		/// <summary>
		/// Reserved1 to Reserved3 are part of the contract and are serialized even while empty.
		/// Removing one drops it from the output, and DataContractSerializer then ignores incoming
		/// data for that member.
		/// </summary>
		string _Reserved1 = string.Empty;
		[DataMember]
		public string Reserved1 
		{ 
			get { return _Reserved1; } 
			set { _Reserved1 = value;  }
		}


		string _Reserved2 = string.Empty;
		[DataMember]
		public string Reserved2 
		{ 
			get { return _Reserved2; } 
			set { _Reserved2 = value;  }
		}


		string _Reserved3 = string.Empty;
		[DataMember]
		public string Reserved3 
		{ 
			get { return _Reserved3; } 
			set { _Reserved3 = value;  }
		}


		/// <summary>
		/// There is no ordering check between StartDate and EndDate, so an instance can hold an
		/// EndDate earlier than its StartDate. Both start at the same shared default.
		/// </summary>
		System.DateTime _StartDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime StartDate 
		{ 
			get { return _StartDate; } 
			set { _StartDate = value;  }
		}


		/// <summary>
		/// Flag is a byte, not a bool, so it can hold any of 256 values. The class attaches no
		/// meaning to them.
		/// </summary>
		byte _Flag = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Flag 
		{ 
			get { return _Flag; } 
			set { _Flag = value;  }
		}


		System.DateTime _EndDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime EndDate 
		{ 
			get { return _EndDate; } 
			set { _EndDate = value;  }
		}


		string _SerialNo = string.Empty;
		[DataMember]
		public string SerialNo 
		{ 
			get { return _SerialNo; } 
			set { _SerialNo = value;  }
		}


		/// <summary>
		/// Audit fields cover creation, update and deletion. Creation and deletion record a user
		/// id, but the update has only a date.
		/// </summary>
		System.DateTime _CreatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime CreatedDate 
		{ 
			get { return _CreatedDate; } 
			set { _CreatedDate = value;  }
		}


		string _CreatedById = string.Empty;
		[DataMember]
		public string CreatedById 
		{ 
			get { return _CreatedById; } 
			set { _CreatedById = value;  }
		}


		System.DateTime _UpdatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime UpdatedDate 
		{ 
			get { return _UpdatedDate; } 
			set { _UpdatedDate = value;  }
		}


		System.DateTime _DeletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime DeletedDate 
		{ 
			get { return _DeletedDate; } 
			set { _DeletedDate = value;  }
		}


		string _DeletedById = string.Empty;
		[DataMember]
		public string DeletedById 
		{ 
			get { return _DeletedById; } 
			set { _DeletedById = value;  }
		}


		string _DeletedByName = string.Empty;
		[DataMember]
		public string DeletedByName 
		{ 
			get { return _DeletedByName; } 
			set { _DeletedByName = value;  }
		}


		string _CreatedMachineId = string.Empty;
		[DataMember]
		public string CreatedMachineId 
		{ 
			get { return _CreatedMachineId; } 
			set { _CreatedMachineId = value;  }
		}


		System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime last_modified 
		{ 
			get { return _last_modified; } 
			set { _last_modified = value;  }
		}


		/// <summary>
		/// IsSyncDeleted starts false and is not tied to DeletedDate or DeletedById. Setting the
		/// deletion audit fields leaves it unchanged.
		/// </summary>
		bool _IsSyncDeleted = false;
		[DataMember]
		public bool IsSyncDeleted 
		{ 
			get { return _IsSyncDeleted; } 
			set { _IsSyncDeleted = value;  }
		}


	}
}
