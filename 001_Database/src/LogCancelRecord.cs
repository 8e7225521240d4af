/*
 * Holds one log row of a second kind as private fields behind public get/set properties marked
 * DataMember for DataContractSerializer. Its first seven fields (_rzid to _yhid) and its last
 * three (_dwid, _zt, _last_modified) match those of AdmissionLogRecord and LogCancelRecordDetail.
 * The fields in between are specific to this class, and no property validates or derives anything.
 */
using System.Runtime.Serialization;
using System;
using eroStandComm;

namespace Database
{
	#region 产科取消登记日志
	//实体类
	[DataContractAttribute]
	public class LogCancelRecord
	{	
		private string _rzid=string.Empty;	
		private string _czyid=string.Empty;	
		private string _czyxm=string.Empty;	
		private System.DateTime _rq=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private string _status=string.Empty;	
		private string _rzbz=string.Empty;	
		private string _yhid=string.Empty;	
		/// <summary>
		/// EncounterId also appears in LogCancelRecordDetail. Nothing in these classes links the
		/// two records; any joining on this value is done by callers.
		/// </summary>
		private string _etid=string.Empty;	
		private string _ckid=string.Empty;	
		private string _xm=string.Empty;	
		private string _xb=string.Empty;	
		private string _zdyj=string.Empty;	
		private string _zdyj_qt=string.Empty;	
		/// <summary>
		/// Like every DateTime here it starts at the shared null-date constant, because a DateTime
		/// cannot be null.
		/// </summary>
		private System.DateTime _jxqzsj=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private string _tbjgid=string.Empty;	
		private string _tbjgmc=string.Empty;	
		private string _tbysid=string.Empty;	
		private string _tbys=string.Empty;	
		private System.DateTime _tbrq=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private string _dwid=string.Empty;	
		private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;	
		private System.DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;	

	/// <summary>
	/// Used only when code calls new. Deserialization skips constructors and field initializers, so
	/// absent members come back null or default instead of string.Empty.
	/// </summary>
	public LogCancelRecord(){}
		
		[DataMemberAttribute]
		public string RecordId
		{		
			
			get{return _rzid;}
			set{_rzid=value;}
		
		}
		
		[DataMemberAttribute]
		public string OperatorId
		{		
			
			get{return _czyid;}
			set{_czyid=value;}
		
		}
		
		[DataMemberAttribute]
		public string OperatorName
		{		
			
			get{return _czyxm;}
			set{_czyxm=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime RecordDate
		{		
			
			get{return _rq;}
			set{_rq=value;}
		
		}
		
		/// <summary>
		/// Lower-case names like status, tbjgid and tbysid are the serialized names as written, so
		/// renaming them breaks peers that match by name.
		/// </summary>
		[DataMemberAttribute]
		public string status
		{		
			
			get{return _status;}
			set{_status=value;}
		
		}
		
		[DataMemberAttribute]
		public string RecordRemark
		{		
			
			get{return _rzbz;}
			set{_rzbz=value;}
		
		}
		
		[DataMemberAttribute]
		public string UserId
		{		
			
			get{return _yhid;}
			set{_yhid=value;}
		
		}
		
		[DataMemberAttribute]
		public string EncounterId
		{		
			
			get{return _etid;}
			set{_etid=value;}
		
		}
		
		[DataMemberAttribute]
		public string CheckId
		{		
			
			get{return _ckid;}
			set{_ckid=value;}
		
		}
		
		[DataMemberAttribute]
		public string PatientName
		{		
			
			get{return _xm;}
			set{_xm=value;}
		
		}
		
		[DataMemberAttribute]
		public string PatientGender
		{		
			
			get{return _xb;}
			set{_xb=value;}
		
		}
		
		[DataMemberAttribute]
		public string DoctorOpinion
		{		
			
			get{return _zdyj;}
			set{_zdyj=value;}
		
		}
		
		[DataMemberAttribute]
		public string OtherDoctorOpinion
		{		
			
			get{return _zdyj_qt;}
			set{_zdyj_qt=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime ExpiryTime
		{		
			
			get{return _jxqzsj;}
			set{_jxqzsj=value;}
		
		}
		
		/// <summary>
		/// Stored apart from ReportingInstitutionName, and neither value is filled from the other.
		/// </summary>
		[DataMemberAttribute]
		public string tbjgid
		{		
			
			get{return _tbjgid;}
			set{_tbjgid=value;}
		
		}
		
		[DataMemberAttribute]
		public string ReportingInstitutionName
		{		
			
			get{return _tbjgmc;}
			set{_tbjgmc=value;}
		
		}
		
		[DataMemberAttribute]
		public string tbysid
		{		
			
			get{return _tbysid;}
			set{_tbysid=value;}
		
		}
		
		[DataMemberAttribute]
		public string ReportingDoctor
		{		
			
			get{return _tbys;}
			set{_tbys=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime ReportDate
		{		
			
			get{return _tbrq;}
			set{_tbrq=value;}
		
		}
		
		[DataMemberAttribute]
		public string UnitId
		{		
			
			get{return _dwid;}
			set{_dwid=value;}
		
		}
		
		/// <summary>
		/// A byte field: stored values must lie in 0 to 255, and an unchecked cast of 256 gives 0.
		/// </summary>
		[DataMemberAttribute]
		public byte State
		{		
			
			get{return _zt;}
			set{_zt=value;}
		
		}
		
		/// <summary>
		/// No setter updates this timestamp, so whatever saves the row must set it.
		/// </summary>
		[DataMemberAttribute]
		public System.DateTime last_modified
		{		
			
			get{return _last_modified;}
			set{_last_modified=value;}
		
		}
		
	}
	#endregion
}
