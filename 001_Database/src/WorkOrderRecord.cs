/*
 * Holds one record with user, document and two region id strings, plus a region string, a time,
 * reporting and author fields, purpose and content text, a site photo string, a byte status and a
 * last_modified time. Each field sits behind a plain get/set property marked DataMember for
 * DataContractSerializer, with no validation or logic.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    [DataContract]
    public class WorkOrderRecord
    {
        #region 字段定义
        private string _userId = string.Empty;
        private string _documentId = string.Empty;
        /// <summary>
        /// Both DateTime fields start at DefaultValue.DefaultValueForNullDate only when built with
        /// new. Deserialization skips initializers, so a missing member leaves DateTime.MinValue,
        /// which need not equal that constant.
        /// </summary>
        private DateTime _time = DefaultValue.DefaultValueForNullDate;
        private string _regionId = string.Empty;
        private string _arrivalRegionId = string.Empty;
        private string _region = string.Empty;
        private string _reportingUnit = string.Empty;
        private string _author = string.Empty;
        private string _authorUnit = string.Empty;
        private string _purpose = string.Empty;
        private string _content = string.Empty;
        private string _sitePhoto = string.Empty;
        /// <summary>
        /// The byte type limits Status to 0 through 255. The setter stores any such value, and no
        /// meaning is attached to the numbers here.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion
        #region 构造函数
        public WorkOrderRecord()
        {
        }
        #endregion
        #region 属性定义
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string DocumentId
        {
            get { return _documentId; }
            set { _documentId = value; }
        }
        [DataMember]
        public DateTime Time
        {
            get { return _time; }
            set { _time = value; }
        }
        [DataMember]
        public string RegionId
        {
            get { return _regionId; }
            set { _regionId = value; }
        }
        /// <summary>
        /// This value is set independently of RegionId; nothing requires the two to match or
        /// differ.
        /// </summary>
        [DataMember]
        public string ArrivalRegionId
        {
            get { return _arrivalRegionId; }
            set { _arrivalRegionId = value; }
        }
        [DataMember]
        public string Region
        {
            get { return _region; }
            set { _region = value; }
        }
        [DataMember]
        public string ReportingUnit
        {
            get { return _reportingUnit; }
            set { _reportingUnit = value; }
        }
        [DataMember]
        public string Author
        {
            get { return _author; }
            set { _author = value; }
        }
        [DataMember]
        public string AuthorUnit
        {
            get { return _authorUnit; }
            set { _authorUnit = value; }
        }
        [DataMember]
        public string Purpose
        {
            get { return _purpose; }
            set { _purpose = value; }
        }
        [DataMember]
        public string Content
        {
            get { return _content; }
            set { _content = value; }
        }
        [DataMember]
        public string SitePhoto
        {
            get { return _sitePhoto; }
            set { _sitePhoto = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
}
