/*
 * Holds two flat records: an imaging or pathology report header (ObjPacs) and a single attachment
 * (ObjPacsImage). ObjPacs has the same header members as I_Pacs but no image list. Attachments
 * link back to a header only through the matching values of PatientID, RegisterId, KeyValue and
 * AppNo. Defaults are empty strings, 0, false and the construction time, and no property checks
 * its input.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 病理（检验影像）主表
    /// </summary>
    public class ObjPacs
    {
        #region 属性
        /// <summary>
        /// ObjPacs carries no attachments. An ObjPacsImage belongs to it only when the four key
        /// members hold the same values on both.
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

        /// <summary>
        /// InspectionItems is free text; nothing here ties it to ExaminationSite or its code.
        /// </summary>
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
        /// 检查部位
        /// </summary>
        private string _ExaminationSite = string.Empty;
        public string ExaminationSite
        {
            get { return _ExaminationSite; }
            set { _ExaminationSite = value; }
        }
        /// <summary>
        /// ExaminationSiteNo is an int kept beside the text ExaminationSite. Neither is derived
        /// from the other, so a new header has code 0 and an empty site name until both are set.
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
        /// Inspector holds a single string made of four values joined by a vertical bar, as its
        /// comment shows. This class does not build or split it, so readers must split it
        /// themselves, and the empty default gives one empty part.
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
        /// InspectionTime and ReviewerTime start at DateTime.Now when the object is built, so unset
        /// times read as the creation moment.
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
        /// ImagingFiles is just a stored flag. Nothing counts the matching ObjPacsImage records, so
        /// it stays false even when attachments exist until a caller sets it.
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
    }
    /// <summary>
    /// 影像文件
    /// </summary>
    public class ObjPacsImage
    {
        #region 图像信息
        /// <summary>
        /// ObjPacsImage repeats four header keys, AppNo included. An attachment is tied to a header
        /// only when all four agree, and nothing here checks that they do.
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
        ///检验申请单号
        /// </summary>
        private string _AppNo = string.Empty;
        public string AppNo
        {
            get { return _AppNo; }
            set { _AppNo = value; }
        }

        /// <summary>
        /// FileType is free text with no list of allowed values, and it starts empty.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 文件类型
        /// </summary>
        private string _FileType = string.Empty;
        public string FileType
        {
            get { return _FileType; }
            set { _FileType = value; }
        }
        /// <summary>
        /// File is a plain string that starts empty. This class does not read, write or check any
        /// file through it.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 影像文件
        /// </summary>
        private string _File = string.Empty;
        public string File
        {
            get { return _File; }
            set { _File = value; }
        }
        #endregion
    }
}
