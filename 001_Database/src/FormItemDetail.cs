/*
 * Holds one item row of a form as a serializable record. ItemName and ItemDetail carry the item,
 * while EventId and EntityId tie it to its owning record. Each property is a direct get and set
 * over its private field.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
 
namespace Database
{
	 [DataContract ]
	public class FormItemDetail
	{
		#region 构造函数
		public FormItemDetail()
		{
		}
		#endregion
		
		#region 公共属性
		private string _yhid  = string.Empty;//用户id
		private string _sjid  = string.Empty;//事件序号
		private string _etid  = string.Empty;//儿童id
		/// <summary>
		/// ItemName and ItemDetail are separate strings; nothing here keeps the detail consistent
		/// with the item.
		/// </summary>
		private string _zdxm  = string.Empty;//诊断项目
		private string _zdxm_mx  = string.Empty;//诊断项目名称(明细)
		private string _dwid  = string.Empty;//单位ID
		private byte _zt  = DefaultValue.DefaultValueForByte;//状态
		/// <summary>
		/// Starts at DefaultValue.DefaultValueForNullDate, and no setter updates it, so callers
		/// must set last_modified themselves on every change.
		/// </summary>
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
		public string EventId
		{
		   get{return _sjid;}
		   set{_sjid = value;}
		}
		
		[DataMember]
		public string EntityId
		{
		   get{return _etid;}
		   set{_etid = value;}
		}
		
		[DataMember]
		public string ItemName
		{
		   get{return _zdxm;}
		   set{_zdxm = value;}
		}
		
		[DataMember]
		public string ItemDetail
		{
		   get{return _zdxm_mx;}
		   set{_zdxm_mx = value;}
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
