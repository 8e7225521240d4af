/*
 * Holds one GroupRecord row as a WCF data contract. Each public property reads and writes one
 * private field with no checks or derived values. Strings start empty, while dates, the byte
 * status and the int counts start from shared eroStandComm.DefaultValue members. Creation, update
 * and deletion each have their own operator ID, operator name and date, and callers set each of
 * these separately.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No DataMember gives an Order, so DataContractSerializer writes these members alphabetically,
    /// not in declaration order. On deserialization it skips constructors and field initializers,
    /// so a string missing from the payload comes back null, not empty.
    /// </summary>
    [DataContract]
    public class GroupRecord
    {
        private string _yhid = string.Empty; //用户ID
        /// <summary>
        /// Only properties carry DataMember, so the property name is the serialized member name;
        /// renaming a property changes the contract while renaming its field does not.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            // Setters store whatever they receive, null included; the empty-string start value
            // holds only until the first assignment.
            set { _yhid = value; }
        }
        private string _sjid = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        private string _mc = string.Empty;//名称
        [DataMember]
        public string GroupName
        {
            get { return _mc; }
            set { _mc = value; }
        }
        private string _bh = string.Empty;//编号
        [DataMember]
        public string GroupCode
        {
            get { return _bh; }
            set { _bh = value; }
        }
        private string _fzr = string.Empty;//负责人
        [DataMember]
        public string Leader
        {
            get { return _fzr; }
            set { _fzr = value; }
        }
        private string _lxdh = string.Empty;//联系电话
        [DataMember]
        public string ContactPhone
        {
            get { return _lxdh; }
            set { _lxdh = value; }
        }
        /// <summary>
        /// DateTime cannot be null, so an unset date is the shared DefaultValueForNullDate value;
        /// code testing for a missing date must compare against that same value.
        /// </summary>
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;//创建日期
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value; }
        }
        private string _cjczyid = string.Empty;//创建操作员ID
        [DataMember]
        public string CreatedById
        {
            get { return _cjczyid; }
            set { _cjczyid = value; }
        }
        private string _cjczyxm = string.Empty;//创建操作员姓名
        [DataMember]
        public string CreatedByName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }
        /// <summary>
        /// A byte holds only 0 through 255; its start value comes from DefaultValueForByte.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;//状态
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        private string _scczyid = string.Empty;//删除操作员ID
        [DataMember]
        public string DeletedById
        {
            get { return _scczyid; }
            set { _scczyid = value; }
        }
        private string _scczyxm = string.Empty;//删除操作员姓名
        [DataMember]
        public string DeletedByName
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;//删除日期
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _scrq; }
            set { _scrq = value; }
        }
        private string _dwid = string.Empty;//单位ID
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        private string _gxczyid = string.Empty;//更新操作员ID
        [DataMember]
        public string UpdatedById
        {
            get { return _gxczyid; }
            set { _gxczyid = value; }
        }
        private string _gxczyxm = string.Empty;//更新操作员姓名
        [DataMember]
        public string UpdatedByName
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
        }
        private DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;//更新日期
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _gxrq; }
            set { _gxrq = value; }
        }
        private string _dqid = string.Empty;//地区ID
        [DataMember]
        public string RegionId
        {
            get { return _dqid; }
            set { _dqid = value; }
        }
        private string _dqmc = string.Empty;//地区名称
        [DataMember]
        public string RegionName
        {
            get { return _dqmc; }
            set { _dqmc = value; }
        }
        private string _ttlb = string.Empty;//团体类型
        [DataMember]
        public string GroupCategory
        {
            get { return _ttlb; }
            set { _ttlb = value; }
        }
        /// <summary>
        /// These three counts are separate ints starting from DefaultValueForInt; nothing keeps
        /// them non-negative or consistent with one another.
        /// </summary>
        private int _jdrs = eroStandComm.DefaultValue.DefaultValueForInt;//鉴定人数
        [DataMember]
        public int AssessedCount
        {
            get { return _jdrs; }
            set { _jdrs = value; }
        }
        private int _jcrs = eroStandComm.DefaultValue.DefaultValueForInt;//检查人数
        [DataMember]
        public int ExaminedCount
        {
            get { return _jcrs; }
            set { _jcrs = value; }
        }
        private int _hbrs = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int RecordedCount
        {
            get { return _hbrs; }
            set { _hbrs = value; }
        }
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;//最后修改日期
        /// <summary>
        /// The lowercase property name is also the wire name, so payloads must spell it
        /// last_modified exactly.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        private DateTime _bbh = eroStandComm.DefaultValue.DefaultValueForNullDate;//版本号
        /// <summary>
        /// The value is a DateTime, so any version comparison is a date comparison.
        /// </summary>
        [DataMember]
        public DateTime VersionDate
        {
            get { return _bbh; }
            set { _bbh = value; }
        }
        private DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;//预约日期
        /// <summary>
        /// Backed by _yyrq; only the property name OperationDate appears in serialized data.
        /// </summary>
        [DataMember]
        public DateTime OperationDate
        {
            get { return _yyrq; }
            set { _yyrq = value; }
        }
        private string _ly = string.Empty;//来源
        [DataMember]
        public string Source
        {
            get { return _ly; }
            set { _ly = value; }
        }
    }
}
