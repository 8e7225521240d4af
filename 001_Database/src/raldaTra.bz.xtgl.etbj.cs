/*
 * Holds one row of indicator evaluation data as a plain data contract. Each value sits in a
 * private backing field, and only the public property over it carries DataMember, so only the
 * properties cross the serialization boundary. The seven decimal members form a band of three
 * minus levels, average and three plus levels, with xaxis alongside as the horizontal coordinate.
 * The class stores these numbers but computes, orders and validates none of them, so keeping the
 * levels consistent with average is up to whoever fills the object.
 */
namespace Database
{
    /// <summary>
    /// 在进行儿童和青少年身体健康素质的等级评价之前，需对本市学生公式处理生成的数据进行整理。
    /// 等级评价以纵坐标为比较参照，比较学生身体素质在公式处理后的波动情况。
    /// 总体等级评价分为 A、B、C三个等。A等为学生身体健康基本合格，B等为学生身体健康良好，C等为学生身体健康优秀。
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class IndicatorEvaluation
    {
        /// <summary>
        /// Starts as string.Empty, so a newly constructed object never shows null here. A setter
        /// can still store null, because no property checks its value.
        /// </summary>
        private string _userId = string.Empty;
        /// <summary>
        /// With no Name or Order given, the wire name is the property name itself and
        /// DataContractSerializer orders members alphabetically. Renaming any property therefore
        /// changes the contract that stored or sent payloads use.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string UserId { get { return _userId; } set{ _userId=value;}}

        /// <summary>
        /// 序列号
        /// </summary>
        private string _indicatorId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string IndicatorId { get { return _indicatorId; } set{ _indicatorId=value;}}

        /// <summary>
        /// 指标类型(SP:速度 L:力量 MD:敏捷 LL:灵敏 YZ:耐力)
        /// </summary>
        private string _indicatorType = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string IndicatorType { get { return _indicatorType; } set{ _indicatorType=value;}}

        /// <summary>
        /// (专项代码)男1-2 女1-2
        /// </summary>
        private string _category = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Category { get { return _category; } set{ _category=value;}}

        /// <summary>
        /// 性别 2行
        /// </summary>
        private string _section = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Section { get { return _section; } set{ _section=value;}}

        /// <summary>
        /// 横坐标（ x轴）
        /// </summary>
        private decimal _xaxis = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Every decimal member starts from the same eroStandComm.DefaultValue constant. Compare
        /// against that constant, rather than a literal, to tell an unset value from a real one.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public decimal xaxis { get { return _xaxis; } set{ _xaxis=value;}}

        /// <summary>
        /// 颠覆性变化- 三等级
        /// </summary>
        private decimal _dYear3 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// The minus and plus levels are independent properties. Nothing keeps DYear3 through
        /// UYear3 sorted around average, so consumers that rely on an order must check it
        /// themselves.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public decimal DYear3 { get { return _dYear3; } set{ _dYear3=value;}}

        /// <summary>
        /// 颠覆性变化- 二等级
        /// </summary>
        private decimal _dYear2 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal DYear2 { get { return _dYear2; } set{ _dYear2=value;}}

        /// <summary>
        /// 颠覆性变化- 一等级
        /// </summary>
        private decimal _dYear1 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal DYear1 { get { return _dYear1; } set{ _dYear1=value;}}

        /// <summary>
        /// 均值线
        /// </summary>
        private decimal _average = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal average { get { return _average; } set{ _average=value;}}

        /// <summary>
        /// 颠覆性变化+一等级
        /// </summary>
        private decimal _uYear1 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal UYear1 { get { return _uYear1; } set{ _uYear1=value;}}

        /// <summary>
        /// 颠覆性变化+二等级
        /// </summary>
        private decimal _uYear2 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal UYear2 { get { return _uYear2; } set{ _uYear2=value;}}

        /// <summary>
        /// 颠覆性变化+三等级
        /// </summary>
        private decimal _uYear3 = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [System.Runtime.Serialization.DataMember]
        public decimal UYear3 { get { return _uYear3; } set{ _uYear3=value;}}

        /// <summary>
        /// The byte accepts any value from 0 to 255, and this class gives none of them a meaning.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Status { get { return _status; } set{ _status=value;}}

        /// <summary>
        /// 单位代码
        /// </summary>
        private string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UnitId { get { return _unitId; } set{ _unitId=value;}}

        /// <summary>
        /// 系统自动记录每笔数据状态的修改日期。
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Nothing in this class updates the stamp when another property changes. It moves only
        /// when a caller assigns it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified { get { return _last_modified; } set{ _last_modified=value;}}

    }
}
