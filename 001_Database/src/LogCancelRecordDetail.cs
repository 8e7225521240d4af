/*
 * Holds one detail row as private fields behind public get/set properties marked DataMember for
 * DataContractSerializer. It shares the first seven and last three fields with AdmissionLogRecord
 * and LogCancelRecord and adds an item id, an EncounterId and two field-name strings. Nothing here
 * validates or links values.
 */
using System.Runtime.Serialization;
using System;
using eroStandComm;

namespace Database
{
	#region 产科取消登记日志明细
	//实体类
	[DataContractAttribute]
	public class LogCancelRecordDetail
	{	
		private string _rzid=string.Empty;	
		private string _czyid=string.Empty;	
		private string _czyxm=string.Empty;	
		private System.DateTime _rq=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private string _status=string.Empty;	
		private string _rzbz=string.Empty;	
		private string _yhid=string.Empty;	
		/// <summary>
		/// ItemId is independent of RecordId; the class does not require either to be unique or
		/// non-empty.
		/// </summary>
		private string _sjid=string.Empty;	
		private string _etid=string.Empty;	
		private string _zdxm=string.Empty;	
		private string _zdxm_mx=string.Empty;	
		private string _dwid=string.Empty;	
		private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;	
		private System.DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;	

	/// <summary>
	/// Field initializers run only here. Deserialized instances skip them, so missing members come
	/// back null or zero.
	/// </summary>
	public LogCancelRecordDetail(){}
		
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
		public string ItemId
		{		
			
			get{return _sjid;}
			set{_sjid=value;}
		
		}
		
		[DataMemberAttribute]
		public string EncounterId
		{		
			
			get{return _etid;}
			set{_etid=value;}
		
		}
		
		[DataMemberAttribute]
		public string FieldName
		{		
			
			get{return _zdxm;}
			set{_zdxm=value;}
		
		}
		
		[DataMemberAttribute]
		public string FieldDetailName
		{		
			
			get{return _zdxm_mx;}
			set{_zdxm_mx=value;}
		
		}
		
		[DataMemberAttribute]
		public string UnitId
		{		
			
			get{return _dwid;}
			set{_dwid=value;}
		
		}
		
		/// <summary>
		/// Values must fit a byte, 0 to 255; an unchecked cast of 300 becomes 44.
		/// </summary>
		[DataMemberAttribute]
		public byte State
		{		
			
			get{return _zt;}
			set{_zt=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime last_modified
		{		
			
			get{return _last_modified;}
			set{_last_modified=value;}
		
		}
		
	}
	#endregion
}
