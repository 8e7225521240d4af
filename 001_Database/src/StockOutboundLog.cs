/*
 * Holds one log record as a data contract with several groups of fields: numbering (prefix,
 * suffix, start, end, count), a sending side (dc_ fields), a receiving side (js_ fields) and
 * people by name and id. Each property wraps a private field and maps it to an element name,
 * without validation or derived values. Names and ids are separate strings, so filling one does
 * not fill its partner.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
[DataContract(Name = "rz_sj_cszm_lz_ckd", Namespace = "http://schemas.datacontract.org/2004/07/db")]
public class StockOutboundLog : Object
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

	private string _voucherId = string.Empty;	
	[DataMember(Name = "lzid")]
	public string VoucherId
	{
		set{_voucherId=value;}
		get{return _voucherId;}
	}		

	private string _prefix = string.Empty;	
	[DataMember(Name = "qz")]
	public string Prefix
	{
		set{_prefix=value;}
		get{return _prefix;}
	}		

	private string _suffix = string.Empty;	
	[DataMember(Name = "hz")]
	public string Suffix
	{
		set{_suffix=value;}
		get{return _suffix;}
	}		

	/// <summary>
	/// No code here derives Count from StartNumber and EndNumber or checks the three against each
	/// other. Each holds exactly what was last assigned, and none is range-checked.
	/// </summary>
	private int _startNumber = DefaultValue.DefaultValueForInt;	
	[DataMember(Name = "qsh")]
	public int StartNumber
	{
		set{_startNumber=value;}
		get{return _startNumber;}
	}		

	private int _endNumber = DefaultValue.DefaultValueForInt;	
	[DataMember(Name = "zzh")]
	public int EndNumber
	{
		set{_endNumber=value;}
		get{return _endNumber;}
	}		

	private int _count = DefaultValue.DefaultValueForInt;	
	[DataMember(Name = "zs")]
	public int Count
	{
		set{_count=value;}
		get{return _count;}
	}		

	private string _voucherType = string.Empty;	
	[DataMember(Name = "lzlx")]
	public string VoucherType
	{
		set{_voucherType=value;}
		get{return _voucherType;}
	}		

	private string _voucherMethod = string.Empty;	
	[DataMember(Name = "lzfs")]
	public string VoucherMethod
	{
		set{_voucherMethod=value;}
		get{return _voucherMethod;}
	}		

	private DateTime _expiryDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "yxq")]
	public DateTime ExpiryDate
	{
		set{_expiryDate=value;}
		get{return _expiryDate;}
	}		

	private DateTime _voucherDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "lzrq")]
	public DateTime VoucherDate
	{
		set{_voucherDate=value;}
		get{return _voucherDate;}
	}		

	/// <summary>
	/// dc_dwid has no Name, so its element is the property name and sorts beside the explicit dc_
	/// names in ordinal order: "dc_dwid", "dc_dwmc", "dc_rq", "dc_sm".
	/// </summary>
	private string _dc_dwid = string.Empty;	
	[DataMember]
	public string dc_dwid
	{
		set{_dc_dwid=value;}
		get{return _dc_dwid;}
	}		

	private string _exportUnitName = string.Empty;	
	[DataMember(Name = "dc_dwmc")]
	public string ExportUnitName
	{
		set{_exportUnitName=value;}
		get{return _exportUnitName;}
	}		

	private DateTime _exportDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "dc_rq")]
	public DateTime ExportDate
	{
		set{_exportDate=value;}
		get{return _exportDate;}
	}		

	private string _exportNote = string.Empty;	
	[DataMember(Name = "dc_sm")]
	public string ExportNote
	{
		set{_exportNote=value;}
		get{return _exportNote;}
	}		

	private string _handlerName = string.Empty;	
	[DataMember(Name = "jbr")]
	public string HandlerName
	{
		set{_handlerName=value;}
		get{return _handlerName;}
	}		

	/// <summary>
	/// Unlike HandlerName, which maps explicitly to "jbr", this element follows the property name.
	/// Renaming jbrid changes the contract.
	/// </summary>
	private string _jbrid = string.Empty;	
	[DataMember]
	public string jbrid
	{
		set{_jbrid=value;}
		get{return _jbrid;}
	}		

	private string _openerName = string.Empty;	
	[DataMember(Name = "kg")]
	public string OpenerName
	{
		set{_openerName=value;}
		get{return _openerName;}
	}		

	private string _openerId = string.Empty;	
	[DataMember(Name = "kgid")]
	public string OpenerId
	{
		set{_openerId=value;}
		get{return _openerId;}
	}		

	/// <summary>
	/// The js_ group shows how mixed naming sorts on the wire: "js", "js_dwid", "js_dwmc", "js_rq",
	/// "js_sm", "js_status", "jsr", "jsrid". The underscore sorts before lowercase letters, so
	/// every js_ element precedes "jsr".
	/// </summary>
	private string _js_dwid = string.Empty;	
	[DataMember]
	public string js_dwid
	{
		set{_js_dwid=value;}
		get{return _js_dwid;}
	}		

	private string _receiverUnitName = string.Empty;	
	[DataMember(Name = "js_dwmc")]
	public string ReceiverUnitName
	{
		set{_receiverUnitName=value;}
		get{return _receiverUnitName;}
	}		

	private string _receiverName = string.Empty;	
	[DataMember(Name = "jsr")]
	public string ReceiverName
	{
		set{_receiverName=value;}
		get{return _receiverName;}
	}		

	private string _jsrid = string.Empty;	
	[DataMember]
	public string jsrid
	{
		set{_jsrid=value;}
		get{return _jsrid;}
	}		

	/// <summary>
	/// IsReceived starts false and is tied neither to ReceivedDate nor to js_status. Code that sets
	/// one must set the others to keep them in agreement.
	/// </summary>
	private bool _isReceived;	
	[DataMember(Name = "js")]
	public bool IsReceived
	{
		set{_isReceived=value;}
		get{return _isReceived;}
	}		

	private DateTime _receivedDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "js_rq")]
	public DateTime ReceivedDate
	{
		set{_receivedDate=value;}
		get{return _receivedDate;}
	}		

	/// <summary>
	/// js_status and the inherited-looking status are separate elements with their own names. Both
	/// take their property name, so renaming either changes the contract.
	/// </summary>
	private string _js_status = string.Empty;	
	[DataMember]
	public string js_status
	{
		set{_js_status=value;}
		get{return _js_status;}
	}		

	private string _receivedNote = string.Empty;	
	[DataMember(Name = "js_sm")]
	public string ReceivedNote
	{
		set{_receivedNote=value;}
		get{return _receivedNote;}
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

	private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;	
	[DataMember]
	public DateTime last_modified
	{
		set{_last_modified=value;}
		get{return _last_modified;}
	}		

}

}
