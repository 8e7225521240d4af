/*
 * Holds one follow-up visit record as a serializable data contract. It is linked through UserId,
 * ArchiveId, PersonId and EventId, and it records the visit date, the visiting unit and the
 * doctor. Each DataMember property reads and writes its private field directly with no checks, and
 * string fields start as string.Empty.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
 
namespace Database
{
	 /// <summary>
	 /// Serialized member names are the property names, including the lowercase dybid and sfysid,
	 /// so renaming any property changes the contract seen by callers.
	 /// </summary>
	 [DataContract ]
	public class FollowUpRegistration
	{
		#region 构造函数
		public FollowUpRegistration()
		{
		}
		#endregion
		
		#region 公共属性
		private string _yhid  = string.Empty;//用户id
		private string _daid  = string.Empty;//档案id
		private string _grid  = string.Empty;//个人ID
		private string _sjid  = string.Empty;//事件序号
		/// <summary>
		/// _dyb and _dybid are exposed as SurveyForm and dybid and are set independently. Changing
		/// one does not touch the other, so a caller updating one must set both.
		/// </summary>
		private string _dyb  = string.Empty;
		private string _dybid  = string.Empty;
		private string _jclx  = string.Empty;//检查类型
		private string _sfjg  = string.Empty;
		/// <summary>
		/// Starts at DefaultValue.DefaultValueForNullDate rather than a real date. Compare against
		/// that constant before using VisitDate in date arithmetic or sorting.
		/// </summary>
		private DateTime _sfrq  = DefaultValue.DefaultValueForNullDate;//随访日期
		private string _sflr  = string.Empty;//随访录入人
		private string _sfdwid  = string.Empty;//随访单位ID
		private string _sfdwmc  = string.Empty;//随访单位名称
		private string _sfys  = string.Empty;//随访医生
		private string _sfysid  = string.Empty;//随访医生ID
		/// <summary>
		/// Status is a bare byte with no enum or range check, so any value from 0 to 255 is
		/// accepted.
		/// </summary>
		private byte _zt  = DefaultValue.DefaultValueForByte;//状态
		private string _dwid  = string.Empty;//单位id
		private DateTime _last_modified  = DefaultValue.DefaultValueForNullDate;//最后修改时间
		private string _jxsf  = string.Empty;//继续随访
		#endregion
		
		#region 公共方法
		
		[DataMember]
		public string UserId
		{
		   get{return _yhid;}
		   set{_yhid = value;}
		}
		
		[DataMember]
		public string ArchiveId
		{
		   get{return _daid;}
		   set{_daid = value;}
		}
		
		[DataMember]
		public string PersonId
		{
		   get{return _grid;}
		   set{_grid = value;}
		}
		
		[DataMember]
		public string EventId
		{
		   get{return _sjid;}
		   set{_sjid = value;}
		}
		
		[DataMember]
		public string SurveyForm
		{
		   get{return _dyb;}
		   set{_dyb = value;}
		}
		
		[DataMember]
		public string dybid
		{
		   get{return _dybid;}
		   set{_dybid = value;}
		}
		
		[DataMember]
		public string CheckType
		{
		   get{return _jclx;}
		   set{_jclx = value;}
		}
		
		[DataMember]
		public string VisitInstitution
		{
		   get{return _sfjg;}
		   set{_sfjg = value;}
		}
		
		[DataMember]
		public DateTime VisitDate
		{
		   get{return _sfrq;}
		   set{_sfrq = value;}
		}
		
		[DataMember]
		public string EntryPerson
		{
		   get{return _sflr;}
		   set{_sflr = value;}
		}
		
		[DataMember]
		public string VisitUnitId
		{
		   get{return _sfdwid;}
		   set{_sfdwid = value;}
		}
		
		[DataMember]
		public string VisitUnitName
		{
		   get{return _sfdwmc;}
		   set{_sfdwmc = value;}
		}
		
		[DataMember]
		public string VisitDoctor
		{
		   get{return _sfys;}
		   set{_sfys = value;}
		}
		
		[DataMember]
		public string sfysid
		{
		   get{return _sfysid;}
		   set{_sfysid = value;}
		}
		
		[DataMember]
		public byte Status
		{
		   get{return _zt;}
		   set{_zt = value;}
		}
		
		[DataMember]
		public string UnitId
		{
		   get{return _dwid;}
		   set{_dwid = value;}
		}
		
		[DataMember]
		public DateTime last_modified
		{
		   get{return _last_modified;}
		   set{_last_modified = value;}
		}
		
		[DataMember]
		public string ReferralFollowUp
		{
		   get{return _jxsf;}
		   set{_jxsf = value;}
		}
		
		#endregion
	}
}
