/*
 * Data contract for an imaging report. It holds header fields for hospital, title, exam name,
 * patient identity, department, exam site, admission and bed numbers, and execution and review
 * details, followed by the imaging description and conclusion texts and two viewing links. The
 * header matches hyjcReportJson but has no specimen category and no row list, so the whole body
 * travels in the two text fields. Every member is a string defaulting to empty, so a freshly built
 * instance serializes no nulls unless a caller assigns one.
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class yxjcReportJson
    {
        string _VisitHospital = string.Empty;
        /// <summary>
        /// 机构名称（就诊医院）
        /// </summary>
        [DataMember(Name = "jzyy")]
        public string VisitHospital { set { _VisitHospital = value; } get { return _VisitHospital; } }
        /// <summary>
        /// title and the two link members keep their property names in the JSON; every other member
        /// here is renamed by its Name argument.
        /// </summary>
        string _title = string.Empty;
        /// <summary>
        /// 标题(报告单全称)
        /// </summary>
        [DataMember]
        public string title { set { _title = value; } get { return _title; } }
        string _InstrumentName = string.Empty;
        /// <summary>
        /// 影像检查名称
        /// </summary>
        [DataMember(Name = "yqmc")]
        public string InstrumentName { set { _InstrumentName = value; } get { return _InstrumentName; } }
        /// <summary>
        /// Held as text, so leading zeros in a card number are kept exactly as supplied.
        /// </summary>
        string _CardNo = string.Empty;
        /// <summary>
        /// 卡号(唯一凭证)
        /// </summary>
        [DataMember(Name = "kh")]
        public string CardNo { set { _CardNo = value; } get { return _CardNo; } }
        string _PatientName = string.Empty;
        /// <summary>
        /// 姓名
        /// </summary>
        [DataMember(Name = "xm")]
        public string PatientName { set { _PatientName = value; } get { return _PatientName; } }
        string _Gender = string.Empty;
        /// <summary>
        /// 性别
        /// </summary>
        [DataMember(Name = "xb")]
        public string Gender { set { _Gender = value; } get { return _Gender; } }
        string _Age = string.Empty;
        /// <summary>
        /// 年龄(岁、月)
        /// </summary>
        [DataMember(Name = "nl")]
        public string Age { set { _Age = value; } get { return _Age; } }
        string _VisitDeptName = string.Empty;
        /// <summary>
        /// 就诊科室名称(检查科室名称)
        /// </summary>
        [DataMember(Name = "jzksmc")]
        public string VisitDeptName { set { _VisitDeptName = value; } get { return _VisitDeptName; } }
        string _ExamSite = string.Empty;
        /// <summary>
        /// 检查部位（检查部位名称）
        /// </summary>
        [DataMember(Name = "jcbw")]
        public string ExamSite { set { _ExamSite = value; } get { return _ExamSite; } }
        string _HospitalNo = string.Empty;
        /// <summary>
        /// 住院号(门诊号)
        /// </summary>
        [DataMember(Name = "zyh")]
        public string HospitalNo { set { _HospitalNo = value; } get { return _HospitalNo; } }
        string _BedNo = string.Empty;
        /// <summary>
        /// 床号(门诊诊室号)
        /// </summary>
        [DataMember(Name = "ch")]
        public string BedNo{ set { _BedNo = value; } get { return _BedNo; } }
        /// <summary>
        /// Times are held as strings, so whatever format the caller supplied is written out without
        /// being checked.
        /// </summary>
        string _ExecutedAt = string.Empty;
        /// <summary>
        /// 执行时间 (检查时间)
        /// </summary>
        [DataMember(Name = "zxsj")]
        public string ExecutedAt { set { _ExecutedAt = value; } get { return _ExecutedAt; } }
        string _ExecutingDoctor = string.Empty;
        /// <summary>
        /// 执行医生(检查医师)
        /// </summary>
        [DataMember(Name = "zxys")]
        public string ExecutingDoctor { set { _ExecutingDoctor = value; } get { return _ExecutingDoctor; } }
        string _ReviewDoctor = string.Empty;
        /// <summary>
        /// 审核医师
        /// </summary>
        [DataMember(Name = "shys")]
        public string ReviewDoctor{ set { _ReviewDoctor = value; } get { return _ReviewDoctor; } }
        string _ReviewTime = string.Empty;
        /// <summary>
        /// 审核时间
        /// </summary>
        [DataMember(Name = "shsj")]
        public string ReviewTime { set { _ReviewTime = value; } get { return _ReviewTime; } }
        string _ImagingEntry = string.Empty;
        /// <summary>
        /// 影像描述 (检查具体部位检查表现及测量指标)
        /// </summary>
        [DataMember(Name = "yxlr")]
        public string ImagingEntry { set { _ImagingEntry = value; } get { return _ImagingEntry; } }
        /// <summary>
        /// The conclusion is independent of the description; filling one never fills the other.
        /// </summary>
        string _ImagingResult = string.Empty;
        /// <summary>
        /// 影像结论 (主要写诊断结论)
        /// </summary>
        [DataMember(Name = "yxjl")]
        public string ImagingResult { set { _ImagingResult = value; } get { return _ImagingResult; } }
        /// <summary>
        /// The links are plain strings with no URL validation, and an unset link is written as an
        /// empty string rather than omitted.
        /// </summary>
        string _httpurl1 = string.Empty;
        /// <summary>
        /// 阅片链接（专业影像版链接）
        /// </summary>
        [DataMember]
        public string httpurl1 { set { _httpurl1 = value; } get { return _httpurl1; } }
        string _httpurl2 = string.Empty;
        /// <summary>
        /// 阅片链接 (微信影像版链接)
        /// </summary>
        [DataMember]
        public string httpurl2 { set { _httpurl2 = value; } get { return _httpurl2; } }
    }
}
