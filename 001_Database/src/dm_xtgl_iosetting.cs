/*
 * Stores one input/output connection setting: a type, name and properties, an address, an account
 * and its key, a database and table name, a message format and other notes, plus a unit, status
 * and update date. Every field is a string except the byte status and the date, and each property
 * reads or writes its field without parsing or checking it. Any meaning in iotype, ioprop or
 * iosetting is read by callers; nothing here interprets them. Because all properties are data
 * members, a serialized instance carries every one of these values, including the account and key.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is set, so the contract uses the class name and its CLR namespace.
    /// </summary>
    [DataContract]
    public class dm_xtgl_iosetting
    {
        /// <summary>
        /// These initializers do not run on deserialization, so string members missing from the
        /// input are null.
        /// </summary>
        private string _userId = string.Empty;//用户号
        /// <summary>
        /// SettingId is a plain string, and no format or uniqueness is checked here.
        /// </summary>
        private string _settingId = string.Empty;//ID
        /// <summary>
        /// iotype is free text and is not checked against any list of types.
        /// </summary>
        private string _iotype = string.Empty;//类型
        private string _ioname = string.Empty;//名称
        private string _ioprop = string.Empty;//属性
        /// <summary>
        /// The address is kept as given and is not parsed or checked for form here.
        /// </summary>
        private string _ioaddress = string.Empty;//地址
        private string _iouser = string.Empty;//账户
        /// <summary>
        /// Holds the account's key as a plain string. As a data member, it is written out with the
        /// other fields whenever an instance is serialized.
        /// </summary>
        private string _iostoken = string.Empty;//密钥
        /// <summary>
        /// The database and table names are plain text. Nothing here quotes or checks them.
        /// </summary>
        private string _io_v_databasename = string.Empty;//数据库名
        private string _io_v_tbname = string.Empty;//表名
        /// <summary>
        /// The message format is a single string, and this class does not parse it.
        /// </summary>
        private string _iosetting = string.Empty;//信息格式
        private string _otherDescription = string.Empty;//其他
        private string _unitId = string.Empty;//单位ID
        /// <summary>
        /// Byte range 0 to 255. An unchecked (byte)256 stores 0.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;//状态
        /// <summary>
        /// Holds DateTime.MinValue instead of the DefaultValue null-date constant when deserialized
        /// data omits this member.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;//更新日期

        /// <summary>
        /// Only the initializers above set starting values.
        /// </summary>
        public dm_xtgl_iosetting() { }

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
            // Stores the value as given, null included.
            set
            {
                _userId = value;
            }
        }

        /// <summary>
        /// ID
        /// </summary>
        [DataMember]
        public string SettingId
        {
            get
            {
                return _settingId;
            }
            set
            {
                _settingId = value;
            }
        }

        /// <summary>
        /// 类型
        /// </summary>
        [DataMember]
        public string iotype
        {
            get
            {
                return _iotype;
            }
            set
            {
                _iotype = value;
            }
        }

        /// <summary>
        /// 名称
        /// </summary>
        [DataMember]
        public string ioname
        {
            get
            {
                return _ioname;
            }
            set
            {
                _ioname = value;
            }
        }

        /// <summary>
        /// 属性
        /// </summary>
        [DataMember]
        public string ioprop
        {
            get
            {
                return _ioprop;
            }
            set
            {
                _ioprop = value;
            }
        }

        /// <summary>
        /// 地址
        /// </summary>
        [DataMember]
        public string ioaddress
        {
            get
            {
                return _ioaddress;
            }
            set
            {
                _ioaddress = value;
            }
        }

        /// <summary>
        /// 账户
        /// </summary>
        [DataMember]
        public string iouser
        {
            get
            {
                return _iouser;
            }
            set
            {
                _iouser = value;
            }
        }

        /// <summary>
        /// 密钥
        /// </summary>
        [DataMember]
        public string iostoken
        {
            get
            {
                return _iostoken;
            }
            // Assigns the key unchanged. No encoding or trimming is applied.
            set
            {
                _iostoken = value;
            }
        }

        /// <summary>
        /// 数据库名
        /// </summary>
        [DataMember]
        public string io_v_databasename
        {
            get
            {
                return _io_v_databasename;
            }
            set
            {
                _io_v_databasename = value;
            }
        }

        /// <summary>
        /// 表名
        /// </summary>
        [DataMember]
        public string io_v_tbname
        {
            get
            {
                return _io_v_tbname;
            }
            set
            {
                _io_v_tbname = value;
            }
        }

        /// <summary>
        /// 信息格式
        /// </summary>
        [DataMember]
        public string iosetting
        {
            get
            {
                return _iosetting;
            }
            set
            {
                _iosetting = value;
            }
        }

        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string OtherDescription
        {
            get
            {
                return _otherDescription;
            }
            set
            {
                _otherDescription = value;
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
