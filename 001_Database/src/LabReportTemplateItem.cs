/*
 * Holds one template item with identifiers for the item, its template and a parent, plus a name,
 * business attribute and category type. Its reference data is given both as text (ReferenceRange,
 * ReferenceValue, ObjectStandard) and as decimal bounds with a unit. The class never compares the
 * bounds, so nothing keeps LowerReferenceValue at or below UpperReferenceValue, and consumers must
 * handle any combination.
 */
using eroStandComm;
using System.Runtime.Serialization;


namespace Database
{
	[DataContract]
	public class LabReportTemplateItem
	{
		public LabReportTemplateItem(){}
		private string _parentId = string.Empty;
		private string _templateId = string.Empty;
		private string _itemId = string.Empty;
		private string _name = string.Empty;
		private string _businessAttribute = string.Empty;
		private string _categoryType = string.Empty;
		private string _referenceRange = string.Empty;
		private string _objectStandard = string.Empty;
		/// <summary>
		/// The decimal bounds start at DefaultValue.DefaultValueForDecimal rather than being
		/// nullable. An unset bound therefore cannot be told apart from a bound deliberately set to
		/// that same value.
		/// </summary>
		private decimal _lowerReferenceValue = DefaultValue.DefaultValueForDecimal;
		private decimal _upperReferenceValue = DefaultValue.DefaultValueForDecimal;
		private string _unit = string.Empty;
		private string _referenceValue = string.Empty;
		/// <summary>
		/// IsDisabled starts false, and no setter here changes it as a side effect of other
		/// members.
		/// </summary>
		private bool _isDisabled = false;
		private byte _status = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// SortOrder is an int, so it accepts negative values, and nothing here restricts its
		/// range.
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
		public string BusinessAttribute
		{
			get{return _businessAttribute;}
			set{_businessAttribute = value;}
		}
		[DataMember]
		public string CategoryType
		{
			get{return _categoryType;}
			set{_categoryType = value;}
		}
		[DataMember]
		public string ReferenceRange
		{
			get{return _referenceRange;}
			set{_referenceRange = value;}
		}
		[DataMember]
		public string ObjectStandard
		{
			get{return _objectStandard;}
			set{_objectStandard = value;}
		}
		[DataMember]
		public decimal LowerReferenceValue
		{
			get{return _lowerReferenceValue;}
			set{_lowerReferenceValue = value;}
		}
		[DataMember]
		public decimal UpperReferenceValue
		{
			get{return _upperReferenceValue;}
			set{_upperReferenceValue = value;}
		}
		[DataMember]
		public string Unit
		{
			get{return _unit;}
			set{_unit = value;}
		}
		[DataMember]
		public string ReferenceValue
		{
			get{return _referenceValue;}
			set{_referenceValue = value;}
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
		public int SortOrder
		{
			get{return _sortOrder;}
			set{_sortOrder = value;}
		}

	}

}
