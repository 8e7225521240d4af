/*
 * Carries one dated note as a serializable data contract: its own ID, the user and check IDs it
 * belongs to, a description, and unit, status and last-modified values. Every property passes
 * straight through to a private field. Each field defaults to String.Empty or a shared
 * DefaultValue constant, so an unset string reads as empty rather than null.
 */
using System;
using System.Data.SqlClient;
using System.Data.SqlTypes;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContract]
	public class CaseNote
	{
		#region 实体属性

		private String _yhid = String.Empty;
		/// <summary>
		/// yhid
		/// </summary>
		
		[DataMember]
		public String UserId
		{
			get{return _yhid;}
			set{_yhid = value;}
		}
		private String _swid = String.Empty;
		/// <summary>
		/// swid
		/// </summary>
		
		[DataMember]
		public String NoteId
		{
			get{return _swid;}
			set{_swid = value;}
		}
		private String _ckid = String.Empty;
		/// <summary>
		/// ckid
		/// </summary>
		
		[DataMember]
		public String CheckId
		{
			get{return _ckid;}
			set{_ckid = value;}
		}
		/// <summary>
		/// IssueDate starts at DefaultValue.DefaultValueForNullDate. A note whose date was never
		/// assigned can only be recognised by comparing against that same constant.
		/// </summary>
		private DateTime _fsrq = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 发生日期
		/// </summary>
		
		[DataMember]
		public DateTime IssueDate
		{
			get{return _fsrq;}
			set{_fsrq = value;}
		}
		private String _swsm = String.Empty;
		/// <summary>
		/// 说明
		/// </summary>
		
		[DataMember]
		public String Description
		{
			get{return _swsm;}
			set{_swsm = value;}
		}
		private String _dwid = String.Empty;
		/// <summary>
		/// 单位ID
		/// </summary>
		
		[DataMember]
		public String UnitId
		{
			get{return _dwid;}
			set{_dwid = value;}
		}
		/// <summary>
		/// Status is an unchecked byte, and assigning it does not change last_modified.
		/// </summary>
		private Byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// 状态
		/// </summary>
		
		[DataMember]
		public Byte Status
		{
			get{return _zt;}
			set{_zt = value;}
		}
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// last_modified
		/// </summary>
		
		[DataMember]
		public DateTime last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}

		#endregion
    }
}
