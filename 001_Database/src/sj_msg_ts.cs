/*
 * Holds one push-notification record: sending unit and region, target type and unit, title and
 * message, link and download addresses, notification-bar title and content, pass-through content
 * and type, ring, vibrate and clearable flags, an optional scheduled push time, a status byte and
 * creation audit fields. It only carries data: no property sends, schedules or validates anything,
 * and the flags are independent booleans that all start false. Strings start as string.Empty, but
 * DataContractSerializer creates instances without running initializers, so members absent from
 * its input come back null.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 消息推送
    /// </summary>
    [DataContract]
    public class sj_msg_ts
    {
        public sj_msg_ts()
		{
		}
		
		

        /// <summary>
        /// A string key; the class neither generates it nor checks it for uniqueness.
        /// </summary>
        private string _eventId = string.Empty;
        /// <summary>
        /// 事件ID
        /// </summary>
        [DataMember]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }

	
		
        private string _unitId = string.Empty;
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

	
		
        /// <summary>
        /// UnitName is stored alongside UnitId and is not derived from it.
        /// </summary>
        private string _unitName = string.Empty;
        /// <summary>
        /// 单位名称
        /// </summary>
        [DataMember]
        public string UnitName
        {
            get { return _unitName; }
            set { _unitName = value; }
        }

	
		
        private string _regionId = string.Empty;
        /// <summary>
        /// 行政地区ID
        /// </summary>
        [DataMember]
        public string RegionId
        {
            get { return _regionId; }
            set { _regionId = value; }
        }

	
		
        /// <summary>
        /// TargetType and mbdwid are independent; nothing here requires mbdwid to be set for any
        /// TargetType value.
        /// </summary>
        private string _targetType = string.Empty;
        /// <summary>
        /// 目标对象
        /// </summary>
        [DataMember]
        public string TargetType
        {
            get { return _targetType; }
            set { _targetType = value; }
        }
		
        /// <summary>
        /// The DataMember sets no Name, so the lower-case spelling mbdwid is the exact serialized
        /// member name.
        /// </summary>
        private string _mbdwid = string.Empty;
        /// <summary>
        /// 目标单位ID
        /// </summary>
        [DataMember]
        public string mbdwid
        {
            get { return _mbdwid; }
            set { _mbdwid = value; }
        }
		
        private string _title = string.Empty;
        /// <summary>
        /// 标题
        /// </summary>
        [DataMember]
        public string title
        {
            get { return _title; }
            set { _title = value; }
        }
		
        private string _message = string.Empty;
        /// <summary>
        /// 消息
        /// </summary>
        [DataMember]
        public string Message
        {
            get { return _message; }
            set { _message = value; }
        }
		
        /// <summary>
        /// CoreAddress, LinkAddress and DownloadAddress are stored as given, with no URL parsing or
        /// validation.
        /// </summary>
        private string _coreAddress = string.Empty;
        /// <summary>
        /// 核心地址
        /// </summary>
        [DataMember]
        public string CoreAddress
        {
            get { return _coreAddress; }
            set { _coreAddress = value; }
        }
		
        private string _linkAddress = string.Empty;
        /// <summary>
        /// 链接地址
        /// </summary>
        [DataMember]
        public string LinkAddress
        {
            get { return _linkAddress; }
            set { _linkAddress = value; }
        }

	
		
        private string _appName = string.Empty;
        /// <summary>
        /// 应用名称
        /// </summary>
        [DataMember]
        public string AppName
        {
            get { return _appName; }
            set { _appName = value; }
        }
		
        /// <summary>
        /// PopupTitle and PopupContent are separate from title and Message, and neither pair is
        /// copied into the other when empty.
        /// </summary>
        private string _popupTitle = string.Empty;
        /// <summary>
        /// 通知栏标题
        /// </summary>
        [DataMember]
        public string PopupTitle
        {
            get { return _popupTitle; }
            set { _popupTitle = value; }
        }

	
		
        private string _popupContent = string.Empty;
        /// <summary>
        /// 通知栏内容
        /// </summary>
        [DataMember]
        public string PopupContent
        {
            get { return _popupContent; }
            set { _popupContent = value; }
        }

	
		
        private string _downloadAddress = string.Empty;
        /// <summary>
        /// 下载地址
        /// </summary>
        [DataMember]
        public string DownloadAddress
        {
            get { return _downloadAddress; }
            set { _downloadAddress = value; }
        }
		
        /// <summary>
        /// transmissioncontent is stored as an opaque string; transmissiontype is a separate free
        /// string, and the class does not check one against the other.
        /// </summary>
        private string _transmissioncontent = string.Empty;
        /// <summary>
        /// 透传内容
        /// </summary>
        [DataMember]
        public string transmissioncontent
        {
            get { return _transmissioncontent; }
            set { _transmissioncontent = value; }
        }
		
        private string _transmissiontype = string.Empty;
        /// <summary>
        /// 透传类型
        /// </summary>
        [DataMember]
        public string transmissiontype
        {
            get { return _transmissiontype; }
            set { _transmissiontype = value; }
        }
		
        /// <summary>
        /// isring, isvibrate and isclearable all default to false. A new instance therefore has all
        /// three off unless a caller sets them.
        /// </summary>
        private bool _isring = false;
        /// <summary>
        /// 是否有声音
        /// </summary>
        [DataMember]
        public bool isring
        {
            get { return _isring; }
            set { _isring = value; }
        }
		
        private bool _isvibrate = false;
        /// <summary>
        /// 是否震动
        /// </summary>
        [DataMember]
        public bool isvibrate
        {
            get { return _isvibrate; }
            set { _isvibrate = value; }
        }
		
        private bool _isclearable = false;
        /// <summary>
        /// 是否可清除
        /// </summary>
        [DataMember]
        public bool isclearable
        {
            get { return _isclearable; }
            set { _isclearable = value; }
        }
		
        /// <summary>
        /// IsScheduled and PushTime are not linked. Setting IsScheduled to true does not set
        /// PushTime, which stays at DefaultValue.DefaultValueForNullDate until assigned, and
        /// PushTime is kept even when IsScheduled is false.
        /// </summary>
        private bool _isScheduled = false;
        /// <summary>
        /// 定时推送
        /// </summary>
        [DataMember]
        public bool IsScheduled
        {
            get { return _isScheduled; }
            set { _isScheduled = value; }
        }
		
        private DateTime _pushTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 推送时间
        /// </summary>
        [DataMember]
        public DateTime PushTime
        {
            get { return _pushTime; }
            set { _pushTime = value; }
        }
		
        /// <summary>
        /// A byte status with range 0 to 255; no values are defined here.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 状态
        /// </summary> 
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
		
        /// <summary>
        /// Not filled in automatically; it stays at DefaultValue.DefaultValueForNullDate until a
        /// caller assigns it.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

	
		
        /// <summary>
        /// The creator's name and ID are stored separately and are not looked up from each other.
        /// </summary>
        private string _createdByName = string.Empty;
        /// <summary>
        /// 创建操作员姓名
        /// </summary>
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }

	
		
        private string _createdByUserId = string.Empty;
        /// <summary>
        /// 创建操作员ID
        /// </summary>
        [DataMember]
        public string CreatedByUserId
        {
            get { return _createdByUserId; }
            set { _createdByUserId = value; }
        }

	
		
    }
}
