/*
 * Describes one node of the analysis-element category tree. ElementCategoryId is the node's key
 * and ParentElementCategoryId points at its parent, so a hierarchy exists only by matching these
 * strings across records. Section, CategoryType and Code carry the node's coded form, with the
 * existing labels tying code length to whether the row is a category or a dictionary entry.
 * Building the tree, checking lengths and catching loops are not done in this class.
 */
namespace Database
{
    /// <summary>
    /// 以表间关系的形式存储数据字典类别数据
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class AnalysisElementCategory
    {
        /// <summary>
        /// Field initializers do not run when DataContractSerializer creates the object, so members
        /// absent from a payload arrive as null, false or zero.
        /// </summary>
        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId { get { return _userId; } set{ _userId=value;}}

        /// <summary>
        /// 3-8位（关联辖区字典）
        /// </summary>
        private string _elementCategoryId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ElementCategoryId { get { return _elementCategoryId; } set{ _elementCategoryId=value;}}

        /// <summary>
        /// 系统模块id(低助自动处理)
        /// </summary>
        private string _moduleId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ModuleId { get { return _moduleId; } set{ _moduleId=value;}}

        /// <summary>
        /// 父类别ID(3-8位；关联字典类别)
        /// </summary>
        private string _parentElementCategoryId = string.Empty;
        /// <summary>
        /// Nothing stops this from equalling the node's own id or naming a category that does not
        /// exist. Code that walks upward should stop on a repeated or unknown id.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ParentElementCategoryId { get { return _parentElementCategoryId; } set{ _parentElementCategoryId=value;}}

        /// <summary>
        /// 4\6\8位表示类别代号，10位表示字典代号
        /// </summary>
        private string _section = string.Empty;
        /// <summary>
        /// The row's kind is read from this string's length, so padding or stray spaces would
        /// change how it is classified. Nothing here trims the value.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string Section { get { return _section; } set{ _section=value;}}

        /// <summary>
        /// 4\6\8位键入时，该格式化后显示内容，10位时为字典代号.
        /// </summary>
        private string _categoryType = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string CategoryType { get { return _categoryType; } set{ _categoryType=value;}}

        /// <summary>
        /// 父类别的字典类别ID
        /// </summary>
        private string _subCategory = string.Empty;
        /// <summary>
        /// Kept alongside ParentElementCategoryId with no check that the two agree. Code that moves
        /// a node must update both.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string SubCategory { get { return _subCategory; } set{ _subCategory=value;}}

        /// <summary>
        /// 键入的编号  7-10位代码
        /// </summary>
        private string _code = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Code { get { return _code; } set{ _code=value;}}

        /// <summary>
        /// 名称
        /// </summary>
        private string _name = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Name { get { return _name; } set{ _name=value;}}

        /// <summary>
        /// 是否正在使用中
        /// </summary>
        private bool _isEffective = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsEffective { get { return _isEffective; } set{ _isEffective=value;}}

        private bool _isDisabled = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsDisabled { get { return _isDisabled; } set{ _isDisabled=value;}}

        private bool _isValidated = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsValidated { get { return _isValidated; } set{ _isValidated=value;}}

        /// <summary>
        /// 标准级别（0-4）
        /// </summary>
        private string _grade = string.Empty;
        /// <summary>
        /// Held as text, so a value such as "5" or "A" passes unchecked. Comparing grades needs
        /// parsing first.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string Grade { get { return _grade; } set{ _grade=value;}}

        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Status { get { return _status; } set{ _status=value;}}

        /// <summary>
        /// Despite its name this is a DateTime. It starts from the same eroStandComm default as
        /// last_modified and is set independently of it.
        /// </summary>
        private System.DateTime _versionNumber = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public System.DateTime VersionNumber { get { return _versionNumber; } set{ _versionNumber=value;}}

        /// <summary>
        /// 注释
        /// </summary>
        private string _remark = string.Empty;
        /// <summary>
        /// Free text with no length limit in this class.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string Remark { get { return _remark; } set{ _remark=value;}}

        /// <summary>
        /// 系统自动记录每笔数据状态的修改日期。
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Assigned only by callers. No member here refreshes it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified { get { return _last_modified; } set{ _last_modified=value;}}

    }
}
