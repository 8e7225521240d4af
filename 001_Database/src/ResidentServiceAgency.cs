/*
 * Links an item Code to a unit, given by both UnitId and UnitName, for one region and year, as a
 * serializable record. Both the unit id and the unit name are stored, and nothing here keeps the
 * name in step with the id. Each property only reads or writes its field.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class ResidentServiceAgency
    {
        /// <summary>
        /// These initializers run only through the constructor. Deserialized objects skip them, so
        /// missing string members arrive as null.
        /// </summary>
        private string _userId = string.Empty;
        private string _regionId = string.Empty;
        /// <summary>
        /// Year is a plain int with no range check. Any value, negative included, is stored as
        /// given.
        /// </summary>
        private int _year = DefaultValue.DefaultValueForInt;
        private string _code = string.Empty;
        private string _unitId = string.Empty;
        private string _unitName = string.Empty;
        /// <summary>
        /// IsDisabled is separate from Status. Setting one does not change the other.
        /// </summary>
        private bool _isDisabled = false;
        /// <summary>
        /// Byte range 0 to 255. An unchecked (byte)300 stores 44.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Sets nothing beyond the initializers above.
        /// </summary>
        public ResidentServiceAgency() { }

        /// <summary>
        /// 用户号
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
        /// 地区号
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

        /// <summary>
        /// 年份
        /// </summary>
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
        /// 项目代码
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
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get
            {
                return _unitId;
            }
            set
            {
                _unitId = value;
            }
        }

        /// <summary>
        /// 单位名称
        /// </summary>
        [DataMember]
        public string UnitName
        {
            get
            {
                return _unitName;
            }
            set
            {
                _unitName = value;
            }
        }

        /// <summary>
        /// DataContractSerializer writes members without an Order sorted by name, so the
        /// declaration order here has no effect on the output.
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
