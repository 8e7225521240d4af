/*
 * Holds one medical-order row as a serializable data object whose properties pass straight through
 * to private fields with defaults. Only the [DataMember] properties are serialized, each under its
 * exact property name. Several members share names and types with ConsultationRecord2 (OrderId,
 * VisitId, ResultType, ExecutionTime, ReviewTime, Result, UserId, BusinessItem, SequenceNumber and
 * the two lower-case doctor IDs), so values move between the two classes by plain assignment. No
 * property depends on another.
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
    public class MedicalOrderRecord
    {
        /// <summary>
        /// Each string starts as string.Empty, but a setter that is given null stores null.
        /// </summary>
        string _key = string.Empty;
        string _sjid = string.Empty;
        string _yzid = string.Empty;
        string _jzid = string.Empty;
        /// <summary>
        /// Quantity is a plain int with no range check, so zero or a negative count is stored
        /// unchanged.
        /// </summary>
        int _sl = DefaultValueForInt;
        /// <summary>
        /// These flags start false, which is also the CLR default. They therefore read false after
        /// deserialization even when the member is absent from the input.
        /// </summary>
        bool _free = false;
        string _process = string.Empty;
        int _xh = DefaultValueForInt;
        bool _dy = false;
        string _mc = string.Empty;
        string _ywsx = string.Empty;
        string _yzfl = string.Empty;
        string _zxksmc = string.Empty;
        string _jglx = string.Empty;
        string _zxysid = string.Empty;
        /// <summary>
        /// An unset date is represented by the DefaultValueForNullDate constant, because DateTime
        /// cannot hold null. Compare against that constant when checking for "no date".
        /// </summary>
        DateTime _zxsj = DefaultValueForNullDate;
        string _shysid = string.Empty;
        DateTime _shsj = DefaultValueForNullDate;
        string _jg = string.Empty;
        string _yhid = string.Empty;
        /// <summary>
        /// This order-level execution time has its own field, separate from ExecutionTime, so each
        /// must be set on its own.
        /// </summary>
        DateTime _yz_zxsj = DefaultValueForNullDate;

        /// <summary>
        /// 构造函数
        /// </summary>
        public MedicalOrderRecord()
        {
        }

        /// <summary>
        /// 成组上传的关键列号
        /// </summary>
        [DataMember]
        public string Key
        {
            get { return _key; }
            set { _key = value; }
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
        /// 医嘱ID
        /// </summary>
        [DataMember]
        public string OrderId
        {
            get { return _yzid; }
            set { _yzid = value; }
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
            // The charge codes in the summary are documentation only. Any string is accepted, and
            // case or padding are not normalised.
            get { return _process; }
            set { _process = value; }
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
        /// 已打印
        /// </summary>
        [DataMember]
        public bool IsPrinted
        {
            get { return _dy; }
            set { _dy = value; }
        }
        /// <summary>
        /// 项目名称
        /// </summary>
        [DataMember]
        public string Name
        {
            get { return _mc; }
            set { _mc = value; }
        }
        /// <summary>
        /// 医务属性
        /// </summary>
        [DataMember]
        public string BusinessItem
        {
            get { return _ywsx; }
            set { _ywsx = value; }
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
        /// 执行科室名称
        /// </summary>
        [DataMember]
        public string ExecutingDepartmentName
        {
            get { return _zxksmc; }
            set { _zxksmc = value; }
        }
        /// <summary>
        /// 结果类型
        /// </summary>
        [DataMember]
        public string ResultType
        {
            get { return _jglx; }
            set { _jglx = value; }
        }
        /// <summary>
        /// 执行医师
        /// </summary>
        [DataMember]
        public string zxysid
        {
            // The lower-case names zxysid and shysid are the serialized member names, so renaming
            // them breaks matching with existing data.
            get { return _zxysid; }
            set { _zxysid = value; }
        }
        /// <summary>
        /// 执行时间
        /// </summary>
        [DataMember]
        public DateTime ExecutionTime
        {
            get { return _zxsj; }
            set { _zxsj = value; }
        }
        /// <summary>
        /// 审核医师
        /// </summary>
        [DataMember]
        public string shysid
        {
            get { return _shysid; }
            set { _shysid = value; }
        }
        /// <summary>
        /// 审核时间
        /// </summary>
        [DataMember]
        public DateTime ReviewTime
        {
            get { return _shsj; }
            set { _shsj = value; }
        }
        /// <summary>
        /// 结果
        /// </summary>
        [DataMember]
        public string Result
        {
            // Result is free text; no type or format check ties it to ResultType.
            get { return _jg; }
            set { _jg = value; }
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
        /// 医嘱执行时间
        /// </summary>
        [DataMember]
        public DateTime OrderExecutionTime
        {
            // Under DataContractSerializer no constructor runs, so a date member missing from the
            // input reads as DateTime.MinValue rather than DefaultValueForNullDate.
            get { return _yz_zxsj; }
            set { _yz_zxsj = value; }
        }
    }
}
