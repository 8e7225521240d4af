/*
 * Carries one stock issue order header as a data contract: one private field per public property,
 * with setters that store values unchecked. After the shared seven-member record header, fields
 * are grouped by stage. First comes what left the store (material, supplier, manufacturer, batch,
 * quantity and unit) and how and when it was issued. Next come the sending unit, the handler and
 * the store keeper. Last come the receiving unit and receiver, with the receive flag, date, status
 * and note. No member is derived from another, so keeping each stage's fields in step is up to the
 * code that fills the object.
 */
using System;

namespace Database
{
    /// <summary>
    /// rz_sj_wz_ckd:库房出库单头表
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class MaterialIssueOrder
    {
        /// <summary>
        /// Creating the object with new runs the initializers below, so a fresh order reads as not
        /// received and has empty strings. DataContractSerializer skips both the constructor and
        /// the initializers, leaving absent members null, false or default(T).
        /// </summary>
        public MaterialIssueOrder()
        { }

        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so each of the five dates here starts at
        /// DefaultValueForNullDate: RecordDate, IssueDate, SourceDate, ReceiveDate and
        /// last_modified. An unassigned date is told apart only by comparing against that member.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        /// <summary>
        /// _lzid and _lzm back IssueId and IssueName as two separate values. Neither is generated
        /// or looked up from the other.
        /// </summary>
        private string _lzid = string.Empty;
        private string _lzm = string.Empty;
        private string _mkid = string.Empty;
        /// <summary>
        /// _wzid and _wzmc back MaterialId and MaterialName. Changing the ID does not refresh the
        /// name, so both must be assigned together to stay matched.
        /// </summary>
        private string _wzid = string.Empty;
        private string _wzmc = string.Empty;
        private string _gys = string.Empty;
        private string _scc = string.Empty;
        private string _pch = string.Empty;
        /// <summary>
        /// IssueQuantity is a plain int with no range check, and Unit is a separate string. A
        /// quantity therefore carries no unit unless Unit is also set.
        /// </summary>
        private int _lzsl = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _unit = string.Empty;
        private string _lzlx = string.Empty;
        /// <summary>
        /// _lzfs keeps the issue method as free text. The setter does not check it against the
        /// three methods listed on IssueMethod.
        /// </summary>
        private string _lzfs = string.Empty;
        private DateTime _lzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// dc_dwid holds the sending unit's ID and SourceUnitName its name. Setting one leaves the
        /// other unchanged.
        /// </summary>
        private string _dc_dwid = string.Empty;
        private string _dc_dwmc = string.Empty;
        private DateTime _dc_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _dc_sm = string.Empty;
        /// <summary>
        /// Handler and Keeper each come as a name plus an ID (jbrid, KeeperId). The class never
        /// derives a name from its ID, so a changed ID needs its name reassigned as well.
        /// </summary>
        private string _jbr = string.Empty;
        private string _jbrid = string.Empty;
        private string _kg = string.Empty;
        private string _kgid = string.Empty;
        /// <summary>
        /// The receiving side mirrors the sending side: js_dwid with ReceiverUnitName, and Receiver
        /// with jsrid. These are all independent strings.
        /// </summary>
        private string _js_dwid = string.Empty;
        private string _js_dwmc = string.Empty;
        private string _jsr = string.Empty;
        private string _jsrid = string.Empty;
        /// <summary>
        /// IsReceived, ReceiveDate, js_status and ReceiveRemark are set independently. Setting
        /// IsReceived to true does not stamp a date or a status, and clearing it does not reset
        /// them.
        /// </summary>
        private bool _js = false;
        private DateTime _js_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _js_status = string.Empty;
        private string _js_sm = string.Empty;
        /// <summary>
        /// State is a byte holding 0 to 255. The setter does not limit it to the two codes in its
        /// summary, and it is unrelated to the string status.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// 出库记录ID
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
            set { _status = value; }
            get { return _status; }
        }

