/*
 * Carries one image entry with an ImageType, a ParentId, imgname, a Source string, an in-use flag,
 * status and creation audit columns, and no updated or deleted members. Properties are
 * [DataMember] pass-throughs, so imgname keeps its lowercase spelling in serialized data.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class dm_img
	{
		public dm_img(){}
		private string _imageType = string.Empty;
		private string _parentId = string.Empty;
		private string _imgname = string.Empty;
		/// <summary>
		/// Source is stored as an unvalidated string of any length, and this class puts no format
		/// on it.
		/// </summary>
		private string _source = string.Empty;
		/// <summary>
		/// IsInUse starts false, and it also reads false when a deserialized payload omits it.
		/// </summary>
		private bool _isInUse = false;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _creatorId = string.Empty;
		private string _creatorName = string.Empty;

		[DataMember]
		public string ImageType
		{
			get{return _imageType;}
			set{_imageType = value;}
		}
		[DataMember]
		public string ParentId
		{
			get{return _parentId;}
			set{_parentId = value;}
		}
		[DataMember]
		public string imgname
		{
			get{return _imgname;}
			set{_imgname = value;}
		}
		[DataMember]
		public string Source
		{
			get{return _source;}
			set{_source = value;}
		}
		[DataMember]
		public bool IsInUse
		{
			get{return _isInUse;}
			set{_isInUse = value;}
		}
		[DataMember]
		public byte Status
		{
			get{return _status;}
			set{_status = value;}
		}
		[DataMember]
		public DateTime CreatedDate
		{
			get{return _createdDate;}
			set{_createdDate = value;}
		}
		[DataMember]
		public string CreatorId
		{
			get{return _creatorId;}
			set{_creatorId = value;}
		}
		[DataMember]
		public string CreatorName
		{
			get{return _creatorName;}
			set{_creatorName = value;}
		}

	}

}
