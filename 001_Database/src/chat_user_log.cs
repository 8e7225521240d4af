/*
 * Defines a serializable record for one message between two user ids, built like the other records
 * from private defaulted fields and [DataMember] properties with plain get and set. Because data
 * members are named after properties, the property _type is serialized under the name _type, with
 * the field __type behind it. A bool and a date describe the history state; the type does not tie
 * the two together.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    using eroStandComm;

    [DataContract]
    public class chat_user_log
    {
        #region 字段

        private string _sjid = string.Empty;

        private string _mkid = string.Empty;

        /// <summary>
        /// fromUserid and toUserid are plain strings with no check that they differ or are
        /// non-empty.
        /// </summary>
        private string _fromUserid = string.Empty;

        private string _toUserid = string.Empty;

        /// <summary>
        /// Double underscore because the property itself is named _type; renaming either the
        /// property or the field must keep the two distinct.
        /// </summary>
        private string __type = string.Empty;

        private string _Msg = string.Empty;

        private bool _hr = false;

        private DateTime _hr_rq = DefaultValue.DefaultValueForNullDate;

        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion


        #region 构造函数

        public chat_user_log()
        {
        }

        #endregion


        #region 属性

        /// <summary>
        /// 时间ID
        /// </summary>
        [DataMember]
        public string sjid
        {
            set
            {
                _sjid = value;
            }
            get
            {
                return _sjid;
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
        /// 发起人ID
        /// </summary>
        [DataMember]
        public string fromUserid
        {
            set
            {
                _fromUserid = value;
            }
            get
            {
                return _fromUserid;
            }
        }

        /// <summary>
        /// 接收人ID
        /// </summary>
        [DataMember]
        public string toUserid
        {
            set
            {
                _toUserid = value;
            }
            get
            {
                return _toUserid;
            }
        }

        /// <summary>
        /// 消息类型
        /// </summary>
        [DataMember]
        public string _type
        {
            // Any string is accepted; no list of message types is checked here.
            set
            {
                __type = value;
            }
            get
            {
                return __type;
            }
        }

        /// <summary>
        /// 消息内容
        /// </summary>
        [DataMember]
        public string Msg
        {
            // Content is stored unaltered; no length limit applies here.
            set
            {
                _Msg = value;
            }
            get
            {
                return _Msg;
            }
        }

        /// <summary>
        /// 是否历史消息
        /// </summary>
        [DataMember]
        public bool hr
        {
            // Setting hr does not set hr_rq; callers must assign both so the pair stays
            // consistent.
            set
            {
                _hr = value;
            }
            get
            {
                return _hr;
            }
        }

        /// <summary>
        /// 历史日期
        /// </summary>
        [DataMember]
        public DateTime hr_rq
        {
            // Left at DefaultValue.DefaultValueForNullDate when never assigned, which callers can
            // compare against to detect an unset date.
            set
            {
                _hr_rq = value;
            }
            get
            {
                return _hr_rq;
            }
        }

        /// <summary>
        /// 状态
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
