/*
 * Holds one stock ledger row as a data contract: the material's id, name, supplier, manufacturer
 * and batch, the quantity and unit held, its expiry, the holding unit, stock status, stock-in and
 * outbound details, department and trace code. Each of the twenty-three fields sits behind a
 * [DataMember] property with a plain getter and setter, so quantity and outbound state are only
 * what callers assign. MaterialStockCheck repeats the same-named fields, and MaterialIssue carries
 * a StockId of the same type.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// <para>table_name:sj_wz_kcb</para>
	/// <para>table_comment:物资库存表</para>
	/// </summary>
    [DataContract]
	public class MaterialStockLedger
	{
		#region 定义局部变量
		private string _userId  = string.Empty;
		private string _stockId  = string.Empty;
		private string _moduleId  = string.Empty;
		private string _materialId  = string.Empty;
		private string _materialName  = string.Empty;
		private string _supplier  = string.Empty;
		private string _manufacturer  = string.Empty;
		private string _batchNo  = string.Empty;
		/// <summary>
		/// StockQuantity is a plain int with no lower bound; nothing here subtracts issued or
		/// transferred amounts, so callers must keep it current.
		/// </summary>
		private int _stockQuantity  = eroStandComm.DefaultValue.DefaultValueForInt;
		private string _unit  = string.Empty;
		/// <summary>
		/// ExpiryDate starts at eroStandComm.DefaultValue.DefaultValueForNullDate, so an unset
		/// expiry is told apart by comparing with that constant.
		/// </summary>
		private DateTime _expiryDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _stockUnitId  = string.Empty;
		private string _stockUnitName  = string.Empty;
		private string _stockStatus  = string.Empty;
		private DateTime _stockInDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// IsOutbound and OutboundDate are independent; setting the flag neither fills the date nor
		/// clears it.
		/// </summary>
		private bool _isOutbound  = false;
		private DateTime _outboundDate  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _outboundMethod  = string.Empty;
		private string _departmentId  = string.Empty;
		private string _traceCode  = string.Empty;
		private byte _status  = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// UnitId and StockUnitId are separate fields and this class does not keep them equal.
		/// </summary>
		private string _unitId  = string.Empty;
		private DateTime _last_modified  = eroStandComm.DefaultValue.DefaultValueForNullDate;
		#endregion
		#region 定义属性
       /// <summary>
       /// Each property's name is its serialized member name, and the members carry no Order, so
       /// DataContractSerializer writes them alphabetically; renaming one changes the contract.
       /// </summary>
       [DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
       [DataMember]
		public string StockId
		{
			get { return _stockId; }
			set { _stockId = value; }
		}
       [DataMember]
		public string ModuleId
		{
			get { return _moduleId; }
			set { _moduleId = value; }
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
       /// No setter here refreshes last_modified, so callers must assign it.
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
