/*
 * Holds two flat records: a lab report header (ObjLis) and a single indicator row (ObjLisMx).
 * ObjLis has the same header members as I_Lis but no row list. Rows are linked to a header only by
 * their matching PatientID, RegisterId and KeyValue values, not by being held inside it. Strings
 * start empty, ints at 0 and times at the construction moment. Every property stores what it is
 * given without checks.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 检验信息主表
    /// </summary>
    public class ObjLis
    {
        #region 属性

        /// <summary>
        /// ObjLis holds no rows itself. To gather a report's indicators, ObjLisMx rows must be
        /// matched on PatientID, RegisterId and KeyValue.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 患者ID
        /// </summary>
        private string _PatientID = string.Empty;
        public string PatientID
        {
            get { return _PatientID; }
            set { _PatientID = value; }
        }

        [DataMember]
        /// <summary>
        /// 本次挂号ID
        /// </summary>
        private string _RegisterId = string.Empty;
        public string RegisterId
        {
            get { return _RegisterId; }
            set { _RegisterId = value; }
        }

        /// <summary>
        /// KeyValue is one of the three values rows use to find this header. Leaving it empty makes
        /// every row with an empty KeyValue appear to match on that member.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 标本ID
        /// </summary>
        private string _KeyValue = string.Empty;
        public string KeyValue
        {
            get { return _KeyValue; }
            set { _KeyValue = value; }
        }

        [DataMember]
        /// <summary>
        /// 检验申请单号
        /// </summary>
        private string _AppNo = string.Empty;
        public string AppNo
        {
            get { return _AppNo; }
            set { _AppNo = value; }
        }

        [DataMember]
        /// <summary>
        /// 检验号
        /// </summary>
        private string _Number = string.Empty;
        public string Number
        {
            get { return _Number; }
            set { _Number = value; }
        }

        [DataMember]
        /// <summary>
        /// 送检科室
        /// </summary>
        private string _AppDepartmentsName = string.Empty;
        public string AppDepartmentsName
        {
            get { return _AppDepartmentsName; }
            set { _AppDepartmentsName = value; }
        }

        [DataMember]
        /// <summary>
        /// 化验项目
        /// </summary>
        private string _InspectionItems = string.Empty;
        public string InspectionItems
        {
            get { return _InspectionItems; }
            set { _InspectionItems = value; }
        }

        [DataMember]
        /// <summary>
        /// 化验采样医生
        /// </summary>
        private string _Sampler = string.Empty;
        public string Sampler
        {
            get { return _Sampler; }
            set { _Sampler = value; }
        }

        /// <summary>
        /// SamplingTime, executionTime and ReviewerTime call DateTime.Now when the object is built.
        /// A header whose times were never set shows its creation moment, so unset and real times
        /// look alike.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 化验采样时间
        /// </summary>
        private DateTime _SamplingTime = DateTime.Now;
        public DateTime SamplingTime
        {
            get { return _SamplingTime; }
            set { _SamplingTime = value; }
        }

        [DataMember]
        /// <summary>
        /// 检验人
        /// </summary>
        private string _Executor = string.Empty;
        public string Executor
        {
            get { return _Executor; }
            set { _Executor = value; }
        }

        [DataMember]
        /// <summary>
        /// 检验时间
        /// </summary>
        private DateTime _executionTime = DateTime.Now;
        /// <summary>
        /// C# is case-sensitive, so references to this property must keep the lower-case first
        /// letter of executionTime.
        /// </summary>
        public DateTime executionTime
        {
            get { return _executionTime; }
            set { _executionTime = value; }
        }

        [DataMember]
        /// <summary>
        /// 审核人
        /// </summary>
        private string _Reviewer = string.Empty;
        public string Reviewer
        {
            get { return _Reviewer; }
            set { _Reviewer = value; }
        }

        [DataMember]
        /// <summary>
        /// 审核时间
        /// </summary>
        private DateTime _ReviewerTime = DateTime.Now;
        public DateTime ReviewerTime
        {
            get { return _ReviewerTime; }
            set { _ReviewerTime = value; }
        }

        [DataMember]
        /// <summary>
        /// 仪器名称
        /// </summary>
        private string _InstrumentName = string.Empty;
        public string InstrumentName
        {
            get { return _InstrumentName; }
            set { _InstrumentName = value; }
        }
        
        /// <summary>
        /// SamplType and SamplNo are free text taken as supplied; no format is enforced.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 标本类型
        /// </summary>
        private string _SamplType = string.Empty;
        public string SamplType
        {
            get { return _SamplType; }
            set { _SamplType = value; }
        }

        [DataMember]
        /// <summary>
        /// 采样编号
        /// </summary>
        private string _SamplNo = string.Empty;
        public string SamplNo
        {
            get { return _SamplNo; }
            set { _SamplNo = value; }
        }

        [DataMember]
        /// <summary>
        /// 住院病区
        /// </summary>
        private string _InpatientArea = string.Empty;
        public string InpatientArea
        {
            get { return _InpatientArea; }
            set { _InpatientArea = value; }
        }
        #endregion
    }
    /// <summary>
    /// 检验指标明细表
    /// </summary>
    public class ObjLisMx
    {
        #region 属性
        /// <summary>
        /// Each ObjLisMx row repeats the header keys PatientID, RegisterId and KeyValue. A row
        /// matches a header only when all three agree, and nothing here checks that a matching
        /// header exists.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 患者ID
        /// </summary>
        private string _PatientID = string.Empty;
        public string PatientID
        {
            get { return _PatientID; }
            set { _PatientID = value; }
        }

        [DataMember]
        /// <summary>
        /// 本次挂号ID
        /// </summary>
        private string _RegisterId = string.Empty;
        public string RegisterId
        {
            get { return _RegisterId; }
            set { _RegisterId = value; }
        }

        [DataMember]
        /// <summary>
        /// 标本ID
        /// </summary>
        private string _KeyValue = string.Empty;
        public string KeyValue
        {
            get { return _KeyValue; }
            set { _KeyValue = value; }
        }

        /// <summary>
        /// MxID is not generated or checked for uniqueness here. New rows start with an empty MxID,
        /// so rows that are never assigned one all share the same empty value.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 唯一标识
        /// </summary>
        private string _MxID = string.Empty;
        public string MxID
        {
            get { return _MxID; }
            set { _MxID = value; }
        }
        
        [DataMember]
        /// <summary>
        /// 指标名称
        /// </summary>
        private string _IndicatorName = string.Empty;
        public string IndicatorName
        {
            get { return _IndicatorName; }
            set { _IndicatorName = value; }
        }

        /// <summary>
        /// IndicatorCode and IndicataorCode are two separate members with near-identical names.
        /// Going by their comments, IndicatorCode holds the English name and IndicataorCode holds
        /// the code. Setting one leaves the other untouched, so code that maps rows by name must
        /// use the exact spelling.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 指标英文名称
        /// </summary>
        private string _IndicatorCode = string.Empty;
        public string IndicatorCode
        {
            get { return _IndicatorCode; }
            set { _IndicatorCode = value; }
        }
        [DataMember]
        /// <summary>
        /// 指标代码
        /// </summary>
        private string _IndicataorCode = string.Empty;
        public string IndicataorCode
        {
            get { return _IndicataorCode; }
            set { _IndicataorCode = value; }
        }
        /// <summary>
        /// Result is a string, so a value such as "&lt;0.5" or a text result is kept exactly as
        /// written. Nothing here parses it as a number or compares it with Standard.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 检验结果
        /// </summary>
        private string _Result = string.Empty;
        public string Result
        {
            get { return _Result; }
            set { _Result = value; }
        }
        [DataMember]
        /// <summary>
        /// 单位
        /// </summary>
        private string _Unit = string.Empty;
        public string Unit
        {
            get { return _Unit; }
            set { _Unit = value; }
        }
        /// <summary>
        /// Evaluate stores the flag text as given. It is not checked against the codes in its
        /// comment, and it starts as an empty string, so a row that was never flagged reads as
        /// empty.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 超标识，H :高（上超） L:低（下超） H> 小于检测限度的上超 L< 小于检测限度的下超 A :异常 P :阳性 N :阴性
        /// </summary>
        private string _Evaluate = string.Empty;
        public string Evaluate
        {
            get { return _Evaluate; }
            set { _Evaluate = value; }
        }
        /// <summary>
        /// Standard is a free-text range. No bounds are extracted from it, and Evaluate is not
        /// derived from it.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 指标参考范围
        /// </summary>
        private string _Standard = string.Empty;
        public string Standard
        {
            get { return _Standard; }
            set { _Standard = value; }
        }

        /// <summary>
        /// No starts at 0, and nothing here sorts rows by it. Rows left at the default all tie, and
        /// their order then depends on whoever reads them.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 排序
        /// </summary>
        private int _No = 0;
        public int No
        {
            get { return _No; }
            set { _No = value; }
        }
        #endregion
    }
}
