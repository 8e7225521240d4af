/*
 * Defines a data-contract record holding a parent id, an image type, a body part code, and shape
 * and coords strings, after the leading members LogId through UserId shared by every class in this
 * set. The properties store values as given, with no parsing or checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    [DataContract()]
    public class rz_dm_xtgl_rtbw_point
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
        /// <summary>
        /// ParentId is a string with no reference check, so it may name a record that does not
        /// exist.
        /// </summary>
        private string _parentId = string.Empty;
        [DataMember()] public string ParentId { get { return _parentId; } set { _parentId = value; } }
        private string _imgType = string.Empty;
        [DataMember()] public string imgType { get { return _imgType; } set { _imgType = value; } }
        /// <summary>
        /// BodyPartCode shares its name with the member in BodyPart, but nothing in either class
        /// links the two. Matching records is left to the code that reads both.
        /// </summary>
        private string _bodyPartCode = string.Empty;
        [DataMember()] public string BodyPartCode { get { return _bodyPartCode; } set { _bodyPartCode = value; } }
        private string _shape = string.Empty;
        [DataMember()] public string shape { get { return _shape; } set { _shape = value; } }
        /// <summary>
        /// shape and coords are plain strings, and this class neither parses them nor checks that
        /// they agree. Their consumers define any format they follow.
        /// </summary>
        private string _coords = string.Empty;
        [DataMember()] public string coords { get { return _coords; } set { _coords = value; } }
        private string _unitId = string.Empty;
        [DataMember()] public string UnitId { get { return _unitId; } set { _unitId = value; } }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()] public byte State { get { return _state; } set { _state = value; } }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
