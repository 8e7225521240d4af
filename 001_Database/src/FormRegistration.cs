/*
 * Holds one form registration as a serializable record. It covers the subject (EntityId, CheckId,
 * name, gender), a diagnosis opinion with a free-text other field, an effective deadline, and who
 * reported it, where and when. Properties are direct get and set pairs over private fields, and
 * only those properties are serialized.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
 
namespace Database
{
	 /// <summary>
	 /// Contract names follow the property names, so the lowercase tbjgid and tbysid are part of
	 /// the wire format exactly as written.
	 /// </summary>
	 [DataContract ]
	public class FormRegistration
	{
		#region 构造函数
		public FormRegistration()
		{
		}
		#endregion
		
		#region 公共属性
		private string _yhid  = string.Empty;//用户id
		private string _etid  = string.Empty;//儿童id
		private string _ckid  = string.Empty;
		private string _xm  = string.Empty;//姓名
		private string _xb  = string.Empty;//性别
		/// <summary>
		/// DiagnosisOpinion and DiagnosisOpinionOther are independent strings; nothing here clears
		/// or requires one when the other changes.
		/// </summary>
		private string _zdyj  = string.Empty;
		private string _zdyj_qt  = string.Empty;//其他
		/// <summary>
		/// EffectiveDeadline starts at DefaultValue.DefaultValueForNullDate. Code comparing it with
		/// the current date must first rule out that unset value.
		/// </summary>
		private DateTime _jxqzsj  = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The reporting institution and the reporting doctor each come as an ID and name pair set
		/// separately. No lookup keeps a name in step with its ID.
		/// </summary>
		private string _tbjgid  = string.Empty;//填报机构ID
		private string _tbjgmc  = string.Empty;//填报机构名称
		private string _tbysid  = string.Empty;//填报人ID
		private string _tbys  = string.Empty;//填报人
		private DateTime _tbrq  = DefaultValue.DefaultValueForNullDate;//填报日期
		private string _dwid  = string.Empty;//单位ID
		private byte _zt  = DefaultValue.DefaultValueForByte;//状态
		private DateTime _last_modified  = DefaultValue.DefaultValueForNullDate;//最后修改时间
		#endregion
		
		#region 公共方法
		
		[DataMember]
		public string UserId
		{
		   get{return _yhid;}
		   set{_yhid = value;}
		}
		
		[DataMember]
		public string EntityId
		{
		   get{return _etid;}
		   set{_etid = value;}
		}
		
		[DataMember]
		public string CheckId
		{
		   get{return _ckid;}
		   set{_ckid = value;}
		}
		
		[DataMember]
		public string PersonName
		{
		   get{return _xm;}
		   set{_xm = value;}
		}
		
		[DataMember]
		public string Gender
		{
		   get{return _xb;}
		   set{_xb = value;}
		}
		
		[DataMember]
		public string DiagnosisOpinion
		{
		   get{return _zdyj;}
		   set{_zdyj = value;}
		}
		
		[DataMember]
		public string DiagnosisOpinionOther
		{
		   get{return _zdyj_qt;}
		   set{_zdyj_qt = value;}
		}
		
		[DataMember]
		public DateTime EffectiveDeadline
		{
		   get{return _jxqzsj;}
		   set{_jxqzsj = value;}
		}
		
		[DataMember]
		public string tbjgid
		{
		   get{return _tbjgid;}
		   set{_tbjgid = value;}
		}
		
		[DataMember]
		public string ReportingInstitutionName
		{
		   get{return _tbjgmc;}
		   set{_tbjgmc = value;}
		}
		
		[DataMember]
		public string tbysid
		{
		   get{return _tbysid;}
		   set{_tbysid = value;}
		}
		
		[DataMember]
		public string ReportingDoctor
		{
		   get{return _tbys;}
		   set{_tbys = value;}
		}
		
		[DataMember]
		public DateTime ReportingDate
		{
		   get{return _tbrq;}
		   set{_tbrq = value;}
		}
		
		[DataMember]
		public string UnitId
		{
		   get{return _dwid;}
		   set{_dwid = value;}
		}
		
		[DataMember]
		public byte Status
		{
		   get{return _zt;}
		   set{_zt = value;}
		}
		
		[DataMember]
		public DateTime last_modified
		{
		   get{return _last_modified;}
		   set{_last_modified = value;}
		}
		
		#endregion
	}
}
