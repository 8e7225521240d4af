/*
 * Defines a serializable record of 14 values: identifier strings, DataType, KeyValue and
 * OtherValue text, a WriteTime and GetTime pair, a GetState flag, a zt byte, dwid and
 * last_modified. Each property only returns or stores its private field. DataContract on the class
 * and DataMember on every property make the properties its serialized shape.
 */
using System;
using eroStandComm;

namespace Database
{
    using System;
    using System.Linq.Expressions;
	using System.Runtime.Serialization;
    
	[DataContractAttribute ]
    public class sj_his_writeback
    {
		private string	_yhid	= string.Empty;
		private string	_sjid	= string.Empty;
		private string	_PatientID	= string.Empty;
		private string	_RegisterId	= string.Empty;
		private string	_Number	= string.Empty;
		private string	_DataType	= string.Empty;
		private string	_KeyValue	= string.Empty;
		private string	_OtherValue	= string.Empty;
		/// <summary>
		/// WriteTime and GetTime are separate DateTime fields that both start at
		/// DefaultValueForNullDate. No code here sets either one automatically.
		/// </summary>
		private DateTime	_WriteTime	= DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// GetState starts false and changes only by direct assignment. It and GetTime can
		/// therefore disagree unless callers set both.
		/// </summary>
		private bool	_GetState	= false;
		private DateTime	_GetTime	= DefaultValue.DefaultValueForNullDate;
		private byte	_zt	= DefaultValue.DefaultValueForByte;
		private string	_dwid	= string.Empty;
		private DateTime	_last_modified	= DefaultValue.DefaultValueForNullDate;
        public  sj_his_writeback(){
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
        /// <summary>
        /// PatientID and RegisterId differ in the casing of their Id suffix. Serialized names come
        /// from the property names, so incoming data must match each spelling exactly.
        /// </summary>
        [DataMemberAttribute ]
        public  string PatientID{
        	get{
        		return _PatientID;
        		}
        	set{
        		 _PatientID = value;
        		}
        }
        [DataMemberAttribute ]
        public  string RegisterId{
        	get{
        		return _RegisterId;
        		}
        	set{
        		 _RegisterId = value;
        		}
        }
        [DataMemberAttribute ]
        public  string Number{
        	get{
        		return _Number;
        		}
        	set{
        		 _Number = value;
        		}
        }
        [DataMemberAttribute ]
        public  string DataType{
        	get{
        		return _DataType;
        		}
        	set{
        		 _DataType = value;
        		}
        }
        [DataMemberAttribute ]
        public  string KeyValue{
        	get{
        		return _KeyValue;
        		}
        	set{
        		 _KeyValue = value;
        		}
        }
        [DataMemberAttribute ]
        public  string OtherValue{
        	get{
        		return _OtherValue;
        		}
        	set{
        		 _OtherValue = value;
        		}
        }
        [DataMemberAttribute ]
        public  DateTime WriteTime{
        	get{
        		return _WriteTime;
        		}
        	set{
        		 _WriteTime = value;
        		}
        }
        [DataMemberAttribute ]
        public  bool GetState{
        	get{
        		return _GetState;
        		}
        	set{
        		 _GetState = value;
        		}
        }
        [DataMemberAttribute ]
        public  DateTime GetTime{
        	get{
        		return _GetTime;
        		}
        	set{
        		 _GetTime = value;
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
