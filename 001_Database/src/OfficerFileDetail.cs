/*
 * Holds the full record for one officer file entry: code, style and font strings, a Level string,
 * a byte Score, a review code and a set of independent boolean flags, all serialized as a data
 * contract. Each of the twenty-two properties only stores and returns its field. Flags such as
 * IsValid, IsHidden, IsCancelled and IsSuspended can therefore be set in any combination without
 * one clearing another. Every member of OfficerFileList also appears here with the same name and
 * type, but nothing ties the two classes together.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class OfficerFileDetail
	{
		public OfficerFileDetail()
		{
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


		string _Style = string.Empty;
		[DataMember]
		public string Style 
		{ 
			get { return _Style; } 
			set { _Style = value;  }
		}


		/// <summary>
		/// ys_font, like sheng further down, is used as the serialized member name exactly as
		/// written. Renaming either changes the contract that readers of this type expect.
		/// </summary>
		string _ys_font = string.Empty;
		[DataMember]
		public string ys_font 
		{ 
			get { return _ys_font; } 
			set { _ys_font = value;  }
		}


		string _Name = string.Empty;
		[DataMember]
		public string Name 
		{ 
			get { return _Name; } 
			set { _Name = value;  }
		}


		bool _IsValid = false;
		[DataMember]
		public bool IsValid 
		{ 
			get { return _IsValid; } 
			set { _IsValid = value;  }
		}


		bool _IsHidden = false;
		[DataMember]
		public bool IsHidden 
		{ 
			get { return _IsHidden; } 
			set { _IsHidden = value;  }
		}


		bool _IsCancelled = false;
		[DataMember]
		public bool IsCancelled 
		{ 
			get { return _IsCancelled; } 
			set { _IsCancelled = value;  }
		}


		/// <summary>
		/// Level is free text and is not derived from Score or Status.
		/// </summary>
		string _Level = string.Empty;
		[DataMember]
		public string Level 
		{ 
			get { return _Level; } 
			set { _Level = value;  }
		}


		/// <summary>
		/// Score is a byte, so values above 255 cannot be stored. Casting a larger int into it
		/// wraps in unchecked code: for example, 300 becomes 44 (300 − 256).
		/// </summary>
		byte _Score = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Score 
		{ 
			get { return _Score; } 
			set { _Score = value;  }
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


		bool _IsFixed = false;
		[DataMember]
		public bool IsFixed 
		{ 
			get { return _IsFixed; } 
			set { _IsFixed = value;  }
		}


		bool _IsNational = false;
		[DataMember]
		public bool IsNational 
		{ 
			get { return _IsNational; } 
			set { _IsNational = value;  }
		}


		/// <summary>
		/// NationalCode is stored independently of IsNational, so setting one does not change the
		/// other. The same holds for IsMunicipal and sheng.
		/// </summary>
		string _NationalCode = string.Empty;
		[DataMember]
		public string NationalCode 
		{ 
			get { return _NationalCode; } 
			set { _NationalCode = value;  }
		}


		bool _sheng = false;
		[DataMember]
		public bool sheng 
		{ 
			get { return _sheng; } 
			set { _sheng = value;  }
		}


		bool _IsMunicipal = false;
		[DataMember]
		public bool IsMunicipal 
		{ 
			get { return _IsMunicipal; } 
			set { _IsMunicipal = value;  }
		}


		bool _IsSuspended = false;
		[DataMember]
		public bool IsSuspended 
		{ 
			get { return _IsSuspended; } 
			set { _IsSuspended = value;  }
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


		bool _IsAutoJudged = false;
		[DataMember]
		public bool IsAutoJudged 
		{ 
			get { return _IsAutoJudged; } 
			set { _IsAutoJudged = value;  }
		}


		/// <summary>
		/// ReviewType is a bool, so it can distinguish only two kinds of review. Like every flag in
		/// this class, it starts false.
		/// </summary>
		bool _ReviewType = false;
		[DataMember]
		public bool ReviewType 
		{ 
			get { return _ReviewType; } 
			set { _ReviewType = value;  }
		}


	}
}
