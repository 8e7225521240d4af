/*
 * Holds one record as a plain serializable object, with a private field behind each public
 * property marked [DataMember]. No property checks, trims or converts a value: each setter stores
 * what it is given, null included, and each getter returns it unchanged. Fields start from empty
 * strings, false, or the shared values in DefaultValue, so a newly constructed object reads as
 * blank rather than null. No member depends on another, so properties can be set in any order.
 */
using System;
using System.Data.OleDb;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using System.Security;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With [DataContract], only members marked [DataMember] are serialized, so these private
    /// fields travel only through their properties. DataContractSerializer creates instances
    /// without running constructors or field initializers, so a member missing from incoming data
    /// is left as null, DateTime.MinValue or zero, not the defaults set below.
    /// </summary>
    [DataContract]
    public class sj_jtet_bj
    {
        //以下字段来自表sj_jtet_bj
        private string _yhid = string.Empty;
/// <summary>
/// Every string field here starts as string.Empty, so reading a string property on a new object
/// gives an empty string, not null, until a caller assigns null.
/// </summary>
private string _bjid = string.Empty;
private string _yeyid = string.Empty;
private string _nf = string.Empty;
private string _jj = string.Empty;
private string _xq = string.Empty;
private string _lb = string.Empty;
private string _bm = string.Empty;
private string _mc = string.Empty;
private string _bh = string.Empty;
/// <summary>
/// DateTime cannot be null, so date fields start at DefaultValue.DefaultValueForNullDate. Comparing
/// against that same value is how code can tell an unset date from a real one.
/// </summary>
private DateTime _kbsj = DefaultValue.DefaultValueForNullDate;
/// <summary>
/// A new object starts with IsStopped false, so it reads as not stopped until a caller sets it.
/// </summary>
private bool _ty = false;
private DateTime _tysj = DefaultValue.DefaultValueForNullDate;
private string _tyyy = string.Empty;
/// <summary>
/// _zt is a byte, so Status can only hold 0 to 255. It starts at DefaultValue.DefaultValueForByte,
/// and nothing here narrows that range further.
/// </summary>
private byte _zt = DefaultValue.DefaultValueForByte;
private string _dwid = string.Empty;
private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
private string _cjczyxm = string.Empty;
private DateTime _gxsj = DefaultValue.DefaultValueForNullDate;
private string _scczyid = string.Empty;
private string _gxczyxm = string.Empty;
private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
private string _scczyxm = string.Empty;
private string _jqid = string.Empty;
private string _bz = string.Empty;
#region 属性
        /// <summary>
        /// Every property in this region follows this shape: the getter returns its one field and
        /// the setter assigns value directly, with no event, validation or side effect.
        /// </summary>
        [DataMember]
public string UserId
                {
                    get { return _yhid; }
                    set
                    {
                        _yhid = value;  
                    }
                }
                /// <summary>
                /// With no Name given on [DataMember], the serialized member name is the property
                /// name. Renaming a property therefore changes the data contract that callers
                /// exchange.
                /// </summary>
                [DataMember]
public string ClassId
                {
                    get { return _bjid; }
                    set
                    {
                        _bjid = value;  
                    }
                }
                [DataMember]
public string OrganizationId
                {
                    get { return _yeyid; }
                    set
                    {
                        _yeyid = value;  
                    }
                }
                [DataMember]
public string Year
                {
                    get { return _nf; }
                    set
                    {
                        _nf = value;  
                    }
                }
                [DataMember]
public string Section
                {
                    get { return _jj; }
                    set
                    {
                        _jj = value;  
                    }
                }
                [DataMember]
public string Semester
                {
                    get { return _xq; }
                    set
                    {
                        _xq = value;  
                    }
                }
                [DataMember]
public string Category
                {
                    get { return _lb; }
                    set
                    {
                        _lb = value;  
                    }
                }
                [DataMember]
public string Department
                {
                    get { return _bm; }
                    set
                    {
                        _bm = value;  
                    }
                }
                [DataMember]
public string Name
                {
                    get { return _mc; }
                    set
                    {
                        _mc = value;  
                    }
                }
                [DataMember]
public string Code
                {
                    get { return _bh; }
                    set
                    {
                        _bh = value;  
                    }
                }
                /// <summary>
                /// The setter stores the DateTime as passed, Kind included, so any time zone
                /// handling is left to the caller.
                /// </summary>
                [DataMember]
public DateTime OpenTime
                {
                    get { return _kbsj; }
                    set
                    {
                        _kbsj = value;  
                    }
                }
                /// <summary>
                /// Setting IsStopped does not change StopTime or StopReason. These three values are
                /// stored independently, and nothing here keeps them consistent with one another.
                /// </summary>
                [DataMember]
public bool IsStopped
                {
                    get { return _ty; }
                    set
                    {
                        _ty = value;  
                    }
                }
                [DataMember]
public DateTime StopTime
                {
                    get { return _tysj; }
                    set
                    {
                        _tysj = value;  
                    }
                }
                [DataMember]
public string StopReason
                {
                    get { return _tyyy; }
                    set
                    {
                        _tyyy = value;  
                    }
                }
                /// <summary>
                /// Status accepts any byte value as is; no mapping from numbers to meanings is
                /// defined here.
                /// </summary>
                [DataMember]
public byte Status
                {
                    get { return _zt; }
                    set
                    {
                        _zt = value;  
                    }
                }
                [DataMember]
public string UnitId
                {
                    get { return _dwid; }
                    set
                    {
                        _dwid = value;  
                    }
                }
                [DataMember]
public DateTime CreateDate
                {
                    get { return _cjrq; }
                    set
                    {
                        _cjrq = value;  
                    }
                }
                [DataMember]
public string CreatedByName
                {
                    get { return _cjczyxm; }
                    set
                    {
                        _cjczyxm = value;  
                    }
                }
                [DataMember]
public DateTime UpdateTime
                {
                    get { return _gxsj; }
                    set
                    {
                        _gxsj = value;  
                    }
                }
                /// <summary>
                /// DeletedById reads and writes _scczyid, and its serialized name is DeletedById.
                /// </summary>
                [DataMember]
public string DeletedById
                {
                    get { return _scczyid; }
                    set
                    {
                        _scczyid = value;  
                    }
                }
                [DataMember]
public string UpdatedByName
                {
                    get { return _gxczyxm; }
                    set
                    {
                        _gxczyxm = value;  
                    }
                }
                /// <summary>
                /// DeleteDate starts at the same null-date default as the other dates, so an unset
                /// value compares equal to DefaultValue.DefaultValueForNullDate.
                /// </summary>
                [DataMember]
public DateTime DeleteDate
                {
                    get { return _scrq; }
                    set
                    {
                        _scrq = value;  
                    }
                }
                [DataMember]
public string DeletedByName
                {
                    get { return _scczyxm; }
                    set
                    {
                        _scczyxm = value;  
                    }
                }
                [DataMember]
public string ScheduleId
                {
                    get { return _jqid; }
                    set
                    {
                        _jqid = value;  
                    }
                }
                /// <summary>
                /// Remarks, like the other strings, has no length limit here, so any length rule
                /// must be enforced where the value is stored.
                /// </summary>
                [DataMember]
public string Remarks
                {
                    get { return _bz; }
                    set
                    {
                        _bz = value;  
                    }
                }
                #endregion
    }
}
