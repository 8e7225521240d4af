/*
 * Describes one resident service item for a region and year: its place in a code tree, the module
 * and service code it maps to, a start and end value, a frequency, a standard amount with its
 * unit, the required institution level, and a set of flags. Each of the 26 properties is a data
 * member that reads and writes its own field with no validation. The flags are independent
 * booleans, and none of them is derived from another or from the other fields.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class ResidentServiceItem
    {
        /// <summary>
        /// The deserializer does not call the constructor, so these initializers are skipped, and
        /// strings missing from the input arrive as null.
        /// </summary>
        private string _userId = string.Empty;
        private string _regionId = string.Empty;
        /// <summary>
        /// Year is an int with no range check. It starts at DefaultValue.DefaultValueForInt.
        /// </summary>
        private int _year = DefaultValue.DefaultValueForInt;
        private string _code = string.Empty;
        /// <summary>
        /// ParentCode is only a string. Nothing here checks that a parent with that Code exists in
        /// the same region and year.
        /// </summary>
        private string _parentCode = string.Empty;
        private string _moduleId = string.Empty;
        private string _serviceCode = string.Empty;
        private string _name = string.Empty;
        /// <summary>
        /// StartValue and EndValue are bytes, so each holds only 0 to 255. No check keeps
        /// StartValue at or below EndValue: 10 and 5 are stored as given.
        /// </summary>
        private byte _startValue = DefaultValue.DefaultValueForByte;
        private byte _endValue = DefaultValue.DefaultValueForByte;
        private string _unit = string.Empty;
        /// <summary>
        /// Frequency is a byte. A count above 255 cannot be stored, and an unchecked (byte)256
        /// becomes 0.
        /// </summary>
        private byte _frequency = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The amount and its unit are kept apart: StandardAmount holds only the decimal, and
        /// StandardAmountUnit holds the unit text, so the two have to be read together.
        /// </summary>
        private decimal _standardAmount = DefaultValue.DefaultValueForDecimal;
        private string _standardAmountUnit = string.Empty;
        /// <summary>
        /// The level code and its display name are both stored. Changing one does not update the
        /// other.
        /// </summary>
        private string _institutionLevel = string.Empty;
        private string _institutionLevelName = string.Empty;
        /// <summary>
        /// IsVerified and VerifiedServiceCode are independent. Setting the flag does not need a
        /// code, and clearing it leaves any code in place.
        /// </summary>
        private bool _isVerified = false;
        private string _verifiedServiceCode = string.Empty;
        /// <summary>
        /// These flags are plain booleans with no shared rules. Setting IsStandard, for example,
        /// does not affect IsDisabled.
        /// </summary>
        private bool _isStandard = false;
        private bool _isDisabled = false;
        private bool _isReChecked = false;
        private bool _isInsuranceCovered = false;
        private bool _isHealthService = false;
        private string _remark = string.Empty;
        /// <summary>
        /// Byte range 0 to 255. Assigning an int needs a cast.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Holds the DefaultValue null-date constant when built in code, but DateTime.MinValue when
        /// this member is missing from deserialized data.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Only the initializers above apply. No field is filled from another.
        /// </summary>
        public ResidentServiceItem() { }

        /// <summary>
        /// Without an Order, members are serialized sorted by name, not in the order declared here.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _userId;
            }
            set
            {
                _userId = value;
            }
        }

        /// <summary>
        /// 地区码
        /// </summary>
        [DataMember]
        public string RegionId
        {
            get
            {
                return _regionId;
            }
            set
            {
                _regionId = value;
            }
        }

        [DataMember]
        public int Year
        {
            get
            {
                return _year;
            }
            set
            {
                _year = value;
            }
        }

        /// <summary>
        /// 代码
        /// </summary>
        [DataMember]
        public string Code
        {
            get
            {
                return _code;
            }
            set
            {
                _code = value;
            }
        }

        /// <summary>
        /// 父代码
        /// </summary>
        [DataMember]
        public string ParentCode
        {
            get
            {
                return _parentCode;
            }
            set
            {
                _parentCode = value;
            }
        }

        /// <summary>
        /// 模块ID
        /// </summary>
        [DataMember]
        public string ModuleId
        {
            get
            {
                return _moduleId;
            }
            set
            {
                _moduleId = value;
            }
        }

        /// <summary>
        /// 服务项目代码
        /// </summary>
        [DataMember]
        public string ServiceCode
        {
            get
            {
                return _serviceCode;
            }
            set
            {
                _serviceCode = value;
            }
        }

        /// <summary>
        /// 名称
        /// </summary>
        [DataMember]
        public string Name
        {
            get
            {
                return _name;
            }
            set
            {
                _name = value;
            }
        }

        [DataMember]
        public byte StartValue
        {
            get
            {
                return _startValue;
            }
            set
            {
                _startValue = value;
            }
        }

        [DataMember]
        public byte EndValue
        {
            get
            {
                return _endValue;
            }
            set
            {
                _endValue = value;
            }
        }

        /// <summary>
        /// 单位
        /// </summary>
        [DataMember]
        public string Unit
        {
            get
            {
                return _unit;
            }
            set
            {
                _unit = value;
            }
        }

        /// <summary>
        /// 次数
        /// </summary>
        [DataMember]
        public byte Frequency
        {
            get
            {
                return _frequency;
            }
            set
            {
                _frequency = value;
            }
        }

        [DataMember]
        public decimal StandardAmount
        {
            get
            {
                return _standardAmount;
            }
            set
            {
                _standardAmount = value;
            }
        }

        [DataMember]
        public string StandardAmountUnit
        {
            get
            {
                return _standardAmountUnit;
            }
            set
            {
                _standardAmountUnit = value;
            }
        }

        /// <summary>
        /// 服务机构级别
        /// </summary>
        [DataMember]
        public string InstitutionLevel
        {
            get
            {
                return _institutionLevel;
            }
            set
            {
                _institutionLevel = value;
            }
        }

        /// <summary>
        /// 服务机构级别名称
        /// </summary>
        [DataMember]
        public string InstitutionLevelName
        {
            get
            {
                return _institutionLevelName;
            }
            set
            {
                _institutionLevelName = value;
            }
        }

        [DataMember]
        public bool IsVerified
        {
            get
            {
                return _isVerified;
            }
            set
            {
                _isVerified = value;
            }
        }

        [DataMember]
        public string VerifiedServiceCode
        {
            get
            {
                return _verifiedServiceCode;
            }
            set
            {
                _verifiedServiceCode = value;
            }
        }

        [DataMember]
        public bool IsStandard
        {
            get
            {
                return _isStandard;
            }
            set
            {
                _isStandard = value;
            }
        }

        /// <summary>
        /// 停用
        /// </summary>
        [DataMember]
        public bool IsDisabled
        {
            get
            {
                return _isDisabled;
            }
            set
            {
                _isDisabled = value;
            }
        }

        [DataMember]
        public bool IsReChecked
        {
            get
            {
                return _isReChecked;
            }
            set
            {
                _isReChecked = value;
            }
        }

        [DataMember]
        public bool IsInsuranceCovered
        {
            get
            {
                return _isInsuranceCovered;
            }
            set
            {
                _isInsuranceCovered = value;
            }
        }

        [DataMember]
        public bool IsHealthService
        {
            get
            {
                return _isHealthService;
            }
            set
            {
                _isHealthService = value;
            }
        }

        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string Remark
        {
            get
            {
                return _remark;
            }
            set
            {
                _remark = value;
            }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte Status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }

        /// <summary>
        /// 更新日期
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }
    }
}
