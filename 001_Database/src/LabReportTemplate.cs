/*
 * Describes a template header holding TemplateId and UnitId, a name and remark, status, report
 * type, parent item name, serial byte and item code. It also has created, updated and deleted
 * audit columns, each carrying both an id and a name. LabReportTemplateItem records share the
 * TemplateId member name. Every property is an unchecked [DataMember] pass-through, so the
 * property names and types fix the serialized shape.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class LabReportTemplate
	{
		/// <summary>
		/// DataContractSerializer bypasses this constructor and the initializers. String members
		/// absent from an incoming payload therefore arrive null rather than empty, and callers
		/// reading them should allow for null.
		/// </summary>
		public LabReportTemplate(){}
		private string _templateId = string.Empty;
		private string _unitId = string.Empty;
		private string _templateName = string.Empty;
		private string _remark = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// In this class the name field comes before the id in each audit pair. Declaration order
		/// does not affect serialization, which orders data members alphabetically unless Order is
		/// set.
		/// </summary>
		private string _creatorName = string.Empty;
		private string _creatorId = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		private string _updaterName = string.Empty;
		private string _updaterId = string.Empty;
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		private string _deleterName = string.Empty;
		private string _deleterId = string.Empty;
		private string _parentItemName = string.Empty;
		private string _reportType = string.Empty;
		/// <summary>
		/// TemplateSerial is a byte limited to 0 to 255, the same type as the imaging template's
		/// member of that name.
		/// </summary>
		private byte _templateSerial = DefaultValue.DefaultValueForByte;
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
		public string CreatorName
		{
			get{return _creatorName;}
			set{_creatorName = value;}
		}
		[DataMember]
		public string CreatorId
		{
			get{return _creatorId;}
			set{_creatorId = value;}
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
		public string UpdaterId
		{
			get{return _updaterId;}
			set{_updaterId = value;}
		}
		[DataMember]
		public DateTime DeletedDate
		{
			get{return _deletedDate;}
			set{_deletedDate = value;}
		}
		[DataMember]
		public string DeleterName
		{
			get{return _deleterName;}
			set{_deleterName = value;}
		}
		[DataMember]
		public string DeleterId
		{
			get{return _deleterId;}
			set{_deleterId = value;}
		}
		[DataMember]
		public string ParentItemName
		{
			get{return _parentItemName;}
			set{_parentItemName = value;}
		}
		[DataMember]
		public string ReportType
		{
			get{return _reportType;}
			set{_reportType = value;}
		}
		[DataMember]
		public byte TemplateSerial
		{
			get{return _templateSerial;}
			set{_templateSerial = value;}
		}
		[DataMember]
		public string HisItemCode
		{
			get{return _hisItemCode;}
			set{_hisItemCode = value;}
		}

	}

}
