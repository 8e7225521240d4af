/*
 * Carries one advice entry for a mother and baby as a serializable data object, keyed by user,
 * data and archive IDs, with an item category, two free-text advice strings, a status byte and a
 * last-modified time. The properties are plain pass-throughs to private fields and share no state
 * or call order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties form the contract; the private fields are not serialized on
    /// their own and are reached only through those properties.
    /// </summary>
    [DataContractAttribute]
    public class BabyHealthAdvice
    {
        #region 属性集合
        /// <summary>
        /// Empty-string defaults keep a new object free of nulls, but nothing stops a caller from
        /// assigning null later.
        /// </summary>
        private string _yhid = "";//用户ID
        private string _sjid = "";//数据ID
        private string _daid = "";//档案ID
        /// <summary>
        /// The category is a plain string; no list of allowed values is enforced here.
        /// </summary>
        private string _bbxmll = "";//项目类别
        private string _mmjy = "";//妈妈建议
        private string _bbjy = "";//宝宝建议
        /// <summary>
        /// Status is a raw byte, and nothing in this class gives meaning to particular values.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;//状态
        /// <summary>
        /// Not stamped automatically; it stays at DefaultValue.DefaultValueForNullDate until a
        /// caller sets it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; //最后修改日期
        #endregion

        #region 构造函数
        /// <summary>
        /// 构造函数
        /// </summary>
        public BabyHealthAdvice()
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
        /// 项目类别
        /// </summary>
        [DataMember]
        public string ItemCategory
        {
            get
            {
                return _bbxmll;
            }
            set
            {
                _bbxmll = value;
            }
        }
        /// <summary>
        /// 妈妈建议
        /// </summary>
        [DataMember]
        public string MotherAdvice
        {
            get
            {
                return _mmjy;
            }
            set
            {
                _mmjy = value;
            }
        }
        /// <summary>
        /// 宝宝建议
        /// </summary>
        [DataMember]
        public string InfantAdvice
        {
            get
            {
                return _bbjy;
            }
            // MotherAdvice and InfantAdvice are independent, so setting one never clears or copies
            // the other.
            set
            {
                _bbjy = value;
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
