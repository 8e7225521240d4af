/*
 * Holds one result line of an inspection as a flat data-contract object. It carries keys to the
 * user, record, inspection and child, plus the item's code, name and category. It also holds the
 * result text with its evaluation, unit and reference range, along with status, report date,
 * machine stamps, sort order and two flags. Each property is a plain pass-through to its field, so
 * the object applies no rule tying Result to ReferenceRange or IsQualitative.
 * DataContractSerializer copies each DataMember using its property name.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	[DataContract]
	public class InspectionDetail
	{
		private string _userId = string.Empty;
		private string _recordId = string.Empty;
		private string _inspectionId = string.Empty;
		private string _childId = string.Empty;
		private string _inspectionNo = string.Empty;
		private string _categoryName = string.Empty;
		private string _itemCode = string.Empty;
		private string _itemName = string.Empty;
		private bool _isQualitative = new bool();
		/// <summary>
		/// Result is a string for every item regardless of IsQualitative. Nothing here parses it or
		/// compares it with ReferenceRange, so Evaluation holds only what a caller assigned.
		/// </summary>
		private string _result = string.Empty;
		private string _evaluation = string.Empty;
		private string _unit = string.Empty;
		private string _referenceRange = string.Empty;
		private string _remarks = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _reportDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// CreatedMachineId and MachineId are separate strings, and setting one does not copy its
		/// value into the other.
		/// </summary>
		private string _createdMachineId = string.Empty;
		private string _machineId = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _itemId = string.Empty;
		/// <summary>
		/// SortOrder is a short, ranging from -32768 to 32767, and starts at DefaultValueForInt16.
		/// Nothing here keeps it unique among the lines of one inspection.
		/// </summary>
		private short _sortOrder = DefaultValue.DefaultValueForInt16;
		private string _lisItemId = string.Empty;
		private bool _isExempt = new bool();
		
		/// <summary>
		/// The empty constructor leaves every field at its initializer value. Deserialization
		/// bypasses both the constructor and the initializers.
		/// </summary>
		public InspectionDetail() {
		}
		
		[DataMember]
		public string UserId {
			get {
				return _userId;
			}
			set {
				_userId = value;
			}
		}
		
		[DataMember]
		public string RecordId {
			get {
				return _recordId;
			}
			set {
				_recordId = value;
			}
		}
		
		[DataMember]
		public string InspectionId {
			get {
				return _inspectionId;
			}
			set {
				_inspectionId = value;
			}
		}
		
		[DataMember]
		public string ChildId {
			get {
				return _childId;
			}
			set {
				_childId = value;
			}
		}
		
		[DataMember]
		public string InspectionNo {
			get {
				return _inspectionNo;
			}
			set {
				_inspectionNo = value;
			}
		}
		
		[DataMember]
		public string CategoryName {
			get {
				return _categoryName;
			}
			set {
				_categoryName = value;
			}
		}
		
		[DataMember]
		public string ItemCode {
			get {
				return _itemCode;
			}
			set {
				_itemCode = value;
			}
		}
		
		[DataMember]
		public string ItemName {
			get {
				return _itemName;
			}
			set {
				_itemName = value;
			}
		}
		
		[DataMember]
		public bool IsQualitative {
			get {
				return _isQualitative;
			}
			set {
				_isQualitative = value;
			}
		}
		
		[DataMember]
		public string Result {
			get {
				return _result;
			}
			set {
				_result = value;
			}
		}
		
		[DataMember]
		public string Evaluation {
			get {
				return _evaluation;
			}
			set {
				_evaluation = value;
			}
		}
		
		[DataMember]
		public string Unit {
			get {
				return _unit;
			}
			set {
				_unit = value;
			}
		}
		
		[DataMember]
		public string ReferenceRange {
			get {
				return _referenceRange;
			}
			set {
				_referenceRange = value;
			}
		}
		
		[DataMember]
		public string Remarks {
			get {
				return _remarks;
			}
			set {
				_remarks = value;
			}
		}
		
		[DataMember]
		public byte Status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
		
		[DataMember]
		public DateTime ReportDate {
			get {
				return _reportDate;
			}
			set {
				_reportDate = value;
			}
		}
		
		[DataMember]
		public string CreatedMachineId {
			get {
				return _createdMachineId;
			}
			set {
				_createdMachineId = value;
			}
		}
		
		[DataMember]
		public string MachineId {
			get {
				return _machineId;
			}
			set {
				_machineId = value;
			}
		}
		
		/// <summary>
		/// The property keeps its lower-case name last_modified, which is also its serialized
		/// element name.
		/// </summary>
		[DataMember]
		public DateTime last_modified {
			get {
				return _last_modified;
			}
			set {
				_last_modified = value;
			}
		}
		
		[DataMember]
		public string ItemId {
			get {
				return _itemId;
			}
			set {
				_itemId = value;
			}
		}
		
		[DataMember]
		public short SortOrder {
			get {
				return _sortOrder;
			}
			set {
				_sortOrder = value;
			}
		}
		
		[DataMember]
		public string LisItemId {
			get {
				return _lisItemId;
			}
			set {
				_lisItemId = value;
			}
		}
		
		/// <summary>
		/// IsExempt starts false via new bool() and is declared last. DataContractSerializer orders
		/// unordered members alphabetically, so its place in the output does not follow declaration
		/// order.
		/// </summary>
		[DataMember]
		public bool IsExempt {
			get {
				return _isExempt;
			}
			set {
				_isExempt = value;
			}
		}
	}
}
