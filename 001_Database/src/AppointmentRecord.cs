/*
 * Holds one appointment row as a plain set of values: each private field backs one public property
 * whose getter and setter only read or write it, with no validation and no link between
 * properties. A new instance starts with empty strings, false flags and eroStandComm DefaultValue
 * constants for dates and bytes, and setters may be called in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
//<summary>
//表sj_ty_jcyy的数据模型
//</summary>
[Serializable]
public class AppointmentRecord
{
	/// <summary>
	/// The class has [Serializable] and no [DataContract], so DataContractSerializer writes these
	/// private fields by field name. Renaming a field therefore changes the serialized form, and
	/// the [DataMember] marks on the properties do not choose the members.
	/// </summary>
	private string _sjid = string.Empty;
	private string _userid = string.Empty;
	private string _yyxxid = string.Empty;
	private string _ywlb = string.Empty;
	private string _yymc = string.Empty;
	private string _yyfs = string.Empty;
	private string _yyh = string.Empty;
	private string _fwdx_dyb = string.Empty;
	private string _fwdxid = string.Empty;
	/// <summary>
	/// An unset date reads back as DefaultValue.DefaultValueForNullDate, so code testing for a
	/// missing date should compare with that same constant.
	/// </summary>
	private DateTime _yyfwrq = DefaultValue.DefaultValueForNullDate;
	private string _sxw = string.Empty;
	/// <summary>
	/// Stored as a byte, so only 0 to 255 fits and wider values must be narrowed before assignment.
	/// Nothing checks this start value against the end value beside it.
	/// </summary>
	private byte _yyfwsj_s = DefaultValue.DefaultValueForByte;
	private byte _yyfwsj_f = DefaultValue.DefaultValueForByte;
	private DateTime _yysj = DefaultValue.DefaultValueForNullDate;
	private string _yydwid = string.Empty;
	private string _yydw = string.Empty;
	private string _yyks = string.Empty;
	private string _yyys = string.Empty;
	private string _yeyid = string.Empty;
	private string _yeymc = string.Empty;
	private bool _ydd = false;
	private bool _qx = false;
	private DateTime _qxsj = DefaultValue.DefaultValueForNullDate;
	private string _qxuserid = string.Empty;
	private byte _zt = DefaultValue.DefaultValueForByte;
	private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
	private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

	/// <summary>
	/// Does nothing beyond the field initializers, so every property returns its default until set.
	/// </summary>
	public AppointmentRecord(){}
	[DataMember]
	public string RecordId
	{
		set{ _sjid = value;}
		get{return _sjid;}
	}
	[DataMember]
	public string userid
	{
		set{ _userid = value;}
		get{return _userid;}
	}
	[DataMember]
	public string AppointmentInfoId
	{
		set{ _yyxxid = value;}
		get{return _yyxxid;}
	}
	[DataMember]
	public string BusinessCategory
	{
		set{ _ywlb = value;}
		get{return _ywlb;}
	}
	[DataMember]
	public string AppointmentName
	{
		set{ _yymc = value;}
		get{return _yymc;}
	}
	[DataMember]
	public string AppointmentMethod
	{
		set{ _yyfs = value;}
		get{return _yyfs;}
	}
	[DataMember]
	public string AppointmentNo
	{
		set{ _yyh = value;}
		get{return _yyh;}
	}
	[DataMember]
	public string ServiceTargetPrintTemplate
	{
		set{ _fwdx_dyb = value;}
		get{return _fwdx_dyb;}
	}
	[DataMember]
	public string ServiceTargetId
	{
		set{ _fwdxid = value;}
		get{return _fwdxid;}
	}
	[DataMember]
	public DateTime ServiceDate
	{
		set{ _yyfwrq = value;}
		get{return _yyfwrq;}
	}
	[DataMember]
	public string ServiceSubject
	{
		set{ _sxw = value;}
		get{return _sxw;}
	}
	[DataMember]
	public byte ServiceStartTime
	{
		set{ _yyfwsj_s = value;}
		get{return _yyfwsj_s;}
	}
	[DataMember]
	public byte ServiceEndTime
	{
		set{ _yyfwsj_f = value;}
		get{return _yyfwsj_f;}
	}
	[DataMember]
	public DateTime AppointmentTime
	{
		set{ _yysj = value;}
		get{return _yysj;}
	}
	[DataMember]
	public string UnitId
	{
		set{ _yydwid = value;}
		get{return _yydwid;}
	}
	[DataMember]
	public string UnitName
	{
		set{ _yydw = value;}
		get{return _yydw;}
	}
	[DataMember]
	public string DepartmentName
	{
		set{ _yyks = value;}
		get{return _yyks;}
	}
	[DataMember]
	public string DoctorName
	{
		set{ _yyys = value;}
		get{return _yyys;}
	}
	[DataMember]
	public string OperatorId
	{
		set{ _yeyid = value;}
		get{return _yeyid;}
	}
	[DataMember]
	public string OperatorName
	{
		set{ _yeymc = value;}
		get{return _yeymc;}
	}
	[DataMember]
	public bool IsBooked
	{
		set{ _ydd = value;}
		get{return _ydd;}
	}
	/// <summary>
	/// IsCancelled, CancelTime and qxuserid are stored separately. Setting one leaves the others
	/// unchanged, so a caller recording a cancellation sets all three.
	/// </summary>
	[DataMember]
	public bool IsCancelled
	{
		set{ _qx = value;}
		get{return _qx;}
	}
	[DataMember]
	public DateTime CancelTime
	{
		set{ _qxsj = value;}
		get{return _qxsj;}
	}
	[DataMember]
	public string qxuserid
	{
		set{ _qxuserid = value;}
		get{return _qxuserid;}
	}
	/// <summary>
	/// Kept as a raw byte with no enum or range check, so any value from 0 to 255 is accepted.
	/// </summary>
	[DataMember]
	public byte Status
	{
		set{ _zt = value;}
		get{return _zt;}
	}
	[DataMember]
	public DateTime CreatedDate
	{
		set{ _cjrq = value;}
		get{return _cjrq;}
	}
	[DataMember]
	public DateTime last_modified
	{
		set{ _last_modified = value;}
		get{return _last_modified;}
	}
}

}
