/*
 * Holds login data for one operator in a unit, serialized as a nine-member data contract. It
 * stores separate pc_stoken and app_stoken strings, device fields app_model and app_uuid, a
 * ClientId, a status byte and last_modified. Properties only store values, so nothing here issues,
 * checks or expires the token strings.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class dm_yh_login
	{
		public dm_yh_login()
		{
		}

		string _UnitId = string.Empty;
		[DataMember]
		public string UnitId 
		{ 
			get { return _UnitId; } 
			set { _UnitId = value;  }
		}


		string _OperatorId = string.Empty;
		[DataMember]
		public string OperatorId 
		{ 
			get { return _OperatorId; } 
			set { _OperatorId = value;  }
		}


		/// <summary>
		/// pc_stoken and app_stoken are both [DataMember], so any serialization of an instance
		/// writes them out with the other fields. An instance can hold both at once, and assigning
		/// one never clears the other.
		/// </summary>
		string _pc_stoken = string.Empty;
		[DataMember]
		public string pc_stoken 
		{ 
			get { return _pc_stoken; } 
			set { _pc_stoken = value;  }
		}


		string _app_stoken = string.Empty;
		[DataMember]
		public string app_stoken 
		{ 
			get { return _app_stoken; } 
			set { _app_stoken = value;  }
		}


		string _app_model = string.Empty;
		[DataMember]
		public string app_model 
		{ 
			get { return _app_model; } 
			set { _app_model = value;  }
		}


		string _app_uuid = string.Empty;
		[DataMember]
		public string app_uuid 
		{ 
			get { return _app_uuid; } 
			set { _app_uuid = value;  }
		}


		string _ClientId = string.Empty;
		[DataMember]
		public string ClientId 
		{ 
			get { return _ClientId; } 
			set { _ClientId = value;  }
		}


		byte _Status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status 
		{ 
			get { return _Status; } 
			set { _Status = value;  }
		}


		System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime last_modified 
		{ 
			get { return _last_modified; } 
			set { _last_modified = value;  }
		}


	}
}
