/*
 * Carries a region record with a SourceRegionId pointing at another region id, serialized as a
 * data contract of eight pass-through properties with no validation or derived values. Only
 * creation audit fields are present. Several members share names and types with
 * AdministrativeRegion, but the two classes share no base type, so a change to one does not reach
 * the other.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class AdministrativeRegionDetail
	{
		public AdministrativeRegionDetail()
		{
		}

		string _RegionId = string.Empty;
		[DataMember]
		public string RegionId 
		{ 
			get { return _RegionId; } 
			set { _RegionId = value;  }
		}


		/// <summary>
		/// The setter accepts any string, including null, so this can become null even though it
		/// starts as string.Empty. Nothing checks that it matches an existing RegionId.
		/// </summary>
		string _SourceRegionId = string.Empty;
		[DataMember]
		public string SourceRegionId 
		{ 
			get { return _SourceRegionId; } 
			set { _SourceRegionId = value;  }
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


		byte _Status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status 
		{ 
			get { return _Status; } 
			set { _Status = value;  }
		}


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


	}
}
