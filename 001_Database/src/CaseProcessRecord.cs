/*
 * Describes one step in handling a case as a serializable data object. It holds user, data and
 * archive IDs, the object category and its ID, the illness type, a process code with start and end
 * times, a business name and ID, and a decimal quantity with its unit. It also holds the material
 * type, the registration date, person and unit with their IDs, a separate unit ID, a status byte
 * and a last-modified time. Every property maps one-to-one onto a private field with no checks, so
 * a name matching its ID or an end coming after a start holds only if callers keep it.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Serialization is opt-in: the 22 properties marked [DataMember] make up the contract under
    /// their own names, including the lowercase djrid, djdwid and last_modified.
    /// </summary>
    [DataContractAttribute]
    public class CaseProcessRecord
    {
        #region 属性集合
        /// <summary>
        /// Because the fields start at string.Empty, getters on a new object return "" rather than
        /// null; a setter can still store null.
        /// </summary>
        private string _yhid = string.Empty;//用户ID
        private string _sjid = string.Empty;//数据ID
        private string _daid = string.Empty;//档案ID
        /// <summary>
        /// The category text and its ID are two independent fields, so changing one does not update
        /// the other.
        /// </summary>
        private string _dxlb = string.Empty;//对象类别
        private string _dxlb_id = string.Empty;//对象类别ID
        private string _jblx = string.Empty;//疾病类型
        private string _lc = string.Empty;//流程
        /// <summary>
        /// Start and end times are separate fields with no ordering check, so an end earlier than
        /// the start is stored unchanged.
        /// </summary>
        private DateTime _lc_kssj = DefaultValue.DefaultValueForNullDate;//流程-开始时间
        private string _ywmc = string.Empty;//业务名称
        /// <summary>
        /// Like the other name/ID pairs here, the business name and ID are not kept in step by this
        /// class.
        /// </summary>
        private string _ywid = string.Empty;//业务ID
        /// <summary>
        /// Decimal keeps the quantity exact in base 10, so 0.1 plus 0.2 gives 0.3 without binary
        /// rounding. The unit lives in QuantityUnit, not in the number.
        /// </summary>
        private decimal _jl = DefaultValue.DefaultValueForDecimal;//数量
        private string _jl_dw = string.Empty;//数量-单位
        private string _zllx = string.Empty;//资料类型
        private DateTime _lc_jssj = DefaultValue.DefaultValueForNullDate;//流程-结束时间
        /// <summary>
        /// The registration date is independent of ProcessStartTime and ProcessEndTime; nothing
        /// compares them.
        /// </summary>
        private DateTime _djrq = DefaultValue.DefaultValueForNullDate;//登记日期
        private string _djr = string.Empty;//登记人
        private string _djrid = string.Empty;//登记人ID
        private string _djdw = string.Empty;//登记单位
        private string _djdwid = string.Empty;//登记单位ID
        /// <summary>
        /// This is separate from _djdwid, and both unit IDs are stored and serialized even when
        /// they hold the same value.
        /// </summary>
        private string _dwid = string.Empty;//单位ID
        /// <summary>
        /// A raw status byte starting at DefaultValue.DefaultValueForByte; this class defines no
        /// meaning for its values.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;//状态
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; //最后修改日期
        #endregion

        #region 构造函数
        /// <summary>
        /// 构造函数
        /// </summary>
        public CaseProcessRecord()
        {
        }
        #endregion

        #region 公共方法
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }
        /// <summary>
        /// 数据ID
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }
        /// <summary>
        /// 档案ID
        /// </summary>
        [DataMember]
        public string ArchiveId
        {
            get
            {
                return _daid;
            }
            set
            {
                _daid = value;
            }
        }
        /// <summary>
        /// 对象类别
        /// </summary>
        [DataMember]
        public string ObjectCategory
        {
            get
            {
                return _dxlb;
            }
            set
            {
                _dxlb = value;
            }
        }
        /// <summary>
        /// 对象类别ID
        /// </summary>
        [DataMember]
        public string ObjectCategoryId
        {
            get
            {
                return _dxlb_id;
            }
            set
            {
                _dxlb_id = value;
            }
        }
        /// <summary>
        /// 疾病类型
        /// </summary>
        [DataMember]
        public string IllnessType
        {
            get
            {
                return _jblx;
            }
            set
            {
                _jblx = value;
            }
        }
        /// <summary>
        /// 流程
        /// </summary>
        [DataMember]
        public string ProcessCode
        {
            get
            {
                return _lc;
            }
            set
            {
                _lc = value;
            }
        }
        /// <summary>
        /// 流程-开始时间
        /// </summary>
        [DataMember]
        public DateTime ProcessStartTime
        {
            // Returns the DefaultValue.DefaultValueForNullDate placeholder until a start time is
            // assigned.
            get
            {
                return _lc_kssj;
            }
            set
            {
                _lc_kssj = value;
            }
        }
        /// <summary>
        /// 业务名称
        /// </summary>
        [DataMember]
        public string BusinessName
        {
            get
            {
                return _ywmc;
            }
            set
            {
                _ywmc = value;
            }
        }
        /// <summary>
        /// 业务ID
        /// </summary>
        [DataMember]
        public string BusinessId
        {
            get
            {
                return _ywid;
            }
            set
            {
                _ywid = value;
            }
        }
        /// <summary>
        /// 数量
        /// </summary>
        [DataMember]
        public decimal Quantity
        {
            get
            {
                return _jl;
            }
            // Any decimal is accepted, including zero or a negative value, and no unit conversion
            // happens when the value changes.
            set
            {
                _jl = value;
            }
        }
        /// <summary>
        /// 数量-单位
        /// </summary>
        [DataMember]
        public string QuantityUnit
        {
            get
            {
                return _jl_dw;
            }
            set
            {
                _jl_dw = value;
            }
        }
        /// <summary>
        /// 资料类型
        /// </summary>
        [DataMember]
        public string MaterialType
        {
            get
            {
                return _zllx;
            }
            set
            {
                _zllx = value;
            }
        }
        /// <summary>
        /// 流程-结束时间
        /// </summary>
        [DataMember]
        public DateTime ProcessEndTime
        {
            get
            {
                return _lc_jssj;
            }
            set
            {
                _lc_jssj = value;
            }
        }
        /// <summary>
        /// 登记日期
        /// </summary>
        [DataMember]
        public DateTime RegistrationDate
        {
            get
            {
                return _djrq;
            }
            set
            {
                _djrq = value;
            }
        }
        /// <summary>
        /// 登记人
        /// </summary>
        [DataMember]
        public string Registrar
        {
            get
            {
                return _djr;
            }
            set
            {
                _djr = value;
            }
        }
        /// <summary>
        /// 登记人ID
        /// </summary>
        [DataMember]
        public string djrid
        {
            // This property keeps the lowercase name djrid, which is also its serialized member
            // name; renaming it to match the others would change the contract.
            get
            {
                return _djrid;
            }
            set
            {
                _djrid = value;
            }
        }
        /// <summary>
        /// 登记单位
        /// </summary>
        [DataMember]
        public string RegistrationUnit
        {
            get
            {
                return _djdw;
            }
            set
            {
                _djdw = value;
            }
        }
        /// <summary>
        /// 登记单位ID
        /// </summary>
        [DataMember]
        public string djdwid
        {
            // As with djrid, the lowercase name is exactly what appears on the wire.
            get
            {
                return _djdwid;
            }
            set
            {
                _djdwid = value;
            }
        }
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            // UnitId is read and written independently of RegistrationUnit and djdwid.
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte Status
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// 最后修改日期
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            // Plain assignment; saving other properties never refreshes this timestamp.
            set
            {
                _last_modified = value;
            }
        }
        #endregion
    }
}
