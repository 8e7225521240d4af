/*
 * Holds one detail row beneath a dictionary item. DetailId keys the row, ElementItemId ties it to
 * its owning AnalysisElementItem, and most descriptive members repeat the item's own. There is no
 * DataType or ElementCategoryId here, so data typing and category linkage are available only
 * through the owning item. Like the other records, it is a passive data contract with no
 * validation or behaviour.
 */
namespace Database
{
    /// <summary>
    /// 以表间关系的形式存储数据字典类别数据
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class AnalysisElementItemDetail
    {
        /// <summary>
        /// These initializers are bypassed when DataContractSerializer builds the object, so
        /// omitted members come back null, false or zero.
        /// </summary>
        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId { get { return _userId; } set{ _userId=value;}}

        /// <summary>
        /// Uniqueness is not enforced. Two details with the same id are simply two objects.
        /// </summary>
        private string _detailId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string DetailId { get { return _detailId; } set{ _detailId=value;}}

        /// <summary>
        /// 统一字典项目ID
        /// </summary>
        private string _elementItemId = string.Empty;
        /// <summary>
        /// Must equal the owning item's ElementItemId exactly, case included, for the link to hold.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ElementItemId { get { return _elementItemId; } set{ _elementItemId=value;}}

        /// <summary>
        /// 当前项目所属字典类别
        /// </summary>
        private string _elementCategory = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ElementCategory { get { return _elementCategory; } set{ _elementCategory=value;}}

        /// <summary>
        /// 字表内关系的父ID
        /// </summary>
        private string _subCategory = string.Empty;
        /// <summary>
        /// Same role as in AnalysisElementItem but stored on its own, so the two can drift apart if
        /// only one is updated.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string SubCategory { get { return _subCategory; } set{ _subCategory=value;}}

        /// <summary>
        /// 键入代码
        /// </summary>
        private string _code = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Code { get { return _code; } set{ _code=value;}}

        /// <summary>
        /// 项目名称
        /// </summary>
        private string _name = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Name { get { return _name; } set{ _name=value;}}

        /// <summary>
        /// 项目对应子项组代码
        /// </summary>
        private string _subCode = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string SubCode { get { return _subCode; } set{ _subCode=value;}}

        /// <summary>
        /// 是否正在使用中
        /// </summary>
        private bool _isEffective = false;
        /// <summary>
        /// IsEffective and IsDisabled are independent and may both be true. Callers decide which
        /// wins.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool IsEffective { get { return _isEffective; } set{ _isEffective=value;}}

        private bool _isDisabled = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsDisabled { get { return _isDisabled; } set{ _isDisabled=value;}}

        /// <summary>
        /// 原SZDLBID  标准级别（0-4）
        /// </summary>
        private string _grade = string.Empty;
        /// <summary>
        /// Text, not a number. Parse it before comparing grades.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string Grade { get { return _grade; } set{ _grade=value;}}

        /// <summary>
        /// 排序
        /// </summary>
        private byte _sortOrder = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The byte range caps positions at 255. Nothing here says whether numbering restarts under
        /// each item.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte SortOrder { get { return _sortOrder; } set{ _sortOrder=value;}}

        private string _remark = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Remark { get { return _remark; } set{ _remark=value;}}

        /// <summary>
        /// 状态
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Any byte value is accepted, and no meaning is attached in this class.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte Status { get { return _status; } set{ _status=value;}}

        /// <summary>
        /// A DateTime kept apart from last_modified and never derived from it.
        /// </summary>
        private System.DateTime _versionNumber = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public System.DateTime VersionNumber { get { return _versionNumber; } set{ _versionNumber=value;}}

        /// <summary>
        /// 系统自动记录每笔数据状态的修改日期。
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Changes only when a caller sets it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified { get { return _last_modified; } set{ _last_modified=value;}}

    }
}
