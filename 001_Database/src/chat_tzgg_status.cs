/*
 * Defines a serializable record pairing a tzid with a czyid plus a bool, a byte and a modification
 * time, using the same field-plus-[DataMember]-property pattern as the other records; the type
 * only stores values and holds no logic.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    using eroStandComm;

    [DataContract]
    public class chat_tzgg_status
    {
        #region 字段

        /// <summary>
        /// Together with czyid this identifies a row by meaning; the type does not stop two
        /// instances holding the same pair.
        /// </summary>
        private string _tzid = string.Empty;

        private string _czyid = string.Empty;

        /// <summary>
        /// Starts false until a caller sets it.
        /// </summary>
        private bool _yd = false;

        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion


        #region 构造函数

        public chat_tzgg_status()
        {
        }

        #endregion


        #region 属性

        /// <summary>
        /// 通知ID
        /// </summary>
        [DataMember]
        public string tzid
        {
            set
            {
                _tzid = value;
            }
            get
            {
                return _tzid;
            }
        }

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
        /// 已读(接收人是否已阅读该通知消息)
        /// </summary>
        [DataMember]
        public bool yd
        {
            set
            {
                _yd = value;
            }
            get
            {
                return _yd;
            }
        }

        /// <summary>
        /// 状态(1:有效，-1：垃圾，0：无效)(默认为1，通知发布后为1)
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
                // Set by callers only; changing yd or zt does not touch it.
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
