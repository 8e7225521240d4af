/*
 * Describes an agency or institution entry tied to a parent id and a region id, as a data contract
 * of eight properties that directly wrap initialized fields. last_modified keeps its lower-case
 * name in serialized data, because [DataMember] without a Name uses the property name as written.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class AgencyCode
	{
		public AgencyCode()
		{
		}

		string _ParentId = string.Empty;
		[DataMember]
		public string ParentId 
		{ 
			get { return _ParentId; } 
			set { _ParentId = value;  }
		}


		string _RegionId = string.Empty;
		[DataMember]
		public string RegionId 
		{ 
			get { return _RegionId; } 
			set { _RegionId = value;  }
		}


		string _ManagementCode = string.Empty;
		[DataMember]
		public string ManagementCode 
		{ 
			get { return _ManagementCode; } 
			set { _ManagementCode = value;  }
		}


		string _ItemName = string.Empty;
		[DataMember]
		public string ItemName 
		{ 
			get { return _ItemName; } 
			set { _ItemName = value;  }
		}


		string _InstitutionCode = string.Empty;
		[DataMember]
		public string InstitutionCode 
		{ 
			get { return _InstitutionCode; } 
			set { _InstitutionCode = value;  }
		}


		string _InstitutionName = string.Empty;
		[DataMember]
		public string InstitutionName 
		{ 
			get { return _InstitutionName; } 
			set { _InstitutionName = value;  }
		}


		/// <summary>
		/// Status is a raw byte. The class gives its values no meaning and limits them only to the
		/// byte range 0–255.
		/// </summary>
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
