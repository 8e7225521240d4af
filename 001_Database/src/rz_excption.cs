/*
 * Holds one exception log record as a data contract: who and where (user, unit, operator), the
 * method name, the date, the message and a state byte. Each property is a plain field wrapper
 * mapped to an element name. Nothing is captured or formatted automatically, so the caller must
 * fill every value.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
[DataContract(Name = "rz_excption", Namespace = "http://schemas.datacontract.org/2004/07/db")]
public class rz_excption : Object
{

	private string _eventId = string.Empty;	
	[DataMember(Name = "sjid")]
	public string EventId
	{
		set{_eventId=value;}
		get{return _eventId;}
	}		

	private string _userId = string.Empty;	
	[DataMember(Name = "yhid")]
	public string UserId
	{
		set{_userId=value;}
		get{return _userId;}
	}		

	private string _unitId = string.Empty;	
	[DataMember(Name = "dwid")]
	public string UnitId
	{
		set{_unitId=value;}
		get{return _unitId;}
	}		

	private string _operatorId = string.Empty;	
	[DataMember(Name = "czyid")]
	public string OperatorId
	{
		set{_operatorId=value;}
		get{return _operatorId;}
	}		

	/// <summary>
	/// This element takes its name from the property, so renaming method changes the contract.
	/// </summary>
	private string _method = string.Empty;	
	[DataMember]
	public string method
	{
		set{_method=value;}
		get{return _method;}
	}		

	private DateTime _logDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "rq")]
	public DateTime LogDate
	{
		set{_logDate=value;}
		get{return _logDate;}
	}		

	/// <summary>
	/// The message is stored as given, with no length limit or trimming.
	/// </summary>
	private string _exceptionMessage = string.Empty;	
	[DataMember(Name = "exmsg")]
	public string ExceptionMessage
	{
		set{_exceptionMessage=value;}
		get{return _exceptionMessage;}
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
