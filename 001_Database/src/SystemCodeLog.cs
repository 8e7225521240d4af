/*
 * Holds one log record as a data contract: codes with a parent code, a name, flags, two byte
 * counters and a module id. Each property stores what it is given in a private field, and the
 * attribute names the element the serializer uses. Nothing here validates codes, links parent to
 * child, or keeps the byte counters within any range beyond what the type allows.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
[DataContract(Name = "rz_dm_xtgl_zdlr", Namespace = "http://schemas.datacontract.org/2004/07/db")]
public class SystemCodeLog : Object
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

	private string _code = string.Empty;	
	[DataMember(Name = "dm")]
	public string Code
	{
		set{_code=value;}
		get{return _code;}
	}		

	private string _parentCode = string.Empty;	
	[DataMember(Name = "dm_f")]
	public string ParentCode
	{
		set{_parentCode=value;}
		get{return _parentCode;}
	}		

	private string _name = string.Empty;	
	[DataMember(Name = "mc")]
	public string Name
	{
		set{_name=value;}
		get{return _name;}
	}		

	private bool _isValid;	
	[DataMember(Name = "yz")]
	public bool IsValid
	{
		set{_isValid=value;}
		get{return _isValid;}
	}		

	/// <summary>
	/// Number is a byte, 0 to 255, and num_unit is a separate string. An unchecked cast of 256 into
	/// this field wraps to 0.
	/// </summary>
	private byte _number = DefaultValue.DefaultValueForByte;	
	[DataMember(Name = "num")]
	public byte Number
	{
		set{_number=value;}
		get{return _number;}
	}		

	private string _num_unit = string.Empty;	
	[DataMember]
	public string num_unit
	{
		set{_num_unit=value;}
		get{return _num_unit;}
	}		

	/// <summary>
	/// SequenceNo here is a byte, but PositionCodeLog stores "xh" as a string. Copying between them
	/// needs a conversion, and any value above 255 will not fit.
	/// </summary>
	private byte _sequenceNo = DefaultValue.DefaultValueForByte;	
	[DataMember(Name = "xh")]
	public byte SequenceNo
	{
		set{_sequenceNo=value;}
		get{return _sequenceNo;}
	}		

	/// <summary>
	/// Each instance holds its own flag, and nothing here stops several records from being marked
	/// default.
	/// </summary>
	private bool _isDefault;	
	[DataMember(Name = "mrx")]
	public bool IsDefault
	{
		set{_isDefault=value;}
		get{return _isDefault;}
	}		

	private string _fieldEntry = string.Empty;	
	[DataMember(Name = "zdlr")]
	public string FieldEntry
	{
		set{_fieldEntry=value;}
		get{return _fieldEntry;}
	}		

	private string _moduleId = string.Empty;	
	[DataMember(Name = "mkid")]
	public string ModuleId
	{
		set{_moduleId=value;}
		get{return _moduleId;}
	}		

	private byte _state = DefaultValue.DefaultValueForByte;	
	[DataMember(Name = "zt")]
	public byte State
	{
		set{_state=value;}
		get{return _state;}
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
