/*
 * Holds one lab-result row as a plain serializable data object. Each value sits in a private field
 * with a starting default, and each public property only reads or writes its own field, with no
 * checks, conversions or side effects. Only the properties carry [DataMember], so a data contract
 * serializer writes them under their exact property names and never writes the backing fields. No
 * property depends on another, so callers may fill them in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
using static eroStandComm.DefaultValue;

namespace Database
{
    /// <summary>
    /// 字段定义 化验结果
    /// </summary>
    [DataContract]
    public class ConsultationRecord2
    {
        /// <summary>
        /// Strings start as string.Empty, so a freshly constructed object returns no nulls. The
        /// setters still store whatever they are given, so a null assigned later comes back as
        /// null.
        /// </summary>
        string _yhid = string.Empty;
        string _hyid = string.Empty;
        string _yzid = string.Empty;
        string _jzid = string.Empty;
        string _zxysid = string.Empty;
        string _zxys = string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset time is the
        /// DefaultValueForNullDate constant from eroStandComm. Test for "no time" by comparing with
        /// that same constant, not with null or a literal date.
        /// </summary>
        DateTime _zxsj = DefaultValueForNullDate;
        string _shysid = string.Empty;
        string _shys = string.Empty;
        DateTime _shsj = DefaultValueForNullDate;
        string _hyjg = string.Empty;
        string _jglx = string.Empty;
        string _dwid = string.Empty;
        /// <summary>
        /// A byte holds only 0 to 255. The status codes listed on Status are documentation only;
        /// this class accepts any byte.
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValueForNullDate;
        string _xmmc = string.Empty;
        string _ywsx = string.Empty;
        string _jg = string.Empty;
        string _pj = string.Empty;
        string _dw = string.Empty;
        string _ckbz = string.Empty;
        /// <summary>
        /// Field initializers run as part of the constructor. DataContractSerializer builds objects
        /// without running constructors, so after it deserializes, a member absent from the input
        /// keeps the CLR default (null, 0 or DateTime.MinValue) rather than the values declared
        /// here.
        /// </summary>
        int _xh = DefaultValueForInt;
        
        /// <summary>
        /// 构造函数
        /// </summary>
        public ConsultationRecord2()
        {
        }
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            // With no Name given on [DataMember], the property name is the serialized member name.
            // Renaming UserId or any other property here changes the contract, and peers that
            // expect the old name stop matching it.
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// 化验ID
        /// </summary>
        [DataMember]
        public string ConsultationId
        {
            get { return _hyid; }
            set { _hyid = value; }
        }
        /// <summary>
        /// 医嘱ID
        /// </summary>
        [DataMember]
        public string OrderId
        {
            // OrderId and VisitId have the same names and string type as the members in
            // MedicalOrderRecord, so values can be copied between the two classes without
            // conversion.
            get { return _yzid; }
            set { _yzid = value; }
        }/// <summary>
        /// 就诊ID
        /// </summary>
        [DataMember]
        public string VisitId
        {
            get { return _jzid; }
            set { _jzid = value; }
        }
        /// <summary>
        /// 执行医生ID
        /// </summary>
        [DataMember]
        public string zxysid
        {
            // The lower-case property name is itself the serialized member name, so it must stay
            // spelled exactly as written to keep matching existing data.
            get { return _zxysid; }
            set { _zxysid = value; }
        }
        /// <summary>
        /// 执行医生名称
        /// </summary>
        [DataMember]
        public string ExecutingDoctorName
        {
            get { return _zxys; }
            set { _zxys = value; }
        }
        /// <summary>
        /// 执行时间
        /// </summary>
        [DataMember]
        public DateTime ExecutionTime
        {
            // ExecutionTime and ReviewTime are independent. Setting one never fills or checks the
            // other, so a review time earlier than the execution time is stored as given.
            get { return _zxsj; }
            set { _zxsj = value; }
        }
        /// <summary>
        /// 审核医生ID
        /// </summary>
        [DataMember]
        public string shysid
        {
            get { return _shysid; }
            set { _shysid = value; }
        }
        /// <summary>
        /// 审核医生
        /// </summary>
        [DataMember]
        public string ReviewerName
        {
            get { return _shys; }
            set { _shys = value; }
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
        /// 化验结果
        /// </summary>
        [DataMember]
        public string ConsultationOutcome
        {
            // ConsultationOutcome and Result are backed by separate fields, so setting one leaves
            // the other unchanged.
            get { return _hyjg; }
            set { _hyjg = value; }
        }
        /// <summary>
        /// 分析项目类型ID： XE XP XZ YB LS
        /// </summary>
        [DataMember]
        public string ResultType
        {
            // The codes listed in the summary are not validated. Any string is kept as is,
            // including one outside that list, an empty string, or a different letter case.
            get { return _jglx; }
            set { _jglx = value; }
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
            // Nothing in this class refreshes last_modified when another property changes, so
            // callers must set it themselves.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        /// <summary>
        /// 项目名称
        /// </summary>
        [DataMember]
        public string ItemName
        {
            get { return _xmmc; }
            set { _xmmc = value; }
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
        /// 结果
        /// </summary>
        [DataMember]
        public string Result
        {
            get { return _jg; }
            set { _jg = value; }
        }
        /// <summary>
        /// 评价码
        /// </summary>
        [DataMember]
        public string Evaluation
        {
            get { return _pj; }
            set { _pj = value; }
        }
        /// <summary>
        /// 单位
        /// </summary>
        [DataMember]
        public string Unit
        {
            get { return _dw; }
            set { _dw = value; }
        }
        /// <summary>
        /// 参考标准
        /// </summary>
        [DataMember]
        public string ReferenceNote
        {
            get { return _ckbz; }
            set { _ckbz = value; }
        }
        /// <summary>
        /// 序号
        /// </summary>
        [DataMember]
        public int SequenceNumber
        {
            // SequenceNumber accepts any int, including zero and negative values. The class never
            // assigns or renumbers it.
            get { return _xh; }
            set { _xh = value; }
        }


    }
}
