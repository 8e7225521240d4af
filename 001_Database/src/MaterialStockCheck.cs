/*
 * Holds one stock-check row as a data contract: a header with the check's module, year, month,
 * checking unit, date and checker, followed by fields from StockId onward that match, name for
 * name and type for type, the same-named fields of MaterialStockLedger. Every field is exposed
 * through a [DataMember] property with a plain getter and setter, so nothing keeps the copied
 * stock values in step with the ledger once they are assigned. Strings start empty, IsOutbound
 * starts false, and numbers, dates and Status start at the shared eroStandComm.DefaultValue
 * constants.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// <para>table_name:sj_wz_kcpd</para>
	/// <para>table_comment:物资盘点表</para>
	/// </summary>
    [DataContract]
	public class MaterialStockCheck
	{
		#region 定义局部变量
		private string _userId  = string.Empty;
		private string _checkId  = string.Empty;
		private string _moduleId  = string.Empty;
		/// <summary>
		/// CheckYear is an int while CheckMonth is a string, so the two are held in different forms
		/// and neither setter checks its range.
		/// </summary>
		private int _checkYear  = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _checkMonth  = string.Empty;
		private string _pddwid  = string.Empty;
		private string _checkUnitName  = string.Empty;
		/// <summary>
		/// CheckDate is independent of CheckYear and CheckMonth; setting one does not change the
		/// others.
		/// </summary>
		private DateTime _checkDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _checkerName  = string.Empty;
		private string _pdrid  = string.Empty;
		/// <summary>
		/// From here to the end the fields mirror MaterialStockLedger; adding or retyping a field
		/// in one class has no effect on the other, so the two must be edited together to stay
		/// matched.
		/// </summary>
		private string _stockId  = string.Empty;
		private string _materialId  = string.Empty;
		private string _materialName  = string.Empty;
		private string _supplier  = string.Empty;
		private string _manufacturer  = string.Empty;
		private string _batchNo  = string.Empty;
		/// <summary>
		/// StockQuantity is an unchecked int; a negative count is stored as given.
		/// </summary>
		private int _stockQuantity  = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _unit  = string.Empty;
		private DateTime _expiryDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _stockUnitId  = string.Empty;
		private string _stockUnitName  = string.Empty;
		private string _stockStatus  = string.Empty;
		private DateTime _stockInDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// IsOutbound and OutboundDate are set separately, so IsOutbound can be false while
		/// OutboundDate holds a date, or the reverse.
		/// </summary>
		private bool _isOutbound  = false;
		private DateTime _outboundDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _outboundMethod  = string.Empty;
		private string _departmentId  = string.Empty;
		private string _traceCode  = string.Empty;
		private byte _status  = eroStandComm.DefaultValue.DefaultValueForByte;
		private string _unitId  = string.Empty;
		private DateTime _last_modified  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		#endregion
		#region 定义属性
       /// <summary>
       /// The data members carry no Order, so DataContractSerializer writes them in alphabetical
       /// order of name, not in the order declared here; renaming a property changes both its
       /// serialized name and its position.
       /// </summary>
       [DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
       [DataMember]
		public string CheckId
		{
			get { return _checkId; }
			set { _checkId = value; }
		}
       [DataMember]
		public string ModuleId
		{
			get { return _moduleId; }
			set { _moduleId = value; }
		}
       [DataMember]
		public int CheckYear
		{
			get { return _checkYear; }
			set { _checkYear = value; }
		}
       [DataMember]
		public string CheckMonth
		{
			get { return _checkMonth; }
			set { _checkMonth = value; }
		}
       [DataMember]
		public string pddwid
		{
			get { return _pddwid; }
			set { _pddwid = value; }
		}
       [DataMember]
		public string CheckUnitName
		{
			get { return _checkUnitName; }
			set { _checkUnitName = value; }
		}
       [DataMember]
		public DateTime CheckDate
		{
			get { return _checkDate; }
			set { _checkDate = value; }
		}
       [DataMember]
		public string CheckerName
		{
			get { return _checkerName; }
			set { _checkerName = value; }
		}
       [DataMember]
		public string pdrid
		{
			get { return _pdrid; }
			set { _pdrid = value; }
		}
       [DataMember]
		public string StockId
		{
			get { return _stockId; }
			set { _stockId = value; }
		}
       [DataMember]
		public string MaterialId
		{
			get { return _materialId; }
			set { _materialId = value; }
		}
       [DataMember]
		public string MaterialName
		{
			get { return _materialName; }
			set { _materialName = value; }
		}
       [DataMember]
		public string Supplier
		{
			get { return _supplier; }
			set { _supplier = value; }
		}
       [DataMember]
		public string Manufacturer
		{
			get { return _manufacturer; }
			set { _manufacturer = value; }
		}
       [DataMember]
		public string BatchNo
		{
			get { return _batchNo; }
			set { _batchNo = value; }
		}
       [DataMember]
		public int StockQuantity
		{
			get { return _stockQuantity; }
			set { _stockQuantity = value; }
		}
       [DataMember]
		public string Unit
		{
			get { return _unit; }
			set { _unit = value; }
		}
       [DataMember]
		public DateTime ExpiryDate
		{
			get { return _expiryDate; }
			set { _expiryDate = value; }
		}
       [DataMember]
		public string StockUnitId
		{
			get { return _stockUnitId; }
			set { _stockUnitId = value; }
		}
       [DataMember]
		public string StockUnitName
		{
			get { return _stockUnitName; }
			set { _stockUnitName = value; }
		}
       [DataMember]
		public string StockStatus
		{
			get { return _stockStatus; }
			set { _stockStatus = value; }
		}
       [DataMember]
		public DateTime StockInDate
		{
			get { return _stockInDate; }
			set { _stockInDate = value; }
		}
       [DataMember]
		public bool IsOutbound
		{
			get { return _isOutbound; }
			set { _isOutbound = value; }
		}
       [DataMember]
		public DateTime OutboundDate
		{
			get { return _outboundDate; }
			set { _outboundDate = value; }
		}
       [DataMember]
		public string OutboundMethod
		{
			get { return _outboundMethod; }
			set { _outboundMethod = value; }
		}
       [DataMember]
		public string DepartmentId
		{
			get { return _departmentId; }
			set { _departmentId = value; }
		}
       [DataMember]
		public string TraceCode
		{
			get { return _traceCode; }
			set { _traceCode = value; }
		}
       /// <summary>
       /// Status is a raw byte from 0 to 255 with no meaning attached here.
       /// </summary>
       [DataMember]
		public byte Status
		{
			get { return _status; }
			set { _status = value; }
		}
       [DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
       /// <summary>
       /// No setter in this class touches last_modified, so callers must assign it.
       /// </summary>
       [DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		#endregion
	}
}