        /// <summary>
        /// 出库记录备注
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
        /// 流转ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string IssueId
        {
            set { _lzid = value; }
            get { return _lzid; }
        }
        /// <summary>
        /// 流转码
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string IssueName
        {
            set { _lzm = value; }
            get { return _lzm; }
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
        /// 物资ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MaterialId
        {
            set { _wzid = value; }
            get { return _wzid; }
        }
        /// <summary>
        /// 物资名称
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MaterialName
        {
            set { _wzmc = value; }
            get { return _wzmc; }
        }
        /// <summary>
        /// 供应商
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Supplier
        {
            set { _gys = value; }
            get { return _gys; }
        }
        /// <summary>
        /// 生产厂家
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Manufacturer
        {
            set { _scc = value; }
            get { return _scc; }
        }
        /// <summary>
        /// 批次号
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BatchNo
        {
            set { _pch = value; }
            get { return _pch; }
        }
        /// <summary>
        /// 出库数量
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int IssueQuantity
        {
            set { _lzsl = value; }
            get { return _lzsl; }
        }
        /// <summary>
        /// 出库数量单位
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Unit
        {
            set { _unit = value; }
            get { return _unit; }
        }
        /// <summary>
        /// 出库类型
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string IssueType
        {
            set { _lzlx = value; }
            get { return _lzlx; }
        }
        /// <summary>
        /// 出货方式 扫码出库、导入出库、手工出库
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string IssueMethod
        {
            set { _lzfs = value; }
            get { return _lzfs; }
        }
        /// <summary>
        /// 流转日期
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime IssueDate
        {
            set { _lzrq = value; }
            get { return _lzrq; }
        }
        /// <summary>
        /// 调出单位ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string dc_dwid
        {
            // The serialized member name is the property name, so lowercase names such as dc_dwid,
            // jbrid, js_dwid, jsrid and js_status are part of the contract. Renaming any of them
            // changes what callers send and receive.
            set { _dc_dwid = value; }
            get { return _dc_dwid; }
        }
        /// <summary>
        /// 调出单位
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SourceUnitName
        {
            set { _dc_dwmc = value; }
            get { return _dc_dwmc; }
        }
        /// <summary>
        /// 调出日期
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime SourceDate
        {
            set { _dc_rq = value; }
            get { return _dc_rq; }
        }
        /// <summary>
        /// 调出说明
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SourceRemark
        {
            set { _dc_sm = value; }
            get { return _dc_sm; }
        }
        /// <summary>
        /// 经办人
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Handler
        {
            set { _jbr = value; }
            get { return _jbr; }
        }
        /// <summary>
        /// 经办人ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string jbrid
        {
            set { _jbrid = value; }
            get { return _jbrid; }
        }
        /// <summary>
        /// 库管
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Keeper
        {
            set { _kg = value; }
            get { return _kg; }
        }
        /// <summary>
        /// 库管人ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string KeeperId
        {
            set { _kgid = value; }
            get { return _kgid; }
        }
        /// <summary>
        /// 接收单位ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string js_dwid
        {
            set { _js_dwid = value; }
            get { return _js_dwid; }
        }
        /// <summary>
        /// 接收单位
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReceiverUnitName
        {
            set { _js_dwmc = value; }
            get { return _js_dwmc; }
        }
        /// <summary>
        /// 接收人
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Receiver
        {
            set { _jsr = value; }
            get { return _jsr; }
        }
        /// <summary>
        /// 接收人ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string jsrid
        {
            set { _jsrid = value; }
            get { return _jsrid; }
        }
        /// <summary>
        /// 是否接收
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsReceived
        {
            set { _js = value; }
            get { return _js; }
        }
        /// <summary>
        /// 接收日期
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime ReceiveDate
        {
            set { _js_rq = value; }
            get { return _js_rq; }
        }
        /// <summary>
        /// 接收状态
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string js_status
        {
            set { _js_status = value; }
            get { return _js_status; }
        }
        /// <summary>
        /// 接收说明
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReceiveRemark
        {
            set { _js_sm = value; }
            get { return _js_sm; }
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
        /// 单位ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 修改时间
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime last_modified
        {
            // Assigning other properties never updates last_modified; it changes only when set
            // directly.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
    }
}
