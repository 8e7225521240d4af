/*
 * Describes one officer grade branch by its ParentCode, name, display style, ordering number and
 * ordering path, plus a status byte. It is serialized as a six-member data contract with no
 * behavior beyond storage.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class OfficerGradeBranch
	{
		public OfficerGradeBranch()
		{
		}

		string _ParentCode = string.Empty;
		[DataMember]
		public string ParentCode 
		{ 
			get { return _ParentCode; } 
			set { _ParentCode = value;  }
		}


		string _Name = string.Empty;
		[DataMember]
		public string Name 
		{ 
			get { return _Name; } 
			set { _Name = value;  }
		}


		string _DisplayStyle = string.Empty;
		[DataMember]
		public string DisplayStyle 
		{ 
			get { return _DisplayStyle; } 
			set { _DisplayStyle = value;  }
		}


		/// <summary>
		/// OrderNo is a byte (0–255), and OrderPath is a separate string. Neither is computed from
		/// ParentCode or from the other, so callers must keep them consistent.
		/// </summary>
		byte _OrderNo = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte OrderNo 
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
