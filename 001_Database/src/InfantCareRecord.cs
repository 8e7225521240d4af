/*
 * Captures one infant care entry as a serializable data object. It holds user, data and archive
 * IDs, day and night feeding counts and a sleep-duration group as bytes, five yes/no flags, a
 * record-relation string, a status byte and a last-modified time. Every property reads and writes
 * its own field with no checks or derived values.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With DataContractAttribute, serialization covers only the [DataMember] properties, named as
    /// the properties are, and not the underscore fields.
    /// </summary>
    [DataContractAttribute]
    public class InfantCareRecord
    {
        #region 属性集合
        private string _yhid = "";//用户ID
        private string _sjid = "";//数据ID
        private string _daid = "";//档案ID
        /// <summary>
        /// Feeding counts are bytes, so they hold 0 to 255; an unchecked cast of 260 to store it
        /// becomes 4.
        /// </summary>
        private byte _gbbtjrlsj = DefaultValue.DefaultValueForByte;//日间喂养次数
        private byte _gbbtjdlsj = DefaultValue.DefaultValueForByte;//夜间喂养次数
        /// <summary>
        /// This byte carries no unit, and this class does not map it to hours or any other
        /// duration.
        /// </summary>
        private byte _bbcdykysj = DefaultValue.DefaultValueForByte;//睡眠时长分组
        /// <summary>
        /// Flags start false, so a new record cannot tell "not answered" from "answered no"; both
        /// read back as false.
        /// </summary>
        private bool _ybbwdmmyx = false;//营养
        private bool _tdsyyyd = false;//受凉
        private bool _hqfsrhsr = false;//左手
        private bool _ssjhcdwj = false;//体温
        private bool _hdz = false;//补充
        /// <summary>
        /// Free-text relation with an empty-string default; no link to another record is resolved
        /// here.
        /// </summary>
        private string _jlgx = "";//记录关系
        /// <summary>
        /// A status byte starting from DefaultValue.DefaultValueForByte; this class interprets none
        /// of its values.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;//状态
        /// <summary>
        /// Stays at DefaultValue.DefaultValueForNullDate until a caller assigns it; changing other
        /// properties does not update it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; //最后修改日期
        #endregion

        #region 构造函数
        /// <summary>
        /// 构造函数
        /// </summary>
        public InfantCareRecord()
        {
        }
        #endregion

        #region 公共方法
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }
        /// <summary>
        /// 数据ID
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }
        /// <summary>
        /// 档案ID
        /// </summary>
        [DataMember]
        public string ArchiveId
        {
            get
            {
                return _daid;
            }
            set
            {
                _daid = value;
            }
        }
        /// <summary>
        /// 日间喂养次数
        /// </summary>
        [DataMember]
        public byte DailyFeedingCount
        {
            get
            {
                return _gbbtjrlsj;
            }
            // Day and night counts are stored separately, and no total is computed from them.
            set
            {
                _gbbtjrlsj = value;
            }
        }
        /// <summary>
        /// 夜间喂养次数
        /// </summary>
        [DataMember]
        public byte NightFeedingCount
        {
            get
            {
                return _gbbtjdlsj;
            }
            set
            {
                _gbbtjdlsj = value;
            }
        }
        /// <summary>
        /// 睡眠时长分组
        /// </summary>
        [DataMember]
        public byte SleepDurationGroup
        {
            get
            {
                return _bbcdykysj;
            }
            set
            {
                _bbcdykysj = value;
            }
        }
        /// <summary>
        /// 营养
        /// </summary>
        [DataMember]
        public bool NutritionFlag
        {
            get
            {
                return _ybbwdmmyx;
            }
            // Each flag setter affects only its own field; turning one on does not change the
            // other four.
            set
            {
                _ybbwdmmyx = value;
            }
        }
        /// <summary>
        /// 受凉
        /// </summary>
        [DataMember]
        public bool ColdFlag
        {
            get
            {
                return _tdsyyyd;
            }
            set
            {
                _tdsyyyd = value;
            }
        }
        /// <summary>
        /// 左手
        /// </summary>
        [DataMember]
        public bool LeftHandFlag
        {
            get
            {
                return _hqfsrhsr;
            }
            set
            {
                _hqfsrhsr = value;
            }
        }
        /// <summary>
        /// 体温
        /// </summary>
        [DataMember]
        public bool TemperatureFlag
        {
            get
            {
                return _ssjhcdwj;
            }
            set
            {
                _ssjhcdwj = value;
            }
        }
        /// <summary>
        /// 补充
        /// </summary>
        [DataMember]
        public bool SupplementFlag
        {
            get
            {
                return _hdz;
            }
            set
            {
                _hdz = value;
            }
        }
        /// <summary>
        /// 记录关系
        /// </summary>
        [DataMember]
        public string RecordRelation
        {
            get
            {
                return _jlgx;
            }
            // Null is accepted here even though the field starts as an empty string.
            set
            {
                _jlgx = value;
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
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// 最后修改日期
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            // A plain store of the supplied time, with no comparison to the current clock.
            set
            {
                _last_modified = value;
            }
        }
        #endregion
    }
}
