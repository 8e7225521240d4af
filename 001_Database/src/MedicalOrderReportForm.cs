/*
 * Holds one medical-order report row with its entry, printing, checking, dispatch and
 * completion-confirmation details as a serializable data object. Each property only reads or
 * writes one private field. Only the [DataMember] properties are serialized, under their exact
 * names. The timestamps do not share one type: most are DateTime, PrintTime and ReportDate are
 * strings, and OperationTime is an int. Callers must convert each one by its own type. No property
 * sets or checks another, so related values such as a flag and its person and time must all be set
 * explicitly.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
using static eroStandComm.DefaultValue;

namespace Database
{
    /// <summary>
    /// 字段定义 医嘱表
    /// </summary>
    [DataContract]
    public class MedicalOrderReportForm
    {
        /// <summary>
        /// Strings start as string.Empty, but a setter given null stores null, so the getters can
        /// return null after assignment.
        /// </summary>
        string _yhid = string.Empty;
        string _sjid = string.Empty;
        string _jzid = string.Empty;
        string _yzid = string.Empty;
        string _yzmc = string.Empty;
        string _yzdh = string.Empty;
        /// <summary>
        /// Quantity takes any int with no range check; zero or a negative value is kept as given.
        /// </summary>
        int _sl = DefaultValueForInt;
        bool _free = false;
        string _process = string.Empty;
        /// <summary>
        /// DateTime cannot be null, so an unset time is the DefaultValueForNullDate constant. Check
        /// for it by comparing with that constant.
        /// </summary>
        DateTime _yz_zxsj = DefaultValueForNullDate;
        int _xh = DefaultValueForInt;
        string _lrr = string.Empty;
        string _lrrid = string.Empty;
        DateTime _lrsj = DefaultValueForNullDate;
        string _dwid = string.Empty;
        /// <summary>
        /// Booleans start false, which is also their CLR default, so they read false after
        /// deserialization even when the member is absent.
        /// </summary>
        bool _dy = false;
        /// <summary>
        /// The print time is held as text, not DateTime. No parsing or format check happens here,
        /// and sorting or comparing it works on characters, not on time order.
        /// </summary>
        string _dy_sj = string.Empty;
        string _dy_xm = string.Empty;
        DateTime _yz_hdsj = DefaultValueForNullDate;
        string _hdr = string.Empty;
        string _hdrid = string.Empty;
        string _fhr = string.Empty;
        string _fhrid = string.Empty;
        /// <summary>
        /// IsExecutionConfirmed, ConfirmerName, ConfirmerId and ConfirmationTime are independent.
        /// Setting the flag fills none of the others, and clearing it resets none of them.
        /// </summary>
        bool _yz_zxqr = false;
        string _yz_zxqrr = string.Empty;
        string _yz_zxqrrid = string.Empty;
        DateTime _yz_zxqrsj = DefaultValueForNullDate;
        /// <summary>
        /// A byte holds only 0 to 255. The status codes listed on Status are not enforced here.
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValueForNullDate;
        string _yzfl = string.Empty;
        string _zxfl = string.Empty;
        string _tsbs = string.Empty;
        string _jcbw = string.Empty;
        string _bbfl = string.Empty;
        int _bbs = DefaultValueForInt;
        string _jybb = string.Empty;
        /// <summary>
        /// ReportDate is a string like PrintTime, so date handling is left entirely to callers.
        /// </summary>
        string _bbrq = string.Empty;
        /// <summary>
        /// OperationTime is an int, not a DateTime, so its value is stored as a number.
        /// </summary>
        int _czsj = DefaultValueForInt;
       
        /// <summary>
        /// 构造函数
        /// </summary>
        public MedicalOrderReportForm()
        {
        }
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// 上级单据ID
        /// </summary>
        [DataMember]
        public string ParentId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        /// <summary>
        /// 就诊ID
        /// </summary>
        [DataMember]
        public string VisitId
        {
            get { return _jzid; }
            set { _jzid = value; }
        }
        /// <summary>
        /// 医嘱ID
        /// </summary>
        [DataMember]
        public string OrderId
        {
            get { return _yzid; }
            set { _yzid = value; }
        }
        /// <summary>
        /// 医嘱名称
        /// </summary>
        [DataMember]
        public string OrderName
        {
            get { return _yzmc; }
            set { _yzmc = value; }
        }
        /// <summary>
        /// 医嘱单号
        /// </summary>
        [DataMember]
        public string OrderNumber
        {
            get { return _yzdh; }
            set { _yzdh = value; }
        }
        /// <summary>
        /// 数量
        /// </summary>
        [DataMember]
        public int Quantity
        {
            get { return _sl; }
            set { _sl = value; }
        }
        /// <summary>
        /// 项目费用免收
        /// </summary>
        [DataMember]
        public bool IsFree
        {
            get { return _free; }
            set { _free = value; }
        }
        /// <summary>
        /// 收费过程类型：00 未知 EC 已收费 GC 已取消
        /// </summary>
        [DataMember]
        public string process
        {
            get { return _process; }
            set { _process = value; }
        }
        /// <summary>
        /// 医嘱执行时间
        /// </summary>
        [DataMember]
        public DateTime OrderExecutionTime
        {
            get { return _yz_zxsj; }
            set { _yz_zxsj = value; }
        }
        /// <summary>
        /// 序号
        /// </summary>
        [DataMember]
        public int SequenceNumber
        {
            get { return _xh; }
            set { _xh = value; }
        }
        /// <summary>
        /// 录入人
        /// </summary>
        [DataMember]
        public string EntryPerson
        {
            get { return _lrr; }
            set { _lrr = value; }
        }
        /// <summary>
        /// 录入人ID
        /// </summary>
        [DataMember]
        public string lrrid
        {
            // The lower-case names lrrid, hdrid and fhrid are the serialized member names, so they
            // must stay spelled as written.
            get { return _lrrid; }
            set { _lrrid = value; }
        }
        /// <summary>
        /// 录入时间
        /// </summary>
        [DataMember]
        public DateTime EntryTime
        {
            get { return _lrsj; }
            set { _lrsj = value; }
        }
        /// <summary>
        /// 单位id
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// 已打印
        /// </summary>
        [DataMember]
        public bool IsPrinted
        {
            // IsPrinted is stored apart from PrintTime and PrintName. Setting one does not update
            // the others.
            get { return _dy; }
            set { _dy = value; }
        }
        /// <summary>
        /// 打印时间
        /// </summary>
        [DataMember]
        public string PrintTime
        {
            get { return _dy_sj; }
            set { _dy_sj = value; }
        }
        /// <summary>
        /// 打印姓名
        /// </summary>
        [DataMember]
        public string PrintName
        {
            get { return _dy_xm; }
            set { _dy_xm = value; }
        }
        /// <summary>
        /// 核对时间
        /// </summary>
        [DataMember]
        public DateTime OrderReceiptTime
        {
            // OrderReceiptTime is backed by the checking-time field, and its name is the
            // serialized member name.
            get { return _yz_hdsj; }
            set { _yz_hdsj = value; }
        }
        /// <summary>
        /// 核对人
        /// </summary>
        [DataMember]
        public string Receiver
        {
            get { return _hdr; }
            set { _hdr = value; }
        }
        /// <summary>
        /// 核对人ID
        /// </summary>
        [DataMember]
        public string hdrid
        {
            get { return _hdrid; }
            set { _hdrid = value; }
        }
        /// <summary>
        /// 发货人
        /// </summary>
        [DataMember]
        public string Dispatcher
        {
            get { return _fhr; }
            set { _fhr = value; }
        }
        /// <summary>
        /// 发货人ID
        /// </summary>
        [DataMember]
        public string fhrid
        {
            get { return _fhrid; }
            set { _fhrid = value; }
        }
        /// <summary>
        /// 完成确认
        /// </summary>
        [DataMember]
        public bool IsExecutionConfirmed
        {
            get { return _yz_zxqr; }
            set { _yz_zxqr = value; }
        }
        /// <summary>
        /// 完成确认人
        /// </summary>
        [DataMember]
        public string ConfirmerName
        {
            get { return _yz_zxqrr; }
            set { _yz_zxqrr = value; }
        }
        /// <summary>
        /// 完成确认人ID
        /// </summary>
        [DataMember]
        public string ConfirmerId
        {
            get { return _yz_zxqrrid; }
            set { _yz_zxqrrid = value; }
        }
        /// <summary>
        /// 完成确认时间
        /// </summary>
        [DataMember]
        public DateTime ConfirmationTime
        {
            get { return _yz_zxqrsj; }
            set { _yz_zxqrsj = value; }
        }
        /// <summary>
        /// 状态 1：正常 9：删除
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// 上传日期
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            // Nothing here refreshes last_modified when other values change, so the caller sets
            // it.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        /// <summary>
        /// 医嘱分类
        /// </summary>
        [DataMember]
        public string OrderCategory
        {
            get { return _yzfl; }
            set { _yzfl = value; }
        }
        /// <summary>
        /// 执行分类
        /// </summary>
        [DataMember]
        public string ExecutionCategory
        {
            get { return _zxfl; }
            set { _zxfl = value; }
        }
        /// <summary>
        /// 特殊标识
        /// </summary>
        [DataMember]
        public string SpecialMark
        {
            get { return _tsbs; }
            set { _tsbs = value; }
        }
        /// <summary>
        /// 检查部位
        /// </summary>
        [DataMember]
        public string ExaminationSite
        {
            get { return _jcbw; }
            set { _jcbw = value; }
        }
        /// <summary>
        /// 标本分类
        /// </summary>
        [DataMember]
        public string ReportCategory
        {
            get { return _bbfl; }
            set { _bbfl = value; }
        }
        /// <summary>
        /// 标本数
        /// </summary>
        [DataMember]
        public int ReportCount
        {
            // ReportCount accepts any int, including zero or a negative value, and is not checked
            // against ReportCategory or LabReport.
            get { return _bbs; }
            set { _bbs = value; }
        }
        /// <summary>
        /// 检验报告
        /// </summary>
        [DataMember]
        public string LabReport
        {
            get { return _jybb; }
            set { _jybb = value; }
        }
        /// <summary>
        /// 报告日期
        /// </summary>
        [DataMember]
        public string ReportDate
        {
            get { return _bbrq; }
            set { _bbrq = value; }
        }
        /// <summary>
        /// 操作时间
        /// </summary>
        [DataMember]
        public int OperationTime
        {
            get { return _czsj; }
            set { _czsj = value; }
        }

    }
}
