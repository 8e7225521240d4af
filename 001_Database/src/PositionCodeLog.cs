/*
 * Holds one log record as a data contract made up of strings, one int, one byte, dates and many
 * boolean flags. Each property wraps a private field and maps it to an element name, without
 * validation or links between members. Setting a flag has no effect on any related string or code
 * field. Deserializing writes the fields directly.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
/// <summary>
/// No member sets Order, so the serializer writes members in ordinal order of their element names,
/// not in declaration order. For example "dm" comes before "dm_f", which comes before "gd".
/// </summary>
[DataContract(Name = "rz_dm_xtgl_ycf_gwys", Namespace = "http://schemas.datacontract.org/2004/07/db")]
public class PositionCodeLog : Object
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

	private string _color = string.Empty;	
	[DataMember(Name = "ys")]
	public string Color
	{
		set{_color=value;}
		get{return _color;}
	}		

	private string _ys_font = string.Empty;	
	/// <summary>
	/// This member has no Name, so its element is "ys_font". That places it among the explicit
	/// names in ordinal order: "ys", then "ys_font", "yshc", "yshc_dm", "yslx". The underscore
	/// (0x5F) sorts before any lowercase letter.
	/// </summary>
	[DataMember]
	public string ys_font
	{
		set{_ys_font=value;}
		get{return _ys_font;}
	}		

	private string _name = string.Empty;	
	[DataMember(Name = "mc")]
	public string Name
	{
		set{_name=value;}
		get{return _name;}
	}		

	/// <summary>
	/// Boolean fields like this have no initializer, so they start false on every path. That holds
	/// after the constructor and when a serializer skips it. String and date fields differ: they
	/// fall back to null and DateTime.MinValue when the constructor is skipped.
	/// </summary>
	private bool _isValid;	
	[DataMember(Name = "yz")]
	public bool IsValid
	{
		set{_isValid=value;}
		get{return _isValid;}
	}		

	private bool _isHidden;	
	[DataMember(Name = "hc")]
	public bool IsHidden
	{
		set{_isHidden=value;}
		get{return _isHidden;}
	}		

	private bool _isVisible;	
	[DataMember(Name = "zx")]
	public bool IsVisible
	{
		set{_isVisible=value;}
		get{return _isVisible;}
	}		

	private string _level = string.Empty;	
	[DataMember(Name = "jb")]
	public string Level
	{
		set{_level=value;}
		get{return _level;}
	}		

	/// <summary>
	/// Score is a plain int with no range check, so any value, negative ones included, is kept as
	/// set.
	/// </summary>
	private int _score = DefaultValue.DefaultValueForInt;	
	[DataMember(Name = "pf")]
	public int Score
	{
		set{_score=value;}
		get{return _score;}
	}		

	private bool _isAutoMatch;	
	[DataMember(Name = "zdpd")]
	public bool IsAutoMatch
	{
		set{_isAutoMatch=value;}
		get{return _isAutoMatch;}
	}		

	private bool _colorType;	
	[DataMember(Name = "yslx")]
	public bool ColorType
	{
		set{_colorType=value;}
		get{return _colorType;}
	}		

	private bool _isColorCached;	
	[DataMember(Name = "yshc")]
	public bool IsColorCached
	{
		set{_isColorCached=value;}
		get{return _isColorCached;}
	}		

	private string _colorCode = string.Empty;	
	[DataMember(Name = "yshc_dm")]
	public string ColorCode
	{
		set{_colorCode=value;}
		get{return _colorCode;}
	}		

	private bool _isFixed;	
	[DataMember(Name = "gd")]
	public bool IsFixed
	{
		set{_isFixed=value;}
		get{return _isFixed;}
	}		

	private bool _isTracked;	
	[DataMember(Name = "gj")]
	public bool IsTracked
	{
		set{_isTracked=value;}
		get{return _isTracked;}
	}		

	private string _trackCode = string.Empty;	
	[DataMember(Name = "gj_bm")]
	public string TrackCode
	{
		set{_trackCode=value;}
		get{return _trackCode;}
	}		

	/// <summary>
	/// The element name here is the property name itself, while IsCity maps explicitly to "shi".
	/// Renaming sheng moves its element on the wire; renaming IsCity does not.
	/// </summary>
	private bool _sheng;	
	[DataMember]
	public bool sheng
	{
		set{_sheng=value;}
		get{return _sheng;}
	}		

	private bool _isCity;	
	[DataMember(Name = "shi")]
	public bool IsCity
	{
		set{_isCity=value;}
		get{return _isCity;}
	}		

	private string _sequenceNo = string.Empty;	
	[DataMember(Name = "xh")]
	public string SequenceNo
	{
		set{_sequenceNo=value;}
		get{return _sequenceNo;}
	}		

	/// <summary>
	/// IsEnabled, IsValid and the other flags are independent. The class enforces no combination
	/// among them.
	/// </summary>
	private bool _isEnabled;	
	[DataMember(Name = "ty")]
	public bool IsEnabled
	{
		set{_isEnabled=value;}
		get{return _isEnabled;}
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
