/*
 * Holds one birth record as a serializable data object: IDs that tie it to a user, a data row and
 * an archive, plus birth time, place, delivery result, attendant, sex, weight, a byte score, a
 * byte status and a last-modified time. Each public property reads and writes its own private
 * field directly, with no validation, conversion or cross-field logic, so whatever a caller
 * assigns is exactly what serialization sends.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Serialization is opt-in: only the [DataMember] properties are serialized, under their
    /// property names. Renaming a property such as last_modified changes the wire shape and breaks
    /// peers that still use the old name.
    /// </summary>
    [DataContractAttribute]
    public class BabyBirthRecord
    {
        #region 属性集合
        /// <summary>
        /// String fields start as empty strings, so a new instance never returns null, but setters
        /// accept null and store it as is. When DataContractSerializer reads an object, field
        /// initializers do not run, so a member missing from the input leaves its field null rather
        /// than empty.
        /// </summary>
        private string _yhid = "";//用户ID
        private string _sjid = "";//数据ID
        private string _daid = "";//档案ID
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForNullDate instead of default(DateTime), so code
        /// that checks whether a birth time was filled in must compare with that same constant.
        /// </summary>
        private DateTime _cssj = DefaultValue.DefaultValueForNullDate;//出生时间
        private string _csdd = "";//出生地点
        private string _jsjg = "";//接生结果
        private string _csyz = "";//接生人员
        private string _bbxb = "";//宝宝性别
        /// <summary>
        /// Weight is kept as free text, so no number parsing or unit check happens here; "3.2" and
        /// "3200g" are both stored unchanged.
        /// </summary>
        private string _cstz = "";//出生体重
        /// <summary>
        /// A byte holds only 0 to 255. An int such as 300 must be cast to assign it, and an
        /// unchecked cast keeps the low 8 bits, giving 44.
        /// </summary>
        private byte _sc = DefaultValue.DefaultValueForByte;//评分
        private byte _zt = DefaultValue.DefaultValueForByte;//状态
        /// <summary>
        /// No setter here touches this field, so it changes only when a caller assigns
        /// last_modified explicitly.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; //最后修改日期
        #endregion

        #region 构造函数
        /// <summary>
        /// 构造函数
        /// </summary>
        public BabyBirthRecord()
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
        /// 出生时间
        /// </summary>
        [DataMember]
        public DateTime BirthTime
        {
            get
            {
                return _cssj;
            }
            set
            {
                _cssj = value;
            }
        }
        /// <summary>
        /// 出生地点
        /// </summary>
        [DataMember]
        public string BirthPlace
        {
            get
            {
                return _csdd;
            }
            set
            {
                _csdd = value;
            }
        }
        /// <summary>
        /// 接生结果
        /// </summary>
        [DataMember]
        public string DeliveryResult
        {
            get
            {
                return _jsjg;
            }
            set
            {
                _jsjg = value;
            }
        }
        /// <summary>
        /// 接生人员
        /// </summary>
        [DataMember]
        public string DeliveryAttendant
        {
            get
            {
                return _csyz;
            }
            set
            {
                _csyz = value;
            }
        }
        /// <summary>
        /// 宝宝性别
        /// </summary>
        [DataMember]
        public string InfantSex
        {
            get
            {
                return _bbxb;
            }
            set
            {
                _bbxb = value;
            }
        }
        /// <summary>
        /// 出生体重
        /// </summary>
        [DataMember]
        public string BirthWeight
        {
            get
            {
                return _cstz;
            }
            set
            {
                _cstz = value;
            }
        }
        /// <summary>
        /// 评分
        /// </summary>
        [DataMember]
        public byte ApgarScore
        {
            get
            {
                return _sc;
            }
            set
            {
                _sc = value;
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
            set
            {
                _last_modified = value;
            }
        }
        #endregion
    }
}
