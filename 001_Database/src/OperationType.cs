using System;
using System.Runtime.Serialization; /* 此命名空间包含序列化或反序列化数据时所使用的类 */
using eroStandComm; /* 默认值 eroStandComm.DefaultValue.DefaultValueForString, eroStandComm.DefaultValue.DefaultValueForByte, eroStandComm.DefaultValue.DefaultValueForInt, eroStandComm.DefaultValue.DefaultValueForDecimal, eroStandComm.DefaultValue.DefaultValueForDouble, eroStandComm.DefaultValue.DefaultValueForDate, eroStandComm.DefaultValue.DefaultValueForNullDate */

namespace Database {
    /// <summary>
    /// 操作类型
    /// </summary>
    [DataContract] /* 说明可将类序列化 */
    public partial class OperationType {

        #region 字段

        /* 以下私有成员为数据类的字段, 相当于表的列, 以及在 [dm_xtgl_qxgl_czlx] 中的定义 */
        /// <summary>
        /// 用户ID
        /// </summary>
        private string _yhid = string.Empty;
        /// <summary>
        /// 操作类型ID
        /// </summary>
        private string _lxid = string.Empty;
        /// <summary>
        /// 排序数
        /// </summary>
        private string _sx = string.Empty;
        /// <summary>
        /// 代码(编号)
        /// </summary>
        private string _czdm = string.Empty;
        /// <summary>
        /// 名称
        /// </summary>
        private string _czmc = string.Empty;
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
        public OperationType() {
        }

        #endregion

        #region 属性

        /* 以下为数据类的属性(序列化属性)和字段的Get和Set方法, 一一对应 */
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string UserId {
            // Maps to table dm_xtgl_qxgl_czlx; the wire names come from the properties.
            get { return _yhid; }
            set { _yhid = value; }
        }

        /// <summary>
        /// 操作类型ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string TypeId {
            // TypeId is the operation type key.
            get { return _lxid; }
            set { _lxid = value; }
        }

        /// <summary>
        /// 排序数
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string Attribute {
            // Serialized as Attribute but holds the sort value _sx as a string, so text ordering
            // puts "10" before "9". Parse it first to sort numerically.
            get { return _sx; }
            set { _sx = value; }
        }

        /// <summary>
        /// 代码(编号)
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string OperationCode {
            // The operation code is stored as given, with no case or whitespace normalisation.
            get { return _czdm; }
            set { _czdm = value; }
        }

        /// <summary>
        /// 名称
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string OperationName {
            // The display name is free text and may be null after deserialization.
            get { return _czmc; }
            set { _czmc = value; }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public byte Status {
            // Byte status; values 0 to 255 are all accepted.
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// 上次修改时间
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public DateTime last_modified {
            // DateTime.MinValue when absent from deserialized data, since field initializers do
            // not run then.
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        #endregion
    }
}
