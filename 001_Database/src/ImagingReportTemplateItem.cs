/*
 * Carries one template entry holding its own ItemId, a TemplateId and a ParentId, a name and
 * remark, a disabled flag, status, sort order and a last-modified time. All of these are unchecked
 * [DataMember] pass-throughs.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class ImagingReportTemplateItem
	{
		public ImagingReportTemplateItem(){}
		private string _parentId = string.Empty;
		private string _templateId = string.Empty;
		private string _itemId = string.Empty;
		private string _name = string.Empty;
		private string _remark = string.Empty;
		/// <summary>
		/// A new item starts with IsDisabled false. Because DataContractSerializer skips
		/// initializers, a payload without IsDisabled also yields false, the bool default.
		/// </summary>
		private bool _isDisabled = false;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// SortOrder is an int here, while ValueRangeSetting declares a member of the same name as
		/// a byte.
		/// </summary>
		private int _sortOrder = DefaultValue.DefaultValueForInt;

		[DataMember]
		public string ParentId
		{
			get{return _parentId;}
			set{_parentId = value;}
		}
		[DataMember]
		public string TemplateId
		{
			get{return _templateId;}
			set{_templateId = value;}
		}
		[DataMember]
		public string ItemId
		{
			get{return _itemId;}
			set{_itemId = value;}
		}
		[DataMember]
		public string Name
		{
			get{return _name;}
			set{_name = value;}
		}
		[DataMember]
		public string Remark
		{
			get{return _remark;}
			set{_remark = value;}
		}
		[DataMember]
		public bool IsDisabled
		{
			get{return _isDisabled;}
			set{_isDisabled = value;}
		}
		[DataMember]
		public byte Status
		{
			get{return _status;}
			set{_status = value;}
		}
		[DataMember]
		public DateTime last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}
		[DataMember]
		public int SortOrder
		{
			get{return _sortOrder;}
			set{_sortOrder = value;}
		}

	}

}
