/*
 * Defines a data-contract record for a free item owned by a module. It holds parent and module
 * identifiers, a business type, a code and a name, count limits with a unit, a free count, a
 * disabled flag and a remark, after the leading members LogId through UserId shared by every class
 * in this set. The properties only wrap fields, so any meaning of the counts is applied by other
 * code.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    [DataContract()]
    public class EnterpriseFreeItem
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
        /// ParentId and ModuleId are strings here, while RoleModuleLink2 types ModuleId as int.
        /// Moving a value between the two needs a conversion.
        /// </summary>
        private string _parentId = string.Empty;
        [DataMember()] public string ParentId { get { return _parentId; } set { _parentId = value; } }
        private string _moduleId = string.Empty;
        [DataMember()] public string ModuleId { get { return _moduleId; } set { _moduleId = value; } }
        private string _moduleName = string.Empty;
        [DataMember()] public string ModuleName { get { return _moduleName; } set { _moduleName = value; } }
        private string _businessType = string.Empty;
        [DataMember()] public string BusinessType { get { return _businessType; } set { _businessType = value; } }
        private string _code = string.Empty;
        [DataMember()] public string Code { get { return _code; } set { _code = value; } }
        private string _name = string.Empty;
        [DataMember()] public string Name { get { return _name; } set { _name = value; } }
        private int _sortOrder = DefaultValue.DefaultValueForInt;
        [DataMember()] public int SortOrder { get { return _sortOrder; } set { _sortOrder = value; } }
        /// <summary>
        /// MinCount, MaxCount and FreeCount are independent ints that the setters store as given.
        /// For example, MinCount 5 with MaxCount 2 is accepted, so callers must enforce any
        /// ordering between them.
        /// </summary>
        private int _minCount = DefaultValue.DefaultValueForInt;
        [DataMember()] public int MinCount { get { return _minCount; } set { _minCount = value; } }
        private int _maxCount = DefaultValue.DefaultValueForInt;
        [DataMember()] public int MaxCount { get { return _maxCount; } set { _maxCount = value; } }
        /// <summary>
        /// Unit is free text stored beside the counts, and nothing here converts counts between
        /// units.
        /// </summary>
        private string _unit = string.Empty;
        [DataMember()] public string Unit { get { return _unit; } set { _unit = value; } }
        private int _freeCount = DefaultValue.DefaultValueForInt;
        [DataMember()] public int FreeCount { get { return _freeCount; } set { _freeCount = value; } }
        /// <summary>
        /// IsDisabled starts false from its initializer. It is also false after deserialization
        /// when the member is absent, because false is the default for bool, so an omitted flag
        /// always reads false.
        /// </summary>
        private bool _isDisabled = false;
        [DataMember()] public bool IsDisabled { get { return _isDisabled; } set { _isDisabled = value; } }
        private string _remark = string.Empty;
        [DataMember()] public string Remark { get { return _remark; } set { _remark = value; } }
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()] public byte State { get { return _state; } set { _state = value; } }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()] public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
    }
}
