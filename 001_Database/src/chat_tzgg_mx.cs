/*
 * Defines a serializable record describing one attachment in the same pattern as chat_tzgg:
 * private fields with initial defaults, each exposed through a [DataMember] property with a plain
 * get and set. Its tzid property matches the one in chat_tzgg, which is how a row here can be tied
 * to a notice record; no code in the type enforces that tie or any uniqueness.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    using eroStandComm;

    [DataContract]
    public class chat_tzgg_mx
    {
        #region 字段

        private string _sjid = string.Empty;

        private string _tzid = string.Empty;

        private string _fj_lx = string.Empty;

        private string _fj_name = string.Empty;

        private string _fj_url = string.Empty;

        /// <summary>
        /// Size is kept as a string, so any numeric comparison or sum needs parsing by the caller.
        /// </summary>
        private string _fj_size = string.Empty;

        /// <summary>
        /// Starts at DefaultValue.DefaultValueForByte; setting the state after a successful upload
        /// is the caller's job.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion


        #region 构造函数

        /// <summary>
        /// Empty; defaults come from the field initializers, which DataContractSerializer skips
        /// when deserializing.
        /// </summary>
        public chat_tzgg_mx()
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
        /// 附件类型
        /// </summary>
        [DataMember]
        public string fj_lx
        {
            set
            {
                _fj_lx = value;
            }
            get
            {
                return _fj_lx;
            }
        }

        /// <summary>
        /// 附件名称(保存只文件名称，需检查是否存在相同文件名称)
        /// </summary>
        [DataMember]
        public string fj_name
        {
            // No duplicate-name check happens in this setter; the check its comment asks for must
            // be done before assignment.
            set
            {
                _fj_name = value;
            }
            get
            {
                return _fj_name;
            }
        }

        /// <summary>
        /// 附件地址
        /// </summary>
        [DataMember]
        public string fj_url
        {
            // Stored as given; no URL validation.
            set
            {
                _fj_url = value;
            }
            get
            {
                return _fj_url;
            }
        }

        /// <summary>
        /// 附件大小
        /// </summary>
        [DataMember]
        public string fj_size
        {
            set
            {
                _fj_size = value;
            }
            get
            {
                return _fj_size;
            }
        }

        /// <summary>
        /// 状态(1:有效，0:无效)(默认为1，附件上传成功后为1)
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
