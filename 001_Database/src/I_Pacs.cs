/*
 * Holds one imaging or pathology report: a header with patient, visit, request, examination site,
 * findings, conclusion and review values, plus a list of ObjPacsImage attachments. The header
 * members match those of ObjPacs, and Imgs adds the attachments, each of which repeats PatientID,
 * RegisterId, KeyValue and AppNo. Strings default to empty, the site code to 0, the file flag to
 * false, times to the construction moment and the list to a new empty list. The properties store
 * what they are given and derive nothing from one another.
 */
using System;
using System.Collections.Generic;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 病理（检验影像）主表（包含附件表）
    /// </summary>
    public class I_Pacs
    {
        #region 主表属性
        /// <summary>
        /// The four key members PatientID, RegisterId, KeyValue and AppNo are also present on each
        /// ObjPacsImage. This class does not push them into Imgs, so whoever adds attachments must
        /// set matching values on each one.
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
        /// <summary>
        /// Number shares its name with the members in I_Lis and I_Pre. Its meaning follows the
        /// comment on each class, so code that maps between classes by name should check that the
        /// meanings match.
        /// </summary>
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
        /// 影像项目
        /// </summary>
        private string _InspectionItems = string.Empty;
        public string InspectionItems
        {
            get { return _InspectionItems; }
            set { _InspectionItems = value; }
        }

        [DataMember]
        /// <summary>
        /// 检查部位
        /// </summary>
        private string _ExaminationSite = string.Empty;
        public string ExaminationSite
        {
            get { return _ExaminationSite; }
            set { _ExaminationSite = value; }
        }
        /// <summary>
        /// ExaminationSiteNo is an int stored beside the text ExaminationSite. Nothing here derives
        /// one from the other, so changing the site text leaves the code unchanged, and the reverse
        /// is also true. An untouched report has a code of 0 with an empty site name.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 检查部位代码
        /// </summary>
        private int _ExaminationSiteNo = 0;
        public int ExaminationSiteNo
        {
            get { return _ExaminationSiteNo; }
            set { _ExaminationSiteNo = value; }
        }
        /// <summary>
        /// Inspector packs four values into one string, separated by a vertical bar in the order
        /// given in its comment. This class neither builds nor splits that string. A reader that
        /// splits on the bar should expect four parts only when the writer followed that layout;
        /// the empty default yields a single empty part.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 检查者（姓名|ID|性别|年龄）
        /// </summary>
        private string _Inspector = string.Empty;
        public string Inspector
        {
            get { return _Inspector; }
            set { _Inspector = value; }
        }

        /// <summary>
        /// InspectionTime and ReviewerTime take DateTime.Now at construction. A report whose times
        /// were never set therefore shows its creation moment, not a blank value.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 检查日期/检查时间
        /// </summary>
        private DateTime _InspectionTime = DateTime.Now;
        public DateTime InspectionTime
        {
            get { return _InspectionTime; }
            set { _InspectionTime = value; }
        }

        /// <summary>
        /// ImagingFindings and ImagingConclusion are separate free-text values; nothing here
        /// requires either one to be filled before review.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 影像所见
        /// </summary>
        private string _ImagingFindings = string.Empty;
        public string ImagingFindings
        {
            get { return _ImagingFindings; }
            set { _ImagingFindings = value; }
        }

        [DataMember]
        /// <summary>
        /// 影像结论
        /// </summary>
        private string _ImagingConclusion = string.Empty;
        public string ImagingConclusion
        {
            get { return _ImagingConclusion; }
            set { _ImagingConclusion = value; }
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
        /// ImagingFiles is independent of Imgs. It starts false and is not updated when entries are
        /// added, so a report holding two images in Imgs still reads false until a caller sets the
        /// flag. Clearing Imgs likewise leaves a true flag unchanged.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 有无影像文件
        /// </summary>
        private bool _ImagingFiles = false;
        public bool ImagingFiles
        {
            get { return _ImagingFiles; }
            set { _ImagingFiles = value; }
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

        #region 图像信息

        /// <summary>
        /// Imgs starts as an empty list, and its getter hands out the same instance each time, so
        /// attachments added through it stay with this report.
        /// </summary>
        [DataMember]
        /// <summary>
        ///图像文件及检查附件类型信息
        /// </summary>
        private List<ObjPacsImage> _Imgs = new List<ObjPacsImage>();
        public List<ObjPacsImage> Imgs
        {
            get { return _Imgs; }
            // Assigning replaces the list object itself. Once null is assigned, reading Imgs
            // returns null and adding through it throws.
            set { _Imgs = value; }
        }
        #endregion
    }
}
