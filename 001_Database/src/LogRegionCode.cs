/*
 * Captures one change record for an administrative region: log and region IDs, year, own and
 * parent area IDs, codes and names, categories and levels, the address parts from sheng down to
 * HouseNumber, enable and disable flags, audit users and dates, and regional platform registration
 * details. The class only stores values: every property is a direct get/set over a private
 * DataMember field, with no validation, cross-field checks or change notification. Strings start
 * as string.Empty, numbers and dates start from the eroStandComm DefaultValue constants, and
 * booleans start as false. DataContractSerializer skips constructors and initializers, so members
 * missing from its input arrive as null, zero or DateTime.MinValue.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 行政地区变更记录表
    /// </summary>
    [DataContract]
    public class LogRegionCode
    {
        /// <summary>
        /// Does nothing; new instances rely entirely on the field initializers.
        /// </summary>
        public LogRegionCode()
		{
		}
		
		

        /// <summary>
        /// LogId identifies the log entry and RegionId identifies the region that changed. The
        /// class neither links nor generates either one, so the caller must supply both.
        /// </summary>
        private string _logId = string.Empty;
        /// <summary>
        /// 日志ID
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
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
        /// An int defaulting to DefaultValue.DefaultValueForInt. No range check is made, so any
        /// int, including a negative one, is accepted.
        /// </summary>
        private int _year = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 年份
        /// </summary>
        [DataMember]
        public int Year
        {
            get { return _year; }
            set { _year = value; }
        }

	
		
        private string _areaId = string.Empty;
        /// <summary>
        /// 地区ID
        /// </summary>
        [DataMember]
        public string AreaId
        {
            get { return _areaId; }
            set { _areaId = value; }
        }

	
		
        /// <summary>
        /// Refers to another area by ID only; nothing here resolves or checks it, so building the
        /// parent chain is left to the caller.
        /// </summary>
        private string _parentAreaId = string.Empty;
        /// <summary>
        /// 地区ID父
        /// </summary>
        [DataMember]
        public string ParentAreaId
        {
            get { return _parentAreaId; }
            set { _parentAreaId = value; }
        }

	
		
        /// <summary>
        /// StandardCode, Code and PinyinCode are three separate strings. None is derived from
        /// another, so changing AreaName does not refresh PinyinCode.
        /// </summary>
        private string _standardCode = string.Empty;
        /// <summary>
        /// 编级代码
        /// </summary>
        [DataMember]
        public string StandardCode
        {
            get { return _standardCode; }
            set { _standardCode = value; }
        }

	
		
        private string _code = string.Empty;
        /// <summary>
        /// 编码
        /// </summary>
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }

	
		
        private string _pinyinCode = string.Empty;
        /// <summary>
        /// 拼音编码
        /// </summary>
        [DataMember]
        public string PinyinCode
        {
            get { return _pinyinCode; }
            set { _pinyinCode = value; }
        }

	
		
        /// <summary>
        /// AreaName and AreaShortName are stored separately, and neither falls back to the other
        /// when empty.
        /// </summary>
        private string _areaName = string.Empty;
        /// <summary>
        /// 地区名称
        /// </summary>
        [DataMember]
        public string AreaName
        {
            get { return _areaName; }
            set { _areaName = value; }
        }

	
		
        private string _areaShortName = string.Empty;
        /// <summary>
        /// 地区全称
        /// </summary>
        [DataMember]
        public string AreaShortName
        {
            get { return _areaShortName; }
            set { _areaShortName = value; }
        }

	
		
        /// <summary>
        /// The three area category strings are independent slots with no ordering rule between
        /// them.
        /// </summary>
        private string _areaCategory1 = string.Empty;
        /// <summary>
        /// 地区类别1
        /// </summary>
        [DataMember]
        public string AreaCategory1
        {
            get { return _areaCategory1; }
            set { _areaCategory1 = value; }
        }

	
		
        private string _areaCategory2 = string.Empty;
        /// <summary>
        /// 地区类别2
        /// </summary>
        [DataMember]
        public string AreaCategory2
        {
            get { return _areaCategory2; }
            set { _areaCategory2 = value; }
        }

	
		
        private string _areaCategory3 = string.Empty;
        /// <summary>
        /// 地区类别3
        /// </summary>
        [DataMember]
        public string AreaCategory3
        {
            get { return _areaCategory3; }
            set { _areaCategory3 = value; }
        }

	
		
        private string _category = string.Empty;
        /// <summary>
        /// 类别
        /// </summary>
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }

	
		
        private string _areaClass = string.Empty;
        /// <summary>
        /// 地区分类
        /// </summary>
        [DataMember]
        public string AreaClass
        {
            get { return _areaClass; }
            set { _areaClass = value; }
        }

	
		
        /// <summary>
        /// RegionLevel is a byte holding 0 to 255, while Level below is a free string; this class
        /// does not keep the two in sync.
        /// </summary>
        private byte _regionLevel = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 行政级别
        /// </summary>
        [DataMember]
        public byte RegionLevel
        {
            get { return _regionLevel; }
            set { _regionLevel = value; }
        }

	
		
        private string _level = string.Empty;
        /// <summary>
        /// 级别
        /// </summary>
        [DataMember]
        public string Level
        {
            get { return _level; }
            set { _level = value; }
        }

	
		
        /// <summary>
        /// A plain flag defaulting to false; it does not alter AreaName or AreaReturnName, which
        /// are stored as given.
        /// </summary>
        private bool _isAlternateName = false;
        /// <summary>
        /// 包含编级名称
        /// </summary>
        [DataMember]
        public bool IsAlternateName
        {
            get { return _isAlternateName; }
            set { _isAlternateName = value; }
        }

	
		
        private string _areaReturnName = string.Empty;
        /// <summary>
        /// 地区分行名称
        /// </summary>
        [DataMember]
        public string AreaReturnName
        {
            get { return _areaReturnName; }
            set { _areaReturnName = value; }
        }

	
		
        /// <summary>
        /// The address parts from sheng to HouseNumber are separate strings with no code here that
        /// combines them. Callers must build a full address themselves, and parts left unset stay
        /// string.Empty on new instances.
        /// </summary>
        private string _sheng = string.Empty;
        /// <summary>
        /// 省
        /// </summary>
        [DataMember]
        public string sheng
        {
            get { return _sheng; }
            set { _sheng = value; }
        }

	
		
        private string _city = string.Empty;
        /// <summary>
        /// 市
        /// </summary>
        [DataMember]
        public string City
        {
            get { return _city; }
            set { _city = value; }
        }

	
		
        private string _county = string.Empty;
        /// <summary>
        /// 县
        /// </summary>
        [DataMember]
        public string County
        {
            get { return _county; }
            set { _county = value; }
        }

	
		
        private string _xiang = string.Empty;
        /// <summary>
        /// 乡
        /// </summary>
        [DataMember]
        public string xiang
        {
            get { return _xiang; }
            set { _xiang = value; }
        }

	
		
        private string _village = string.Empty;
        /// <summary>
        /// 村
        /// </summary>
        [DataMember]
        public string Village
        {
            get { return _village; }
            set { _village = value; }
        }

	
		
        private string _group = string.Empty;
        /// <summary>
        /// 组
        /// </summary>
        [DataMember]
        public string Group
        {
            get { return _group; }
            set { _group = value; }
        }

	
		
        private string _houseNumber = string.Empty;
        /// <summary>
        /// 号
        /// </summary>
        [DataMember]
        public string HouseNumber
        {
            get { return _houseNumber; }
            set { _houseNumber = value; }
        }

	
		
        /// <summary>
        /// IsEnabled and IsDisabled are stored independently and both default to false. Setting one
        /// never changes the other, so code reading them must decide how to treat both true or both
        /// false.
        /// </summary>
        private bool _isEnabled = false;
        /// <summary>
        /// 启用
        /// </summary>
        [DataMember]
        public bool IsEnabled
        {
            get { return _isEnabled; }
            set { _isEnabled = value; }
        }

	
		
        private bool _isDisabled = false;
        /// <summary>
        /// 停用
        /// </summary>
        [DataMember]
        public bool IsDisabled
        {
            get { return _isDisabled; }
            set { _isDisabled = value; }
        }

	
		
        /// <summary>
        /// A byte status separate from the two flags above; this class does not derive it from
        /// them.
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

	
		
        private string _baseLocation = string.Empty;
        /// <summary>
        /// 基础地点
        /// </summary>
        [DataMember]
        public string BaseLocation
        {
            get { return _baseLocation; }
            set { _baseLocation = value; }
        }

	
		
        /// <summary>
        /// A byte, so values are limited to 0 to 255.
        /// </summary>
        private byte _tempLevel = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 乡内 区域分布
        /// </summary>
        [DataMember]
        public byte TempLevel
        {
            get { return _tempLevel; }
            set { _tempLevel = value; }
        }

	
		
        /// <summary>
        /// CreatedDate, UpdatedDate and VersionDate are DateTime values defaulting to
        /// DefaultValue.DefaultValueForNullDate. None is set automatically, so, for example,
        /// UpdatedDate keeps that default until a caller assigns it.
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
        /// Audit user IDs are plain strings, and this class enforces no link to any user record.
        /// </summary>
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

	
		
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 更新日期
        /// </summary>
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }

	
		
        private string _updatedByUserId = string.Empty;
        /// <summary>
        /// 更新操作员ID
        /// </summary>
        [DataMember]
        public string UpdatedByUserId
        {
            get { return _updatedByUserId; }
            set { _updatedByUserId = value; }
        }

	
		
        private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 版本号
        /// </summary>
        [DataMember]
        public DateTime VersionDate
        {
            get { return _versionDate; }
            set { _versionDate = value; }
        }

	
		
        /// <summary>
        /// PlatformId, PlatformType, PlatformAreaId and PlatformIdType are independent strings. No
        /// DataMember here sets an Order, so DataContractSerializer writes members alphabetically
        /// and moving a declaration does not change the serialized layout.
        /// </summary>
        private string _platformId = string.Empty;
        /// <summary>
        /// 区域平台机构ID
        /// </summary>
        [DataMember]
        public string PlatformId
        {
            get { return _platformId; }
            set { _platformId = value; }
        }

	
		
        private string _platformType = string.Empty;
        /// <summary>
        /// 区域平台注册类型
        /// </summary>
        [DataMember]
        public string PlatformType
        {
            get { return _platformType; }
            set { _platformType = value; }
        }

	
		
        private string _platformAreaId = string.Empty;
        /// <summary>
        /// 区域平台地区ID
        /// </summary>
        [DataMember]
        public string PlatformAreaId
        {
            get { return _platformAreaId; }
            set { _platformAreaId = value; }
        }

	
		
        /// <summary>
        /// Independent of UpdatedDate; neither setter touches the other, so the two can differ
        /// unless callers set both.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

	
		
        private string _platformIdType = string.Empty;
        /// <summary>
        /// 区域平台ID注册类型
        /// </summary>
        [DataMember]
        public string PlatformIdType
        {
            get { return _platformIdType; }
            set { _platformIdType = value; }
        }

	
		
    }
}
