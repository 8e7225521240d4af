/*
 * Carries one analysis-element dictionary entry as a data contract. UserId, AnalysisId and
 * ElementCategoryId identify it and tie it to a category record of the AnalysisElementCategory
 * kind. The remaining members are free-text descriptors plus three independent flags. Ranges,
 * standards and units all stay as strings with no parsing or validation here, so interpreting them
 * is left to whatever code reads the entry.
 */
namespace Database
{
    /// <summary>
    /// 辖区数据字典保存各项业务需使用的字典代码+校验规则
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class AnalysisElement
    {
        /// <summary>
        /// If DataContractSerializer rebuilds this object, field initializers do not run. Any
        /// member missing from the payload is then null, zero or false rather than the initial
        /// values shown here.
        /// </summary>
        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId { get { return _userId; } set{ _userId=value;}}

        private string _analysisId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string AnalysisId { get { return _analysisId; } set{ _analysisId=value;}}

        /// <summary>
        /// 字典类别ID(3-8位；关联字典类别)
        /// </summary>
        private string _elementCategoryId = string.Empty;
        /// <summary>
        /// The 3–8 character rule in the label is not enforced. Any string, including null, is
        /// accepted.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ElementCategoryId { get { return _elementCategoryId; } set{ _elementCategoryId=value;}}

        private string _code = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Code { get { return _code; } set{ _code=value;}}

        /// <summary>
        /// 固定10
        /// </summary>
        private string _section = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Section { get { return _section; } set{ _section=value;}}

        /// <summary>
        /// 所属项目
        /// </summary>
        private string _owningItem = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string OwningItem { get { return _owningItem; } set{ _owningItem=value;}}

        /// <summary>
        /// 项目名称（行）
        /// </summary>
        private string _itemName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ItemName { get { return _itemName; } set{ _itemName=value;}}

        /// <summary>
        /// 列位置（行）
        /// </summary>
        private string _colunm_id = string.Empty;
        /// <summary>
        /// The column position is kept as text, so parse it before sorting. In a string comparison
        /// "10" sorts before "9".
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string colunm_id { get { return _colunm_id; } set{ _colunm_id=value;}}

        /// <summary>
        /// 分析要素（取自列）
        /// </summary>
        private string _elementName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ElementName { get { return _elementName; } set{ _elementName=value;}}

        /// <summary>
        /// 1、固定程序2、较为固定3、机动
        /// </summary>
        private string _details = string.Empty;
        /// <summary>
        /// The three program kinds travel as string codes, not an enum, so a value outside them is
        /// accepted silently.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string Details { get { return _details; } set{ _details=value;}}

        /// <summary>
        /// 机动程序描述
        /// </summary>
        private string _exceptionDescription = string.Empty;
        /// <summary>
        /// Pairs with the third Details code in the existing labels. Nothing here clears it when
        /// Details changes to another code.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ExceptionDescription { get { return _exceptionDescription; } set{ _exceptionDescription=value;}}

        /// <summary>
        /// 正常值范围（取自列）
        /// </summary>
        private string _normalRange = string.Empty;
        /// <summary>
        /// A whole range travels as one string. This class neither splits it into bounds nor checks
        /// that it parses.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string NormalRange { get { return _normalRange; } set{ _normalRange=value;}}

        /// <summary>
        /// 单位（取自列）
        /// </summary>
        private string _unit = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Unit { get { return _unit; } set{ _unit=value;}}

        /// <summary>
        /// 地标值
        /// </summary>
        private string _comparisonStandard = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ComparisonStandard { get { return _comparisonStandard; } set{ _comparisonStandard=value;}}

        /// <summary>
        /// Stored beside ComparisonStandard as separate free text. The two are never compared or
        /// kept in step here.
        /// </summary>
        private string _referenceStandard = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ReferenceStandard { get { return _referenceStandard; } set{ _referenceStandard=value;}}

        /// <summary>
        /// 最值标识
        /// </summary>
        private string _primaryIndicator = string.Empty;
        /// <summary>
        /// Kept as text, so any marker value a consumer expects is matched by exact string
        /// comparison.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string PrimaryIndicator { get { return _primaryIndicator; } set{ _primaryIndicator=value;}}

        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Status { get { return _status; } set{ _status=value;}}

        /// <summary>
        /// 是否正在使用中
        /// </summary>
        private bool _isEffective = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsEffective { get { return _isEffective; } set{ _isEffective=value;}}

        /// <summary>
        /// IsEffective, IsValidated and IsDisabled are three separate bools, so an entry can be
        /// stored as effective and disabled at once. Any precedence between the flags is decided by
        /// the consumer.
        /// </summary>
        private bool _isValidated = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsValidated { get { return _isValidated; } set{ _isValidated=value;}}

        private bool _isDisabled = false;
        [System.Runtime.Serialization.DataMember]
        public bool IsDisabled { get { return _isDisabled; } set{ _isDisabled=value;}}

        /// <summary>
        /// 系统自动记录每笔数据状态的修改日期。
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Changes only when assigned. Setting other properties leaves it untouched.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified { get { return _last_modified; } set{ _last_modified=value;}}

    }
}
