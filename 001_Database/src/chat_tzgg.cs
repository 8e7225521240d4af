/*
 * Defines a serializable record with one private backing field per property; each property is a
 * bare get/set pair marked [DataMember], so data contract serialization reads and writes the
 * properties while the fields only hold the values. Field initializers give new instances empty
 * strings, false, and the shared DefaultValue constants for dates and the byte, so a freshly
 * constructed object holds no null string. Nothing in the type validates or links values; any rule
 * between members, such as which receiver fields apply together, is left to callers.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    using eroStandComm;

    /// <summary>
    /// [DataContract] makes serialization opt-in: only members marked [DataMember] travel, and each
    /// is named after its property, so renaming a property changes the serialized name.
    /// </summary>
    [DataContract]
    public class chat_tzgg
    {
        #region 字段

        /// <summary>
        /// Initializers run for new instances but not when DataContractSerializer rebuilds an
        /// object, because it skips constructors; a member absent from the incoming data is then
        /// null or zero instead of these defaults.
        /// </summary>
        private string _tzid = string.Empty;

        /// <summary>
        /// Dates start from DefaultValue.DefaultValueForNullDate, so code testing for an unset date
        /// must compare with that same constant.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;

        private string _title = string.Empty;

        private string _dqlx = string.Empty;

        private string _jslx = string.Empty;

        private string _dyb = string.Empty;

        private string _dybid = string.Empty;

        private string _ms = string.Empty;

        private bool _fj = false;

        private DateTime _yxq = DefaultValue.DefaultValueForNullDate;

        private string _fbr = string.Empty;

        private string _fbdwmc = string.Empty;

        private string _fbdwid = string.Empty;

        private string _fbr_czyid = string.Empty;

        private byte _zt = DefaultValue.DefaultValueForByte;

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion


        #region 构造函数

        /// <summary>
        /// Empty constructor; all starting values come from the field initializers.
        /// </summary>
        public chat_tzgg()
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
            // Accepts any string, including null; no trimming or format check happens.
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
        /// 日期
        /// </summary>
        [DataMember]
        public DateTime rq
        {
            set
            {
                _rq = value;
            }
            get
            {
                return _rq;
            }
        }

        /// <summary>
        /// 通知标题
        /// </summary>
        [DataMember]
        public string title
        {
            set
            {
                _title = value;
            }
            get
            {
                return _title;
            }
        }

        /// <summary>
        /// 大区类型(全部/华东/华南/华中/西北/西南/华北/东北)
        /// </summary>
        [DataMember]
        public string dqlx
        {
            set
            {
                _dqlx = value;
            }
            get
            {
                return _dqlx;
            }
        }

        /// <summary>
        /// 接收类型(选中大区后用作接收的登录类型)
        /// </summary>
        [DataMember]
        public string jslx
        {
            set
            {
                _jslx = value;
            }
            get
            {
                return _jslx;
            }
        }

        /// <summary>
        /// 接收单位(选中大区后用作接收的单位名称)
        /// </summary>
        [DataMember]
        public string dyb
        {
            set
            {
                _dyb = value;
            }
            get
            {
                return _dyb;
            }
        }

        /// <summary>
        /// 单位Id(选中接收单位后用作接收的单位)
        /// </summary>
        [DataMember]
        public string dybid
        {
            set
            {
                _dybid = value;
            }
            get
            {
                return _dybid;
            }
        }

        /// <summary>
        /// 通知描述
        /// </summary>
        [DataMember]
        public string ms
        {
            set
            {
                _ms = value;
            }
            get
            {
                return _ms;
            }
        }

        /// <summary>
        /// 附件(是否有附件消息记录)
        /// </summary>
        [DataMember]
        public bool fj
        {
            // Only a flag; chat_tzgg_mx also carries a tzid, but nothing here keeps this value in
            // step with such rows.
            set
            {
                _fj = value;
            }
            get
            {
                return _fj;
            }
        }

        /// <summary>
        /// 有效期
        /// </summary>
        [DataMember]
        public DateTime yxq
        {
            // Like the other dates, an unset value equals DefaultValue.DefaultValueForNullDate.
            set
            {
                _yxq = value;
            }
            get
            {
                return _yxq;
            }
        }

        /// <summary>
        /// 发布人(发布人名称)
        /// </summary>
        [DataMember]
        public string fbr
        {
            set
            {
                _fbr = value;
            }
            get
            {
                return _fbr;
            }
        }

        /// <summary>
        /// 发布单位名称(发布人单位名称)
        /// </summary>
        [DataMember]
        public string fbdwmc
        {
            set
            {
                _fbdwmc = value;
            }
            get
            {
                return _fbdwmc;
            }
        }

        /// <summary>
        /// 发布单位ID(发布人单位ID)
        /// </summary>
        [DataMember]
        public string fbdwid
        {
            set
            {
                _fbdwid = value;
            }
            get
            {
                return _fbdwid;
            }
        }

        /// <summary>
        /// 发布人操作员ID(发布人操作员ID)
        /// </summary>
        [DataMember]
        public string fbr_czyid
        {
            set
            {
                _fbr_czyid = value;
            }
            get
            {
                return _fbr_czyid;
            }
        }

        /// <summary>
        /// 状态(1:有效，-1：垃圾，0：无效)(默认为1，通知发布后为1)
        /// </summary>
        [DataMember]
        public byte zt
        {
            // Stored as a byte, so the range is 0 to 255; the value assigned is not checked here.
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
            // Not updated when other properties change; callers must set it themselves.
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
