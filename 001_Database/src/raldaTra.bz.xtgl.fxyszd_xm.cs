/*
 * Holds one dictionary item that sits between a category and its detail rows. ElementCategoryId
 * links the item up to an AnalysisElementCategory record, and ElementItemId is the value that
 * AnalysisElementItemDetail rows also carry to point back at it. SubCategory and SubCode express
 * links within the item table itself. DataType is a one-letter code telling consumers how to read
 * values tied to the item, and this class stores it without acting on it.
 */
namespace Database
{
    /// <summary>
    /// 以表间关系的形式存储数据字典类别数据
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class AnalysisElementItem
    {
        /// <summary>
        /// When DataContractSerializer rebuilds the object, these initial values are skipped, and
        /// missing members come back as null or default.
        /// </summary>
        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId { get { return _userId; } set{ _userId=value;}}

        /// <summary>
        /// 关联的统一字典项目ID
        /// </summary>
        private string _elementItemId = string.Empty;
        /// <summary>
        /// Detail rows match this value by exact string equality. Changing it on an existing item
        /// breaks that match unless the details change too.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ElementItemId { get { return _elementItemId; } set{ _elementItemId=value;}}

        /// <summary>
        /// (3-8位；关联字典类别)
        /// </summary>
        private string _elementCategoryId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ElementCategoryId { get { return _elementCategoryId; } set{ _elementCategoryId=value;}}

        /// <summary>
        /// 当前项目所属字典类别
        /// </summary>
        private string _elementCategory = string.Empty;
        /// <summary>
        /// Both ElementCategoryId and ElementCategory are stored with no check that they agree, so
        /// an update must set both.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ElementCategory { get { return _elementCategory; } set{ _elementCategory=value;}}

        /// <summary>
        /// 字表内关系的父ID
        /// </summary>
        private string _subCategory = string.Empty;
        /// <summary>
        /// A parent link inside the same item table. Self-reference and missing parents are not
        /// rejected here.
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
        /// 数据编码类型  B布尔R小数I整数D日期S字符串未定义长度C字符集 M明细字符集
        /// </summary>
        private string _dataType = string.Empty;
        /// <summary>
        /// Matched as a single character code. Under ordinal comparison "r" is not "R", and no
        /// normalisation happens here.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string DataType { get { return _dataType; } set{ _dataType=value;}}

        /// <summary>
        /// 是否正在使用中
        /// </summary>
        private bool _isEffective = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsEffective { get { return _isEffective; } set{ _isEffective=value;}}

        /// <summary>
        /// Stored separately from IsEffective, so both can be true at once. Any precedence between
        /// them is decided by the reader.
        /// </summary>
        private bool _isDisabled = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsDisabled { get { return _isDisabled; } set{ _isDisabled=value;}}

        /// <summary>
        /// 原SZDLBID  标准级别（0-4）
        /// </summary>
        private string _grade = string.Empty;
        /// <summary>
        /// The 0–4 grade is kept as a string, so "10" would compare below "2" unless parsed.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string Grade { get { return _grade; } set{ _grade=value;}}

        /// <summary>
        /// 排序
        /// </summary>
        private byte _sortOrder = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A byte, so positions run from 0 to 255. Assigning a larger int needs an explicit cast,
        /// which wraps in an unchecked context, for example 256 becomes 0.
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
        /// The byte carries no meaning fixed by this class, and every value is accepted.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte Status { get { return _status; } set{ _status=value;}}

        /// <summary>
        /// A DateTime, not a counter. It is set apart from last_modified and never derived from it.
        /// </summary>
        private System.DateTime _versionNumber = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public System.DateTime VersionNumber { get { return _versionNumber; } set{ _versionNumber=value;}}

        /// <summary>
        /// 系统自动记录每笔数据状态的修改日期。
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Updated only by explicit assignment.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified { get { return _last_modified; } set{ _last_modified=value;}}

    }
}
