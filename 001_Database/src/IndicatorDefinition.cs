/*
 * Describes one indicator definition as a serializable record: its kind, RequirementName and
 * IndicatorName, business attribute, standard value, reference range, a block of remark fields for
 * comparison, and owner, unit and status. StandardValue and ReferenceRange are held as strings, so
 * any parsing or numeric comparison is left to whoever reads them. The class has no behavior
 * beyond storing values, and each property reads and writes exactly one private field.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： IndicatorDefinition 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class IndicatorDefinition
    {

        #region Model
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        /// <summary>
        /// _type backs Kind rather than a property named type. The contract member name follows the
        /// property, so serialized data uses Kind.
        /// </summary>
        private string _type = string.Empty;
        private string _yqmc = string.Empty;
        private string _zbmc = string.Empty;
        private string _ywsx = string.Empty;
        /// <summary>
        /// _bzz and _ckfw are strings, so any text is stored as given; nothing here parses them or
        /// checks one against the other.
        /// </summary>
        private string _bzz = string.Empty;
        private string _ckfw = string.Empty;
        private string _sm = string.Empty;
        /// <summary>
        /// _bz_ys backs RemarkAccepted and starts false. A deserialized object missing that member
        /// also reads false, since bool defaults to false with or without the initializer.
        /// </summary>
        private bool _bz_ys = false;
        private string _bz_xmmc = string.Empty;
        private string _bz_ywsx = string.Empty;
        /// <summary>
        /// _dyb backs PrintTable and _dybid backs the property dybid. The two are set separately,
        /// and nothing keeps them in step.
        /// </summary>
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// Status starts at the shared DefaultValueForByte only for instances built with new;
        /// deserialization does not run this initializer.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 数据id
        /// </summary>
        [DataMember]
        public string ParentId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        /// <summary>
        /// 指标类型：大气、地面水、流域
        /// </summary>
        [DataMember]
        public string Kind
        {
            set { _type = value; }
            get { return _type; }
        }
        /// <summary>
        /// 因子名称
        /// </summary>
        [DataMember]
        public string RequirementName
        {
            set { _yqmc = value; }
            get { return _yqmc; }
        }
        /// <summary>
        /// 指标名称
        /// </summary>
        [DataMember]
        public string IndicatorName
        {
            set { _zbmc = value; }
            get { return _zbmc; }
        }
        /// <summary>
        /// 业务属性
        /// </summary>
        [DataMember]
        public string BusinessAttribute
        {
            set { _ywsx = value; }
            get { return _ywsx; }
        }
        /// <summary>
        /// 标准值
        /// </summary>
        [DataMember]
        public string StandardValue
        {
            set { _bzz = value; }
            get { return _bzz; }
        }
        /// <summary>
        /// 参考范围
        /// </summary>
        [DataMember]
        public string ReferenceRange
        {
            set { _ckfw = value; }
            get { return _ckfw; }
        }

        /// <summary>
        /// 说明
        /// </summary>
        [DataMember]
        public string Description
        {
            set { _sm = value; }
            get { return _sm; }
        }
        /// <summary>
        /// 对比指标是否一致
        /// </summary>
        [DataMember]
        public bool RemarkAccepted
        {
            // Stores the flag as given. RemarkItemName and RemarkBusinessAttribute keep their
            // values whatever this flag says.
            set { _bz_ys = value; }
            get { return _bz_ys; }
        }
        /// <summary>
        /// 对比指标名称
        /// </summary>
        [DataMember]
        public string RemarkItemName
        {
            set { _bz_xmmc = value; }
            get { return _bz_xmmc; }
        }
        /// <summary>
        /// 对比业务属性
        /// </summary>
        [DataMember]
        public string RemarkBusinessAttribute
        {
            set { _bz_ywsx = value; }
            get { return _bz_ywsx; }
        }
        /// <summary>
        /// 对应表
        /// </summary>
        [DataMember]
        public string PrintTable
        {
            set { _dyb = value; }
            get { return _dyb; }
        }
        /// <summary>
        /// 对应表id
        /// </summary>
        [DataMember]
        public string dybid
        {
            // The property keeps the lower-case name dybid, which is also its name in the
            // serialized contract.
            set { _dybid = value; }
            get { return _dybid; }
        }
        /// <summary>
        /// 单位id
        /// </summary>
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 状态，0表示正常，其他为删除
        /// </summary>
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 服务器更新时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
