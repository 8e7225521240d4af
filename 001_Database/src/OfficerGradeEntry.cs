/*
 * Stores one officer grade entry under an integer ParentId, with a post grade and remark, a color
 * string, four boolean flags and ordering data, as an eleven-member data contract. Properties are
 * pure storage. FlagA to FlagD carry whatever meaning callers give them, and all four start false.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class OfficerGradeEntry
	{
		public OfficerGradeEntry()
		{
		}

		/// <summary>
		/// ParentId here is an int, whereas OfficerGradeBranch uses a string ParentCode. Matching
		/// one against the other needs a conversion that neither class provides.
		/// </summary>
		int _ParentId = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int ParentId 
		{ 
			get { return _ParentId; } 
			set { _ParentId = value;  }
		}


		string _PostGrade = string.Empty;
		[DataMember]
		public string PostGrade 
		{ 
			get { return _PostGrade; } 
			set { _PostGrade = value;  }
		}


		string _PostGradeRemark = string.Empty;
		[DataMember]
		public string PostGradeRemark 
		{ 
			get { return _PostGradeRemark; } 
			set { _PostGradeRemark = value;  }
		}


		string _color = string.Empty;
		[DataMember]
		public string color 
		{ 
			get { return _color; } 
			set { _color = value;  }
		}


		bool _FlagA = false;
		[DataMember]
		public bool FlagA 
		{ 
			get { return _FlagA; } 
			set { _FlagA = value;  }
		}


		bool _FlagB = false;
		[DataMember]
		public bool FlagB 
		{ 
			get { return _FlagB; } 
			set { _FlagB = value;  }
		}


		bool _FlagC = false;
		[DataMember]
		public bool FlagC 
		{ 
			get { return _FlagC; } 
			set { _FlagC = value;  }
		}


		bool _FlagD = false;
		[DataMember]
		public bool FlagD 
		{ 
			get { return _FlagD; } 
			set { _FlagD = value;  }
		}


		/// <summary>
		/// OrderNo is an int here, wider than the byte OrderNo on OfficerGradeBranch. Copying a
		/// value above 255 into the branch type would not fit.
		/// </summary>
		int _OrderNo = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int OrderNo 
		{ 
			get { return _OrderNo; } 
			set { _OrderNo = value;  }
		}


		string _OrderPath = string.Empty;
		[DataMember]
		public string OrderPath 
		{ 
			get { return _OrderPath; } 
			set { _OrderPath = value;  }
		}


		byte _Status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status 
		{ 
			get { return _Status; } 
			set { _Status = value;  }
		}


	}
}
