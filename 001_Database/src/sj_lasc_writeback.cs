/*
 * Defines a serializable record of 16 values, built from private fields with initializers behind
 * pass-through properties marked DataMember in a DataContract class. It carries identifier
 * strings, a ReportType, two barcode strings, a PatientName, a writeTime date, Finish, GetStatus
 * and GetImages flags, a GetTime string, an ImgagesUrl string, a zt byte, dwid and last_modified.
 * No method reads one value to set another.
 */
using System;
using eroStandComm;

namespace Database
{
    using System;
    using System.Linq.Expressions;
	using System.Runtime.Serialization;
    
	[DataContractAttribute ]
    public class sj_lasc_writeback
    {
		private string	_yhid	= string.Empty;
		private string	_sjid	= string.Empty;
		private string	_Id	= string.Empty;
		private string	_ReportType	= string.Empty;
		private string	_AdiconBarcode	= string.Empty;
		private string	_PatientName	= string.Empty;
		private string	_CustomerBarcode	= string.Empty;
		/// <summary>
		/// writeTime starts with a lowercase letter, unlike WriteTime in sj_his_writeback. The
		/// serialized member name follows this spelling, so the two types do not share that member
		/// name.
		/// </summary>
		private DateTime	_writeTime	= DefaultValue.DefaultValueForNullDate;
		private bool	_Finish	= false;
		private bool	_GetStatus	= false;
		/// <summary>
		/// GetTime is a string here, not a DateTime as in sj_his_writeback. Any date text is stored
		/// as given, with no parsing or range check, and the field starts as string.Empty.
		/// </summary>
		private string	_GetTime	= string.Empty;
		/// <summary>
		/// Nothing ties GetImages to ImgagesUrl, so either can be set without the other.
		/// </summary>
		private bool	_GetImages	= false;
		/// <summary>
		/// ImgagesUrl keeps this spelling in the serialized member name. Changing it would change
		/// the name that existing data must match.
		/// </summary>
		private string	_ImgagesUrl	= string.Empty;
		private byte	_zt	= DefaultValue.DefaultValueForByte;
		private string	_dwid	= string.Empty;
		private DateTime	_last_modified	= DefaultValue.DefaultValueForNullDate;
        public  sj_lasc_writeback(){
        }
        [DataMemberAttribute ]
        public  string yhid{
        	get{
        		return _yhid;
        		}
        	set{
        		 _yhid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string sjid{
        	get{
        		return _sjid;
        		}
        	set{
        		 _sjid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string Id{
        	get{
        		return _Id;
        		}
        	set{
        		 _Id = value;
        		}
        }
        [DataMemberAttribute ]
        public  string ReportType{
        	get{
        		return _ReportType;
        		}
        	set{
        		 _ReportType = value;
        		}
        }
        [DataMemberAttribute ]
        public  string AdiconBarcode{
        	get{
        		return _AdiconBarcode;
        		}
        	set{
        		 _AdiconBarcode = value;
        		}
        }
        [DataMemberAttribute ]
        public  string PatientName{
        	get{
        		return _PatientName;
        		}
        	set{
        		 _PatientName = value;
        		}
        }
        [DataMemberAttribute ]
        public  string CustomerBarcode{
        	get{
        		return _CustomerBarcode;
        		}
        	set{
        		 _CustomerBarcode = value;
        		}
        }
        [DataMemberAttribute ]
        public  DateTime writeTime{
        	get{
        		return _writeTime;
        		}
        	set{
        		 _writeTime = value;
        		}
        }
        [DataMemberAttribute ]
        public  bool Finish{
        	get{
        		return _Finish;
        		}
        	set{
        		 _Finish = value;
        		}
        }
        [DataMemberAttribute ]
        public  bool GetStatus{
        	get{
        		return _GetStatus;
        		}
        	set{
        		 _GetStatus = value;
        		}
        }
        [DataMemberAttribute ]
        public  string GetTime{
        	get{
        		return _GetTime;
        		}
        	set{
        		 _GetTime = value;
        		}
        }
        [DataMemberAttribute ]
        public  bool GetImages{
        	get{
        		return _GetImages;
        		}
        	set{
        		 _GetImages = value;
        		}
        }
        [DataMemberAttribute ]
        public  string ImgagesUrl{
        	get{
        		return _ImgagesUrl;
        		}
        	set{
        		 _ImgagesUrl = value;
        		}
        }
        [DataMemberAttribute ]
        public  byte zt{
        	get{
        		return _zt;
        		}
        	set{
        		 _zt = value;
        		}
        }
        [DataMemberAttribute ]
        public  string dwid{
        	get{
        		return _dwid;
        		}
        	set{
        		 _dwid = value;
        		}
        }
        [DataMemberAttribute ]
        public  DateTime last_modified{
        	get{
        		return _last_modified;
        		}
        	set{
        		 _last_modified = value;
        		}
        }
    }
}
