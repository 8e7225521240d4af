/*
 * Defines a data-contract record for an organization entry tied to body parts. It holds a code, a
 * name, a sort order, a pinyin code and a remark, after the leading members LogId through UserId
 * that every class in this set shares. Each property is a bare wrapper around its field, so the
 * class carries data and holds no rules of its own.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    [DataContract()]
    public class BodyPartOrganization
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
        /// OrganizationCode and Code are separate members, and nothing here ties one to the other.
        /// The code that fills this record must keep them consistent.
        /// </summary>
        private string _organizationCode = string.Empty;
        [DataMember()] public string OrganizationCode { get { return _organizationCode; } set { _organizationCode = value; } }
        private string _code = string.Empty;
        [DataMember()] public string Code { get { return _code; } set { _code = value; } }
        private string _organizationName = string.Empty;
        [DataMember()] public string OrganizationName { get { return _organizationName; } set { _organizationName = value; } }
        /// <summary>
        /// SortOrder only holds a number. This class does not sort, so the code that orders records
        /// decides how to handle ties and gaps.
        /// </summary>
        private int _sortOrder = DefaultValue.DefaultValueForInt;
        [DataMember()] public int SortOrder { get { return _sortOrder; } set { _sortOrder = value; } }
        private string _pinyinCode = string.Empty;
        [DataMember()] public string PinyinCode { get { return _pinyinCode; } set { _pinyinCode = value; } }
        private string _remark = string.Empty;
        [DataMember()] public string Remark { get { return _remark; } set { _remark = value; } }
        private string _unitId = string.Empty;
        [DataMember()] public string UnitId { get { return _unitId; } set { _unitId = value; } }
        /// <summary>
        /// State is a byte, so it ranges from 0 to 255. Assigning an int needs an explicit cast,
        /// which wraps in an unchecked context and throws OverflowException in a checked one.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()] public byte State { get { return _state; } set { _state = value; } }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
