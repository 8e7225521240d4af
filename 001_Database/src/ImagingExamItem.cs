/*
 * Represents one imaging exam item, with codes, a display name, a validity flag, a remark and
 * audit fields, serialized as a fourteen-member data contract. Properties only store and return
 * values. No logic links Code to FullCode, IsValid to Status, or DeletedDate to DeletedByName.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class ImagingExamItem
	{
		public ImagingExamItem()
		{
		}

		string _ItemId = string.Empty;
		[DataMember]
		public string ItemId 
		{ 
			get { return _ItemId; } 
			set { _ItemId = value;  }
		}


		string _Code = string.Empty;
		[DataMember]
		public string Code 
		{ 
			get { return _Code; } 
			set { _Code = value;  }
		}


		string _FullCode = string.Empty;
		[DataMember]
		public string FullCode 
		{ 
			get { return _FullCode; } 
			set { _FullCode = value;  }
		}


		string _Name = string.Empty;
		[DataMember]
		public string Name 
		{ 
			get { return _Name; } 
			set { _Name = value;  }
		}


		/// <summary>
		/// IsValid starts false, so a newly constructed item reads as not valid until a caller sets
		/// it. A deserialized item that lacks this member also comes back false.
		/// </summary>
		bool _IsValid = false;
		[DataMember]
		public bool IsValid 
		{ 
			get { return _IsValid; } 
			set { _IsValid = value;  }
		}


		string _Remark = string.Empty;
		[DataMember]
		public string Remark 
		{ 
			get { return _Remark; } 
			set { _Remark = value;  }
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


		string _CreatedByName = string.Empty;
		[DataMember]
		public string CreatedByName 
		{ 
			get { return _CreatedByName; } 
			set { _CreatedByName = value;  }
		}


		/// <summary>
		/// DeletedDate is a non-nullable DateTime, so it can never be null. An item never marked
		/// deleted holds the shared date default from eroStandComm.DefaultValue, so compare against
		/// that default rather than testing for null.
		/// </summary>
		System.DateTime _DeletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime DeletedDate 
		{ 
			get { return _DeletedDate; } 
			set { _DeletedDate = value;  }
		}


		string _DeletedByName = string.Empty;
		[DataMember]
		public string DeletedByName 
		{ 
			get { return _DeletedByName; } 
			set { _DeletedByName = value;  }
		}


		System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime last_modified 
		{ 
			get { return _last_modified; } 
			set { _last_modified = value;  }
		}


		string _UnitId = string.Empty;
		[DataMember]
		public string UnitId 
		{ 
			get { return _UnitId; } 
			set { _UnitId = value;  }
		}


		/// <summary>
		/// HisBillingCode is stored verbatim, with no lookup or format check.
		/// </summary>
		string _HisBillingCode = string.Empty;
		[DataMember]
		public string HisBillingCode 
		{ 
			get { return _HisBillingCode; } 
			set { _HisBillingCode = value;  }
		}


	}
}
