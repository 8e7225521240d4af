using System;
using System.Runtime.Serialization; /* 此命名空间包含序列化或反序列化数据时所使用的类 */
using eroStandComm; /* 默认值 eroStandComm.DefaultValue.DefaultValueForString, eroStandComm.DefaultValue.DefaultValueForByte, eroStandComm.DefaultValue.DefaultValueForInt, eroStandComm.DefaultValue.DefaultValueForDecimal, eroStandComm.DefaultValue.DefaultValueForDouble, eroStandComm.DefaultValue.DefaultValueForDate, eroStandComm.DefaultValue.DefaultValueForNullDate */

namespace Database {
    /// <summary>
    /// 保健育龄保健讲稿
    /// </summary>
    [DataContract] /* 说明可将类序列化 */
    public class dm_xtgl_qjyl_articles {

        #region 字段

        /* 以下私有成员为数据类的字段, 相当于表的列, 以及在 [dm_xtgl_qjyl_articles] 中的定义 */
        /// <summary>
        /// 用户ID
        /// </summary>
        private string _yhid = string.Empty;
        /// <summary>
        /// 讲稿ID
        /// </summary>
        private string _dyid = string.Empty;
        /// <summary>
        /// 所属栏目
        /// </summary>
        private string _dy_group = string.Empty;
        /// <summary>
        /// 讲稿标题
        /// </summary>
        private string _dy_title = string.Empty;
        /// <summary>
        /// 分类
        /// </summary>
        private string _dy_fl = string.Empty;
        /// <summary>
        /// 讲稿标签
        /// </summary>
        private string _dy_tag = string.Empty;
        /// <summary>
        /// 排序数
        /// </summary>
        private int _dy_number = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 关键字
        /// </summary>
        private string _dy_keywords = string.Empty;
        /// <summary>
        /// 链接地址
        /// </summary>
        private string _dy_url = string.Empty;
        /// <summary>
        /// 讲稿图片
        /// </summary>
        private string _dy_headimg = string.Empty;
        /// <summary>
        /// 阅读数
        /// </summary>
        private int _dy_yd = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 收藏数
        /// </summary>
        private int _dy_sc = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 讲稿简介
        /// </summary>
        private string _bz = string.Empty;
        /// <summary>
        /// 单位ID
        /// </summary>
        private string _dwid = string.Empty;
        /// <summary>
        /// 状态
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 上次修改时间
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        #endregion

        #region 构造函数

        /// <summary>
        /// 构造函数
        /// </summary>
        public dm_xtgl_qjyl_articles() {
        }

        #endregion

        #region 属性

        /* 以下为数据类的属性(序列化属性)和字段的Get和Set方法, 一一对应 */
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string UserId {
            // Serialized as UserId; the contract name follows the property.
            get { return _yhid; }
            set { _yhid = value; }
        }

        /// <summary>
        /// 讲稿ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string ArticleId {
            // ArticleId is the key of the talk entry; no format or uniqueness check is made here.
            get { return _dyid; }
            set { _dyid = value; }
        }

        /// <summary>
        /// 所属栏目
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string dy_group {
            // Column or group name as text; any string is accepted.
            get { return _dy_group; }
            set { _dy_group = value; }
        }

        /// <summary>
        /// 讲稿标题
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string dy_title {
            get { return _dy_title; }
            set { _dy_title = value; }
        }

        /// <summary>
        /// 分类
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string Category {
            // Category wraps _dy_fl and goes on the wire as Category.
            get { return _dy_fl; }
            set { _dy_fl = value; }
        }

        /// <summary>
        /// 讲稿标签
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string dy_tag {
            // Tags and keywords are single strings; any splitting into separate values happens
            // outside this class.
            get { return _dy_tag; }
            set { _dy_tag = value; }
        }

        /// <summary>
        /// 排序数
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int dy_number {
            // A numeric sort key, so 9 sorts before 10. Negatives and duplicates are accepted.
            get { return _dy_number; }
            set { _dy_number = value; }
        }

        /// <summary>
        /// 关键字
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string dy_keywords {
            get { return _dy_keywords; }
            set { _dy_keywords = value; }
        }

        /// <summary>
        /// 链接地址
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string dy_url {
            // The link is stored as text with no format check.
            get { return _dy_url; }
            set { _dy_url = value; }
        }

        /// <summary>
        /// 讲稿图片
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string dy_headimg {
            // Holds a text reference to the image, not the image data.
            get { return _dy_headimg; }
            set { _dy_headimg = value; }
        }

        /// <summary>
        /// 阅读数
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int ReadCount {
            // A plain int with no increment logic here; updating it as read and write is not
            // atomic, so concurrent increments done elsewhere can lose counts. At int.MaxValue,
            // unchecked addition wraps negative.
            get { return _dy_yd; }
            set { _dy_yd = value; }
        }

        /// <summary>
        /// 收藏数
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int FavoriteCount {
            // The same as ReadCount: a stored number only, with no lower bound, so it can be set
            // negative.
            get { return _dy_sc; }
            set { _dy_sc = value; }
        }

        /// <summary>
        /// 讲稿简介
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string Remark {
            // Remark holds the talk summary from column bz.
            get { return _bz; }
            set { _bz = value; }
        }

        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string UnitId {
            // UnitId scopes the entry to a unit; nothing checks it here.
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public byte Status {
            // Byte status; the meaning of each value is defined elsewhere.
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// 上次修改时间
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public DateTime last_modified {
            // DateTime.MinValue when absent from deserialized input.
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        #endregion
    }
}
