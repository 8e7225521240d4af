/*
 * Holds one administrative region record as a plain data contract for DataContractSerializer. Each
 * of its twelve properties is a pass-through over a private backing field and is marked
 * [DataMember], so all twelve are serialized under their property names. Nothing is validated or
 * derived. The constructor does nothing, so a new instance carries only the field initializers:
 * empty strings, plus the shared byte and date defaults from eroStandComm.DefaultValue.
 */
using System.Runtime.Serialization;

namespace Database
{

	/// <summary>
	/// The contract is opt-in. Only members with [DataMember] are serialized, so the private fields
	/// below travel only through their properties. A property added without the attribute is
	/// silently left out of the serialized data.
	/// </summary>
	[DataContract]
	public class AdministrativeRegion
	{
		/// <summary>
		/// DataContractSerializer runs neither this constructor nor the field initializers when it
		/// deserializes. Any member absent from incoming data therefore reads as the CLR default
		/// (null string, 0, DateTime.MinValue), not the values set here.
		/// </summary>
		public AdministrativeRegion()
		{
		}

		string _RegionId = string.Empty;
		[DataMember]
		public string RegionId 
		{ 
			get { return _RegionId; } 
			set { _RegionId = value;  }
		}


		string _RegionName = string.Empty;
		[DataMember]
		public string RegionName 
		{ 
			get { return _RegionName; } 
			set { _RegionName = value;  }
		}


		string _RegionReturnName = string.Empty;
		[DataMember]
		public string RegionReturnName 
		{ 
			get { return _RegionReturnName; } 
			set { _RegionReturnName = value;  }
		}


		/// <summary>
		/// AdminLevel is a byte, so it can hold only 0–255. AdminLevelName is a separate free
		/// string, and nothing keeps the two consistent.
		/// </summary>
		byte _AdminLevel = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte AdminLevel 
		{ 
			get { return _AdminLevel; } 
			set { _AdminLevel = value;  }
		}


		string _AdminLevelName = string.Empty;
		[DataMember]
		public string AdminLevelName 
		{ 
			get { return _AdminLevelName; } 
			set { _AdminLevelName = value;  }
		}


		byte _Status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status 
		{ 
			get { return _Status; } 
			set { _Status = value;  }
		}


		/// <summary>
		/// No setter stamps a date or user. Callers must fill the created and updated audit fields
		/// themselves.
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


		string _CreatedByName = string.Empty;
		[DataMember]
		public string CreatedByName 
		{ 
			get { return _CreatedByName; } 
			set { _CreatedByName = value;  }
		}


		System.DateTime _UpdatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime UpdatedDate 
		{ 
			get { return _UpdatedDate; } 
			set { _UpdatedDate = value;  }
		}


		string _UpdatedById = string.Empty;
		[DataMember]
		public string UpdatedById 
		{ 
			get { return _UpdatedById; } 
			set { _UpdatedById = value;  }
		}


		string _UpdatedByName = string.Empty;
		[DataMember]
		public string UpdatedByName 
		{ 
			get { return _UpdatedByName; } 
			set { _UpdatedByName = value;  }
		}


	}
}
