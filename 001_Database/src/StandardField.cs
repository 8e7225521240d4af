/*
 * Defines a standard field record keyed by user and bzzdid, with a category and a description,
 * serialized as a data contract with plain pass-through properties.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContract]
	public class StandardField
	{
		public StandardField() {}
		
		#region Model
		private string _yhid = string.Empty;
		private string _bzzdid = string.Empty;
		private string _lb = string.Empty;
		private string _sm = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 用户标识
		/// </summary>
		[DataMember]
		public string UserId
		{
			get{ return _yhid; }
			set{ _yhid = value;}
		}
		/// <summary>
		/// The property keeps the lowercase name bzzdid, which is also its serialized name;
		/// StandardFieldDetail carries a string property of the same name.
		/// </summary>
		[DataMember]
		public string bzzdid
		{
			get{ return _bzzdid; }
			set{ _bzzdid = value;}
		}
		/// <summary>
		/// 类别
		/// </summary>
		[DataMember]
		public string Category
		{
			get{ return _lb; }
			set{ _lb = value;}
		}
		/// <summary>
		/// 说明
		/// </summary>
		[DataMember]
		public string Description
		{
			get{ return _sm; }
			set{ _sm = value;}
		}
		[DataMember]
		public DateTime last_modified
		{
			get{ return _last_modified; }
			set{ _last_modified = value;}
		}
		#endregion Model

	}
}
