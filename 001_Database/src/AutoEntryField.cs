/*
 * Carries one flat record pairing module and category identifiers with an entry text, a status
 * byte, a unit id, and creator, updater, deleter and last-modified audit columns. Each private
 * field sits behind a pass-through property marked [DataMember]. The property names, not the field
 * names, therefore form the serialized contract, so renaming a property such as last_modified
 * changes what peers read and write. No accessor validates or transforms its value, so any value,
 * including a null string, is stored as given.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class AutoEntryField
	{
		/// <summary>
		/// DataContractSerializer creates instances without running this constructor or the field
		/// initializers below. A deserialized object therefore gets null strings and
		/// default(DateTime) for any member missing from the payload, not the defaults set here.
		/// </summary>
		public AutoEntryField(){}
		private string _fieldId = string.Empty;
		private string _moduleId = string.Empty;
		private string _moduleName = string.Empty;
		private string _categoryName = string.Empty;
		private string _fieldEntry = string.Empty;
		/// <summary>
		/// Status and the four DateTime audit fields start from shared DefaultValue constants, so
		/// code testing for an unset value should compare against those same constants.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _creatorId = string.Empty;
		private string _creatorName = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		private string _updaterId = string.Empty;
		private string _updaterName = string.Empty;
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		private string _deleterId = string.Empty;
		private string _deleterName = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		[DataMember]
		public string FieldId
		{
			get{return _fieldId;}
			set{_fieldId = value;}
		}
		[DataMember]
		public string ModuleId
		{
			get{return _moduleId;}
			set{_moduleId = value;}
		}
		[DataMember]
		public string ModuleName
		{
			get{return _moduleName;}
			set{_moduleName = value;}
		}
		[DataMember]
		public string CategoryName
		{
			get{return _categoryName;}
			set{_categoryName = value;}
		}
		[DataMember]
		public string FieldEntry
		{
			get{return _fieldEntry;}
			set{_fieldEntry = value;}
		}
		[DataMember]
		public byte Status
		{
			get{return _status;}
			set{_status = value;}
		}
		[DataMember]
		public string UnitId
		{
			get{return _unitId;}
			set{_unitId = value;}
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
		public string UpdaterId
		{
			get{return _updaterId;}
			set{_updaterId = value;}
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
		public DateTime last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}

	}

}
