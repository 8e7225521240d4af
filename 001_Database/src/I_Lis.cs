/*
 * Holds one lab report as a single object: a flat header of patient, visit, request, sampling,
 * testing and review values, plus the list of indicator rows that belong to it. The header members
 * are the same set that ObjLis carries, and LisMx adds ObjLisMx rows, each of which repeats
 * PatientID, RegisterId and KeyValue. Strings start empty, times start at the local clock reading
 * taken when the object is built, and the row list starts as a new empty list. Every property only
 * stores and returns its field, with no checks.
 */
using System;
using System.Collections.Generic;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 检验信息主表（包含明细表）
    /// </summary>
    public class I_Lis
    {
        #region 属性
        /// <summary>
        /// PatientID, RegisterId and KeyValue also exist on each ObjLisMx row. Nothing in this
        /// class copies them down into LisMx, so code that fills the rows must set matching values
        /// itself if the rows are to be matched back to this header.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 患者ID
        /// </summary>
        private string _PatientID = string.Empty;
        public string PatientID
        {
            get { return _PatientID; }
            // The setter accepts any value, including null, which then replaces the empty-string
            // default; later readers get null back, not an empty string.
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
        /// KeyValue is a plain string with no format or uniqueness check here; two reports may hold
        /// the same value.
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
        /// SamplingTime, executionTime and ReviewerTime each take DateTime.Now when the object is
        /// created. A report whose times are never assigned still shows the moment it was built
        /// rather than an empty date, so an unset time cannot be told apart from a real one. For
        /// example, two objects created a minute apart carry defaults a minute apart.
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
        /// C# names are case-sensitive, so any reference to this property must spell executionTime
        /// with its lower-case first letter, unlike the other members.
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
        /// SamplType and SamplNo are free text taken as given; nothing here ties the sample number
        /// to KeyValue or AppNo.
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
        /// <summary>
        /// The list starts empty rather than null, so callers can add rows straight away. The
        /// getter returns the same list instance each time, so rows added through it become part of
        /// this report.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 检验指标明细
        /// </summary>
        private List<ObjLisMx> _LisMx = new List<ObjLisMx>();
        public List<ObjLisMx> LisMx
        {
            get { return _LisMx; }
            // Assigning replaces the whole list, not its contents. If null is assigned, LisMx
            // returns null and calling Add on it throws a NullReferenceException.
            set { _LisMx = value; }
        }

        #endregion
    }
}
