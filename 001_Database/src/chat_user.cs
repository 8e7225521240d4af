/*
 * Defines a serializable per-operator record holding a module id, a signature text, two byte
 * status codes and a modification time, through private defaulted fields exposed as [DataMember]
 * get/set properties. Values are stored exactly as assigned; no member checks another.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    using eroStandComm;

    [DataContract]
    public class chat_user
    {
        #region 字段

        private string _czyid = string.Empty;

        /// <summary>
        /// Holds the composite format named in its property comment as one string; splitting on '@'
        /// is left to callers, and nothing checks that the separator is present.
        /// </summary>
        private string _mkid = string.Empty;

        private string _sign = string.Empty;

        /// <summary>
        /// Initialized from DefaultValue.DefaultValueForByte rather than a literal, so a new
        /// instance holds that constant, not necessarily the default state listed on the property.
        /// </summary>
        private byte _onlineState = DefaultValue.DefaultValueForByte;

        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion


        #region 构造函数

        /// <summary>
        /// Empty; all defaults come from the initializers.
        /// </summary>
        public chat_user()
        {
        }

        #endregion


        #region 属性

        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember]
        public string czyid
        {
            set
            {
                _czyid = value;
            }
            get
            {
                return _czyid;
            }
        }

        /// <summary>
        /// 模块ID(系统配置表中的MKID,格式:大区ID@MKID)
        /// </summary>
        [DataMember]
        public string mkid
        {
            set
            {
                _mkid = value;
            }
            get
            {
                return _mkid;
            }
        }

        /// <summary>
        /// 个性签名
        /// </summary>
        [DataMember]
        public string sign
        {
            set
            {
                _sign = value;
            }
            get
            {
                return _sign;
            }
        }

        /// <summary>
        /// 在线状态(1在线，2隐身，3忙碌，4离开，5离线，默认为5)
        /// </summary>
        [DataMember]
        public byte onlineState
        {
            // Any byte is accepted; values outside the listed codes are not rejected.
            set
            {
                _onlineState = value;
            }
            get
            {
                return _onlineState;
            }
        }

        /// <summary>
        /// 状态(1:有效，0：无效，默认为1)
        /// </summary>
        [DataMember]
        public byte zt
        {
            set
            {
                _zt = value;
            }
            get
            {
                return _zt;
            }
        }

        /// <summary>
        /// 修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set
            {
                _last_modified = value;
            }
            get
            {
                return _last_modified;
            }
        }

        #endregion
    }
}
