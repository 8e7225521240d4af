/*
 * Holds one log record as a serializable data contract, with no behaviour of its own: each public
 * property reads and writes a private field, and its DataMember attribute sets the element name
 * the serializer uses. Setters store whatever they receive without checks, so a string that starts
 * empty can still be set to null. Fields start from their initializers or from DefaultValue
 * constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
/// <summary>
/// The contract name and namespace decide how the type is matched on the wire. Renaming the class
/// leaves the contract unchanged, but editing either string breaks agreement with any peer still
/// using the old value.
/// </summary>
[DataContract(Name = "rz_dm_zxxx", Namespace = "http://schemas.datacontract.org/2004/07/db")]
public class ExecutionInfoCodeLog : Object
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

	/// <summary>
	/// The field starts at DefaultValue's date, not DateTime's own default. DataContractSerializer
	/// skips constructors, so if the element is missing from the payload the field stays at
	/// DateTime.MinValue instead.
	/// </summary>
	private DateTime _logDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "rq")]
	public DateTime LogDate
	{
		set{_logDate=value;}
		get{return _logDate;}
	}		

	private string _status = string.Empty;	
	/// <summary>
	/// With no Name given, the element takes the property's own name. Renaming status therefore
	/// changes the contract, unlike members that name their element explicitly.
	/// </summary>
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

	private string _executionInfoId = string.Empty;	
	[DataMember(Name = "zxxxid")]
	public string ExecutionInfoId
	{
		set{_executionInfoId=value;}
		get{return _executionInfoId;}
	}		

	private string _executionInfoParentId = string.Empty;	
	[DataMember(Name = "zxxxid_f")]
	public string ExecutionInfoParentId
	{
		set{_executionInfoParentId=value;}
		get{return _executionInfoParentId;}
	}		

	private string _code = string.Empty;	
	[DataMember(Name = "dm")]
	public string Code
	{
		set{_code=value;}
		get{return _code;}
	}		

	private string _name = string.Empty;	
	[DataMember(Name = "mc")]
	public string Name
	{
		set{_name=value;}
		get{return _name;}
	}		

	private string _pinyinCode = string.Empty;	
	[DataMember(Name = "pybm")]
	public string PinyinCode
	{
		set{_pinyinCode=value;}
		get{return _pinyinCode;}
	}		

	private string _regionId = string.Empty;	
	[DataMember(Name = "dqid")]
	public string RegionId
	{
		set{_regionId=value;}
		get{return _regionId;}
	}		

	private string _contactPhone = string.Empty;	
	[DataMember(Name = "lxdh")]
	public string ContactPhone
	{
		set{_contactPhone=value;}
		get{return _contactPhone;}
	}		

	private string _contactPerson = string.Empty;	
	[DataMember(Name = "lxr")]
	public string ContactPerson
	{
		set{_contactPerson=value;}
		get{return _contactPerson;}
	}		

	/// <summary>
	/// State is a byte, so it holds 0 to 255. A wider integer needs a cast, which wraps under
	/// unchecked arithmetic: 300 becomes 300 - 256 = 44.
	/// </summary>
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

	private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;	
	[DataMember(Name = "bbh")]
	public DateTime VersionDate
	{
		set{_versionDate=value;}
		get{return _versionDate;}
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
