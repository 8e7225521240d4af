/*
 * Holds one business assignment row that links a parent id and an integer ModuleId to a query
 * name, category and print template, exposed as an eleven-member data contract. Every property is
 * a plain get/set pair. DeletedDate is the only field that starts as null rather than an empty
 * string or a shared default.
 */
using System.Runtime.Serialization;

namespace Database
{

	[DataContract]
	public class BusinessAssignment
	{
		public BusinessAssignment()
		{
		}

		string _ParentId = string.Empty;
		[DataMember]
		public string ParentId 
		{ 
			get { return _ParentId; } 
			set { _ParentId = value;  }
		}


		int _ModuleId = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int ModuleId 
		{ 
			get { return _ModuleId; } 
			set { _ModuleId = value;  }
		}


		string _QueryName = string.Empty;
		[DataMember]
		public string QueryName 
		{ 
			get { return _QueryName; } 
			set { _QueryName = value;  }
		}


		string _Category = string.Empty;
		[DataMember]
		public string Category 
		{ 
			get { return _Category; } 
			set { _Category = value;  }
		}


		string _PrintTemplate = string.Empty;
		[DataMember]
		public string PrintTemplate 
		{ 
			get { return _PrintTemplate; } 
			set { _PrintTemplate = value;  }
		}


		/// <summary>
		/// dybid is serialized under exactly that name. Renaming the property changes the contract
		/// member name, and peers reading the old name would no longer find it.
		/// </summary>
		string _dybid = string.Empty;
		[DataMember]
		public string dybid 
		{ 
			get { return _dybid; } 
			set { _dybid = value;  }
		}


		byte _Status = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status 
		{ 
			get { return _Status; } 
			set { _Status = value;  }
		}


		/// <summary>
		/// DeletedDate is held as a string, not a DateTime, and begins as null. Readers must handle
		/// null as well as whatever text format the caller chose, because nothing here parses or
		/// checks it.
		/// </summary>
		string _DeletedDate = null;
		[DataMember]
		public string DeletedDate 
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


		string _MachineId = string.Empty;
		[DataMember]
		public string MachineId 
		{ 
			get { return _MachineId; } 
			set { _MachineId = value;  }
		}


	}
}
