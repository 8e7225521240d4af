/*
 * Describes one module entry for the interface. ModuleId and AppQuery hold comma-separated id
 * lists, and Code names an executable file. IconImage, SortOrder and Span shape the button, while
 * Status records how the entry opens. The class only stores these settings; splitting the lists,
 * launching the file and laying out buttons are not done here.
 */
namespace Database
{
    /// <summary>
    /// 用于控件界面与低助相关子功能模块的关系划分
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class SystemModule
    {
        /// <summary>
        /// DataContractSerializer does not run these initializers, so omitted members come back as
        /// null or zero.
        /// </summary>
        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId { get { return _userId; } set{ _userId=value;}}

        /// <summary>
        /// 单位ID
        /// </summary>
        private string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UnitId { get { return _unitId; } set{ _unitId=value;}}

        /// <summary>
        /// 模块id(格式为：以10位",分隔，不要首尾标点)
        /// </summary>
        private string _moduleId = string.Empty;
        /// <summary>
        /// With no leading or trailing separator, splitting on commas yields exactly the ids. For
        /// example, "A,B" gives two parts, while "A,B," would give an extra empty third part.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ModuleId { get { return _moduleId; } set{ _moduleId=value;}}

        /// <summary>
        /// 低助附属exe文件名称(格式为：10位文件名称.exe)
        /// </summary>
        private string _code = string.Empty;
        /// <summary>
        /// The file-name format in the label is not checked. Any string is stored.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string Code { get { return _code; } set{ _code=value;}}

        /// <summary>
        /// 关联应用查询id(格式为：以10位",分隔，不要首尾标点)
        /// </summary>
        private string _appQuery = string.Empty;
        /// <summary>
        /// Follows the same comma-list format as ModuleId, with the same empty-part effect if a
        /// stray separator slips in.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string AppQuery { get { return _appQuery; } set{ _appQuery=value;}}

        /// <summary>
        /// 对应可视化编程模块
        /// </summary>
        private string _queryName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string QueryName { get { return _queryName; } set{ _queryName=value;}}

        /// <summary>
        /// 图片/按钮（10位）
        /// </summary>
        private string _iconImage = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string IconImage { get { return _iconImage; } set{ _iconImage=value;}}

        /// <summary>
        /// 排序号 按钮排序/列排序
        /// </summary>
        private byte _sortOrder = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Numeric, so 2 sorts before 10. That is unlike the string-held sort keys in other
        /// records.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte SortOrder { get { return _sortOrder; } set{ _sortOrder=value;}}

        /// <summary>
        /// 图片/按钮横向宽度：60/90/120
        /// </summary>
        private byte _span = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The listed widths 60, 90 and 120 all fit a byte. Any other value up to 255 is accepted
        /// as well.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte Span { get { return _span; } set{ _span=value;}}

        /// <summary>
        /// 状态  8直接打开/1跳框/2需前置性检查
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A plain byte rather than an enum. The listed 8, 1 and 2 are separate values, and nothing
        /// here rejects any other.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte Status { get { return _status; } set{ _status=value;}}

        /// <summary>
        /// ReleaseVersion is text and VersionNumber a DateTime. The two are independent, and
        /// neither is derived from the other.
        /// </summary>
        private string _releaseVersion = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ReleaseVersion { get { return _releaseVersion; } set{ _releaseVersion=value;}}

        private System.DateTime _versionNumber = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember]
        public System.DateTime VersionNumber { get { return _versionNumber; } set{ _versionNumber=value;}}

        /// <summary>
        /// 系统自动记录每笔数据状态的修改日期。
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Not refreshed when other settings change. It moves only on explicit assignment.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified { get { return _last_modified; } set{ _last_modified=value;}}

    }
}
