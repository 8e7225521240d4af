/*
 * Holds one log record as a data contract: identity and operator fields, a prefix, number and
 * suffix, stock dates and flags, and ownership ids. Each property wraps a private field with no
 * validation. Nothing relates one member to another, so keeping dates, flags and states consistent
 * is up to whoever fills the object.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
/// <summary>
/// Element names must be unique within the contract. A second member reusing, for example, "zt"
/// makes the serializer reject the type when it builds the contract.
/// </summary>
[DataContract(Name = "rz_sj_cszm_lz_kcb", Namespace = "http://schemas.datacontract.org/2004/07/db")]
public class StockInventoryLog : Object
{

	private string _logId = string.Empty;	
	[DataMember(Name = "rzid")]
	public string LogId
	{
		set{_logId=value;}
		get{return _logId;}
	}		

	private string _operatorId = string.Empty;	
	[DataMember(Name = "czyid")]
	public string OperatorId
	{
		set{_operatorId=value;}
		get{return _operatorId;}
	}		

	private string _operatorName = string.Empty;	
	[DataMember(Name = "czyxm")]
	public string OperatorName
	{
		set{_operatorName=value;}
		get{return _operatorName;}
	}		

	private DateTime _logDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "rq")]
	public DateTime LogDate
	{
		set{_logDate=value;}
		get{return _logDate;}
	}		

	private string _status = string.Empty;	
	[DataMember]
	public string status
	{
		set{_status=value;}
		get{return _status;}
	}		

	private string _logRemark = string.Empty;	
	[DataMember(Name = "rzbz")]
	public string LogRemark
	{
		set{_logRemark=value;}
		get{return _logRemark;}
	}		

	private string _userId = string.Empty;	
	[DataMember(Name = "yhid")]
	public string UserId
	{
		set{_userId=value;}
		get{return _userId;}
	}		

	private string _inventoryId = string.Empty;	
	[DataMember(Name = "kcid")]
	public string InventoryId
	{
		set{_inventoryId=value;}
		get{return _inventoryId;}
	}		

	private string _prefix = string.Empty;	
	[DataMember(Name = "qz")]
	public string Prefix
	{
		set{_prefix=value;}
		get{return _prefix;}
	}		

	/// <summary>
	/// Prefix, SerialNo and Suffix are stored apart, and nothing here joins or formats them.
	/// SerialNo is an int with no range check.
	/// </summary>
	private int _serialNo = DefaultValue.DefaultValueForInt;	
	[DataMember(Name = "zmbh")]
	public int SerialNo
	{
		set{_serialNo=value;}
		get{return _serialNo;}
	}		

	private string _suffix = string.Empty;	
	[DataMember(Name = "hz")]
	public string Suffix
	{
		set{_suffix=value;}
		get{return _suffix;}
	}		

	private string _inventoryUnitId = string.Empty;	
	[DataMember(Name = "kcdwid")]
	public string InventoryUnitId
	{
		set{_inventoryUnitId=value;}
		get{return _inventoryUnitId;}
	}		

	private string _inventoryState = string.Empty;	
	[DataMember(Name = "kczt")]
	public string InventoryState
	{
		set{_inventoryState=value;}
		get{return _inventoryState;}
	}		

	private DateTime _stockInDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "rk_rq")]
	public DateTime StockInDate
	{
		set{_stockInDate=value;}
		get{return _stockInDate;}
	}		

	/// <summary>
	/// The flag and StockOutDate are independent. Setting the flag true leaves the date at its
	/// DefaultValue start until it is assigned too.
	/// </summary>
	private bool _isStockedOut;	
	[DataMember(Name = "ck")]
	public bool IsStockedOut
	{
		set{_isStockedOut=value;}
		get{return _isStockedOut;}
	}		

	private string _stockOutMethod = string.Empty;	
	[DataMember(Name = "ck_fs")]
	public string StockOutMethod
	{
		set{_stockOutMethod=value;}
		get{return _stockOutMethod;}
	}		

	private DateTime _stockOutDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "ck_rq")]
	public DateTime StockOutDate
	{
		set{_stockOutDate=value;}
		get{return _stockOutDate;}
	}		

	/// <summary>
	/// Dates are stored as given, with no time-zone or ordering checks. An ExpiryDate earlier than
	/// StockInDate is accepted.
	/// </summary>
	private DateTime _expiryDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "yxq")]
	public DateTime ExpiryDate
	{
		set{_expiryDate=value;}
		get{return _expiryDate;}
	}		

	private string _departmentId = string.Empty;	
	[DataMember(Name = "ksid")]
	public string DepartmentId
	{
		set{_departmentId=value;}
		get{return _departmentId;}
	}		

	private byte _state = DefaultValue.DefaultValueForByte;	
	[DataMember(Name = "zt")]
	public byte State
	{
		set{_state=value;}
		get{return _state;}
	}		

	private string _unitId = string.Empty;	
	[DataMember(Name = "dwid")]
	public string UnitId
	{
		set{_unitId=value;}
		get{return _unitId;}
	}		

	/// <summary>
	/// last_modified changes only when assigned. Setting another property does not update it.
	/// </summary>
	private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;	
	[DataMember]
	public DateTime last_modified
	{
		set{_last_modified=value;}
		get{return _last_modified;}
	}		

}

}
