/*
 * Describes a template header keyed by TemplateId and scoped by UnitId, with a name, remark,
 * serial byte, status byte, an item code, and created, updated and deleted audit columns.
 * ImagingReportTemplateItem carries a TemplateId member of the same name, though nothing here
 * enforces a link between the two. All properties are unchecked [DataMember] pass-throughs that
 * fix the serialized shape.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class ImagingReportTemplate
	{
		public ImagingReportTemplate(){}
		private string _templateId = string.Empty;
		private string _unitId = string.Empty;
		private string _templateName = string.Empty;
		private string _remark = string.Empty;
		/// <summary>
		/// TemplateSerial is a byte, so it holds only 0 to 255. Assigning a larger int needs an
		/// explicit cast, which wraps silently in unchecked code, so 300 becomes 44.
		/// </summary>
		private byte _templateSerial = DefaultValue.DefaultValueForByte;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _creatorId = string.Empty;
		private string _creatorName = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Unlike the created and deleted groups, the update audit here carries only a name and a
		/// date, with no updater id member.
		/// </summary>
		private string _updaterName = string.Empty;
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		private string _deleterId = string.Empty;
		private string _deleterName = string.Empty;
		private string _hisItemCode = string.Empty;

		[DataMember]
		public string TemplateId
		{
			get{return _templateId;}
			set{_templateId = value;}
		}
		[DataMember]
		public string UnitId
		{
			get{return _unitId;}
			set{_unitId = value;}
		}
		[DataMember]
		public string TemplateName
		{
			get{return _templateName;}
			set{_templateName = value;}
		}
		[DataMember]
		public string Remark
		{
			get{return _remark;}
			set{_remark = value;}
		}
		[DataMember]
		public byte TemplateSerial
		{
			get{return _templateSerial;}
			set{_templateSerial = value;}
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
		[DataMember]
		public DateTime UpdatedDate
		{
			get{return _updatedDate;}
			set{_updatedDate = value;}
		}
		[DataMember]
		public string UpdaterName
		{
			get{return _updaterName;}
			set{_updaterName = value;}
		}
		[DataMember]
		public DateTime DeletedDate
		{
			get{return _deletedDate;}
			set{_deletedDate = value;}
		}
		[DataMember]
		public string DeleterId
		{
			get{return _deleterId;}
			set{_deleterId = value;}
		}
		[DataMember]
		public string DeleterName
		{
			get{return _deleterName;}
			set{_deleterName = value;}
		}
		[DataMember]
		public string HisItemCode
		{
			get{return _hisItemCode;}
			set{_hisItemCode = value;}
		}

	}

}
