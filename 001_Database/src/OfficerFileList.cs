/*
 * Carries the lighter list form of an officer file entry: fourteen data-contract members, each of
 * which also appears with the same name and type on OfficerFileDetail. Values pass straight
 * through the properties, so code copying between the two types must assign each member itself.
 * Detail-only fields, such as ys_font or the national and municipal flags, have no counterpart
 * here.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class OfficerFileList
	{
		public OfficerFileList()
		{
		}

		/// <summary>
		/// No Order is set on any [DataMember], so DataContractSerializer writes members
		/// alphabetically by name rather than in declaration order. Reordering these properties
		/// does not change the serialized layout.
		/// </summary>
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


		string _Style = string.Empty;
		[DataMember]
		public string Style 
		{ 
			get { return _Style; } 
			set { _Style = value;  }
		}


		bool _IsValid = false;
		[DataMember]
		public bool IsValid 
		{ 
			get { return _IsValid; } 
			set { _IsValid = value;  }
		}


		string _Level = string.Empty;
		[DataMember]
		public string Level 
		{ 
			get { return _Level; } 
			set { _Level = value;  }
		}


		byte _Score = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Score 
		{ 
			get { return _Score; } 
			set { _Score = value;  }
		}


		/// <summary>
		/// IsSuspended and IsValid are independent booleans, both false on a new instance, and
		/// nothing prevents both being true at once.
		/// </summary>
		bool _IsSuspended = false;
		[DataMember]
		public bool IsSuspended 
		{ 
			get { return _IsSuspended; } 
			set { _IsSuspended = value;  }
		}


		System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public System.DateTime last_modified 
		{ 
			get { return _last_modified; } 
			set { _last_modified = value;  }
		}


		byte _Status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status 
		{ 
			get { return _Status; } 
			set { _Status = value;  }
		}


		bool _IsReviewed = false;
		[DataMember]
		public bool IsReviewed 
		{ 
			get { return _IsReviewed; } 
			set { _IsReviewed = value;  }
		}


		string _ReviewCode = string.Empty;
		[DataMember]
		public string ReviewCode 
		{ 
			get { return _ReviewCode; } 
			set { _ReviewCode = value;  }
		}


		bool _IsAutoJudged = false;
		[DataMember]
		public bool IsAutoJudged 
		{ 
			get { return _IsAutoJudged; } 
			set { _IsAutoJudged = value;  }
		}


		bool _ReviewType = false;
		[DataMember]
		public bool ReviewType 
		{ 
			get { return _ReviewType; } 
			set { _ReviewType = value;  }
		}


	}
}
