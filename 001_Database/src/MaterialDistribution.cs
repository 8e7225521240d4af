/*
 * Holds one material distribution record as a plain data contract. Each private field backs one
 * public property whose setter stores the value unchecked and whose getter returns it. The first
 * seven members form the same record header as the other classes in this namespace. Distribution
 * details follow: stock, recipient unit, quantity, distributor, recipient and type. The class
 * closes with UnitId, State and last_modified. Nothing here validates, derives or links members,
 * so keeping related pairs consistent is left to the code that fills the object.
 */
using System;
namespace Database
{
    /// <summary>
    /// rz_sj_wz_ff:物资发放登记表
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class MaterialDistribution
    {
        /// <summary>
        /// Creating the object with new runs the field initializers below. DataContractSerializer
        /// calls neither this constructor nor those initializers when it deserializes. Members
        /// missing from the input therefore come back null or default(T), not string.Empty or the
        /// DefaultValue members.
        /// </summary>
        public MaterialDistribution()
        { }

        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot hold null, so an unset RecordDate, DistributionDate
        /// or last_modified holds eroStandComm.DefaultValue.DefaultValueForNullDate. A missing date
        /// can only be detected by comparing against that member.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _status (exposed as status) and _zt (exposed as State) are separate members of different
        /// types. Setting one never changes the other.
        /// </summary>
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _ffid = string.Empty;
        private string _mkid = string.Empty;
        private string _kcid = string.Empty;
        /// <summary>
        /// _ff_dwid and _ff_dwmc back ff_dwid and RecipientUnitName, an ID and a name for the same
        /// unit. Each setter writes only its own field, so changing the ID leaves the old name in
        /// place until it is also assigned.
        /// </summary>
        private string _ff_dwid = string.Empty;
        private string _ff_dwmc = string.Empty;
        /// <summary>
        /// Starts at eroStandComm.DefaultValue.DefaultValueForInt. The DistributedQuantity setter
        /// accepts any int, including negative ones, without a check.
        /// </summary>
        private int _ff_sl = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _ffr_xm = string.Empty;
        private string _ffr_id = string.Empty;
        private DateTime _ffrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _grid = string.Empty;
        /// <summary>
        /// _dyb and _dybid back PrintRecord and dybid, another name/ID pair that the class stores
        /// independently of each other.
        /// </summary>
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        private string _lxdh = string.Empty;
        private string _ff_lx = string.Empty;
        /// <summary>
        /// _ff_lx_bfyy is kept whatever _ff_lx holds. Changing DistributionType never clears
        /// DistributionReason.
        /// </summary>
        private string _ff_lx_bfyy = string.Empty;
        private string _ff_bz = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// State is a byte, so it can hold any value from 0 to 255. The setter does not limit it to
        /// the codes named in its summary.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// 发放记录ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecordId
        {
            set { _rzid = value; }
            get { return _rzid; }
        }

        /// <summary>
        /// 操作员ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }

        /// <summary>
        /// 操作员
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }

        /// <summary>
        /// 日期
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime RecordDate
        {
            set { _rq = value; }
            get { return _rq; }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            // Because the properties carry DataMemberAttribute and the fields do not, property
            // names such as the lowercase status are the serialized member names. Renaming one
            // changes the data contract that callers exchange.
            set { _status = value; }
            get { return _status; }
        }

        /// <summary>
        /// 发放记录备注
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecordRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }

        /// <summary>
        /// 用户ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AccountId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 发放ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DistributionId
        {
            set { _ffid = value; }
            get { return _ffid; }
        }
        /// <summary>
        /// 模块ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ModuleId
        {
            set { _mkid = value; }
            get { return _mkid; }
        }
        /// <summary>
        /// 库存ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string StockId
        {
            set { _kcid = value; }
            get { return _kcid; }
        }
        /// <summary>
        /// 发放单位ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ff_dwid
        {
            set { _ff_dwid = value; }
            get { return _ff_dwid; }
        }
        /// <summary>
        /// 发放单位
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecipientUnitName
        {
            set { _ff_dwmc = value; }
            get { return _ff_dwmc; }
        }
        /// <summary>
        /// 发放数量
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DistributedQuantity
        {
            set { _ff_sl = value; }
            get { return _ff_sl; }
        }
        /// <summary>
        /// 发放人
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DistributorName
        {
            set { _ffr_xm = value; }
            get { return _ffr_xm; }
        }
        /// <summary>
        /// 发放人id
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DistributorId
        {
            set { _ffr_id = value; }
            get { return _ffr_id; }
        }
        /// <summary>
        /// 发放日期
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime DistributionDate
        {
            set { _ffrq = value; }
            get { return _ffrq; }
        }
        /// <summary>
        /// 接收人ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecipientId
        {
            set { _grid = value; }
            get { return _grid; }
        }
        /// <summary>
        /// 接收对象
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PrintRecord
        {
            set { _dyb = value; }
            get { return _dyb; }
        }
        /// <summary>
        /// 接收对象Id
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string dybid
        {
            set { _dybid = value; }
            get { return _dybid; }
        }
        /// <summary>
        /// 联系电话
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ContactPhone
        {
            set { _lxdh = value; }
            get { return _lxdh; }
        }
        /// <summary>
        /// 发放类型
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DistributionType
        {
            set { _ff_lx = value; }
            get { return _ff_lx; }
        }
        /// <summary>
        /// 不发放原因
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DistributionReason
        {
            set { _ff_lx_bfyy = value; }
            get { return _ff_lx_bfyy; }
        }
        /// <summary>
        /// 备注
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DistributionRemark
        {
            set { _ff_bz = value; }
            get { return _ff_bz; }
        }
        /// <summary>
        /// 单位ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 状态 0 正常 1已删除
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 修改时间
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime last_modified
        {
            // The setter only stores the value. Changing any other property never refreshes
            // last_modified, so it moves only when assigned directly.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
    }
}
