/*
 * Defines a data-contract record for a router entry. It holds an id, a code, a name and a URL
 * string, a redirect flag, an in-use flag, a sort order, a unit id and a remark, after the leading
 * members LogId through UserId shared by every class in this set. The record only carries values;
 * nothing here resolves the URL or acts on the flags.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Property names such as routerid and routername are lowercase, and they become the serialized
    /// member names unchanged. Renaming one stops data written under the old name from filling that
    /// property.
    /// </summary>
    [DataContract()]
    public class rz_dm_xtgl_router
    {
        private string _logId = string.Empty;
        [DataMember()] public string LogId { get { return _logId; } set { _logId = value; } }
        private string _operatorId = string.Empty;
        [DataMember()] public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }
        private string _operatorName = string.Empty;
        [DataMember()] public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }
        private string _status = string.Empty;
        [DataMember()] public string status { get { return _status; } set { _status = value; } }
        private string _logRemark = string.Empty;
        [DataMember()] public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }
        private string _userId = string.Empty;
        [DataMember()] public string UserId { get { return _userId; } set { _userId = value; } }
        private string _routerid = string.Empty;
        [DataMember()] public string routerid { get { return _routerid; } set { _routerid = value; } }
        private string _routercode = string.Empty;
        [DataMember()] public string routercode { get { return _routercode; } set { _routercode = value; } }
        private string _routername = string.Empty;
        [DataMember()] public string routername { get { return _routername; } set { _routername = value; } }
        /// <summary>
        /// routerurl is stored as raw text with no format check.
        /// </summary>
        private string _routerurl = string.Empty;
        [DataMember()] public string routerurl { get { return _routerurl; } set { _routerurl = value; } }
        /// <summary>
        /// redirect and IsInUse start false, and a member absent during deserialization also yields
        /// false. A record missing either flag therefore cannot be told apart from one that set it
        /// to false.
        /// </summary>
        private bool _redirect = false;
        [DataMember()] public bool redirect { get { return _redirect; } set { _redirect = value; } }
        private bool _isInUse = false;
        [DataMember()] public bool IsInUse { get { return _isInUse; } set { _isInUse = value; } }
        /// <summary>
        /// SortOrder starts from DefaultValue.DefaultValueForInt but deserializes to 0 when the
        /// member is absent.
        /// </summary>
        private int _sortOrder = DefaultValue.DefaultValueForInt;
        [DataMember()] public int SortOrder { get { return _sortOrder; } set { _sortOrder = value; } }
        private string _unitId = string.Empty;
        [DataMember()] public string UnitId { get { return _unitId; } set { _unitId = value; } }
        private string _remark = string.Empty;
        [DataMember()] public string Remark { get { return _remark; } set { _remark = value; } }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()] public byte State { get { return _state; } set { _state = value; } }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
