/*
 * Records one setting with module and category descriptors, a print table, an integer span from
 * StartValue to EndValue with a unit, a dispense count, a current id, a parent id, sort order and
 * status. It also has created, updated, deleted and last-modified audit columns. The span is
 * stored as two independent ints, and no member checks that StartValue is at most EndValue or says
 * whether the ends are inclusive. Each property is a [DataMember] pass-through, so names such as
 * dybid and last_modified are the exact serialized member names.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class ValueRangeSetting
	{
		public ValueRangeSetting(){}
		private string _parentId = string.Empty;
		private string _moduleId = string.Empty;
		private string _moduleName = string.Empty;
		private string _printTable = string.Empty;
		private string _dybid = string.Empty;
		private string _categoryName = string.Empty;
		/// <summary>
		/// SortOrder is a byte here, so only positions 0 to 255 fit. A caller casting a larger int,
		/// such as (byte)260, gets 4 under unchecked arithmetic.
		/// </summary>
		private byte _sortOrder = DefaultValue.DefaultValueForByte;
		private string _categoryDescription = string.Empty;
		private string _categoryBusinessAttribute = string.Empty;
		/// <summary>
		/// StartValue and EndValue hold whole numbers only. A fractional bound such as 2.5 must be
		/// converted before assignment, and an explicit cast truncates it toward zero to 2.
		/// </summary>
		private int _startValue = DefaultValue.DefaultValueForInt;
		private int _endValue = DefaultValue.DefaultValueForInt;
		private string _unit = string.Empty;
		/// <summary>
		/// DispenseCount is also a byte, which caps it at 255.
		/// </summary>
		private byte _dispenseCount = DefaultValue.DefaultValueForByte;
		private string _currentId = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		private string _creatorId = string.Empty;
		private string _creatorName = string.Empty;
		private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The update audit has a name but no id member, unlike the created and deleted groups in
		/// this class.
		/// </summary>
		private string _updaterName = string.Empty;
		private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
		private string _deleterId = string.Empty;
		private string _deleterName = string.Empty;
		/// <summary>
		/// last_modified is separate from UpdatedDate, and neither setter touches the other, so
		/// callers changing the record must set each one they rely on.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		[DataMember]
		public string ParentId
		{
			get{return _parentId;}
			set{_parentId = value;}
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
		public string PrintTable
		{
			get{return _printTable;}
			set{_printTable = value;}
		}
		[DataMember]
		public string dybid
		{
			get{return _dybid;}
			set{_dybid = value;}
		}
		[DataMember]
		public string CategoryName
		{
			get{return _categoryName;}
			set{_categoryName = value;}
		}
		[DataMember]
		public byte SortOrder
		{
			get{return _sortOrder;}
			set{_sortOrder = value;}
		}
		[DataMember]
		public string CategoryDescription
		{
			get{return _categoryDescription;}
			set{_categoryDescription = value;}
		}
		[DataMember]
		public string CategoryBusinessAttribute
		{
			get{return _categoryBusinessAttribute;}
			set{_categoryBusinessAttribute = value;}
		}
		[DataMember]
		public int StartValue
		{
			get{return _startValue;}
			set{_startValue = value;}
		}
		[DataMember]
		public int EndValue
		{
			get{return _endValue;}
			set{_endValue = value;}
		}
		[DataMember]
		public string Unit
		{
			get{return _unit;}
			set{_unit = value;}
		}
		[DataMember]
		public byte DispenseCount
		{
			get{return _dispenseCount;}
			set{_dispenseCount = value;}
		}
		[DataMember]
		public string CurrentId
		{
			get{return _currentId;}
			set{_currentId = value;}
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
		public DateTime last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}

	}

}
