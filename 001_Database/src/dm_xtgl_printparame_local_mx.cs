using System;
using System.Runtime.Serialization; /* 此命名空间包含序列化或反序列化数据时所使用的类 */
using eroStandComm; /* 默认值 eroStandComm.DefaultValue.DefaultValueForString, eroStandComm.DefaultValue.DefaultValueForByte, eroStandComm.DefaultValue.DefaultValueForInt, eroStandComm.DefaultValue.DefaultValueForDecimal, eroStandComm.DefaultValue.DefaultValueForDouble, eroStandComm.DefaultValue.DefaultValueForDate, eroStandComm.DefaultValue.DefaultValueForNullDate */

namespace Database {
    /// <summary>
    /// 设置热敏打印机参数 (子表)
    /// </summary>
    [DataContract] /* 说明可将类序列化 */
    public class dm_xtgl_printparame_local_mx {

        #region 字段

        /* 以下私有成员为数据类的字段, 相当于表的列, 以及在 [dm_xtgl_printparame_local_mx] 中的定义 */
        /// <summary>
        /// 用户ID
        /// </summary>
        private string _yhid = string.Empty;
        /// <summary>
        /// 明细单位ID
        /// </summary>
        private string _xmid = string.Empty;
        /// <summary>
        /// 打印实数据列ID
        /// </summary>
        private string _sjid = string.Empty;
        /// <summary>
        /// 按行读取（0为记录显示模式）
        /// </summary>
        private int _rownumber = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 默认值 (显示模式)
        /// </summary>
        private string _keyvalue = string.Empty;
        /// <summary>
        /// 自定义名称
        /// </summary>
        private string _mc = string.Empty;
        /// <summary>
        /// 移动位置
        /// </summary>
        private decimal _mleft = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 移动高度
        /// </summary>
        private decimal _mtop = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 报值说明
        /// </summary>
        private string _bzsm = string.Empty;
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
        public dm_xtgl_printparame_local_mx() {
        }

        #endregion

        #region 属性

        /* 以下为数据类的属性(序列化属性)和字段的Get和Set方法, 一一对应 */
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string UserId {
            // Serialized as UserId. The contract name follows the property, not the field _yhid.
            get { return _yhid; }
            set { _yhid = value; }
        }

        /// <summary>
        /// 明细单位ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string ItemId {
            // ItemId identifies this layout row; ParentId below links it to a print data column.
            get { return _xmid; }
            set { _xmid = value; }
        }

        /// <summary>
        /// 打印实数据列ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string ParentId {
            // The property name ParentId is what goes on the wire, even though the field and its
            // note describe a print data column ID (_sjid).
            get { return _sjid; }
            set { _sjid = value; }
        }

        /// <summary>
        /// 按行读取（0为记录显示模式）
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int rownumber {
            // Per the field note, 0 selects record display mode and other values read by row. The
            // setter accepts negatives as well.
            get { return _rownumber; }
            set { _rownumber = value; }
        }

        /// <summary>
        /// 默认值 (显示模式)
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string keyvalue {
            // Default text used in display mode; it is stored verbatim, and null is allowed.
            get { return _keyvalue; }
            set { _keyvalue = value; }
        }

        /// <summary>
        /// 自定义名称
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string Name {
            get { return _mc; }
            set { _mc = value; }
        }

        /// <summary>
        /// 移动位置
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public decimal mleft {
            // A decimal offset, unlike the integer layout values in the template classes. Mixing
            // the two needs an explicit conversion.
            get { return _mleft; }
            set { _mleft = value; }
        }

        /// <summary>
        /// 移动高度
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public decimal TopMargin {
            // TopMargin wraps the vertical offset _mtop; a deserialized payload without it yields
            // 0m.
            get { return _mtop; }
            set { _mtop = value; }
        }

        /// <summary>
        /// 报值说明
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string Description {
            // Free-text description; a payload that omits it deserializes to null, not empty.
            get { return _bzsm; }
            set { _bzsm = value; }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public byte Status {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// 上次修改时间
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public DateTime last_modified {
            // Left as DateTime.MinValue when absent from a deserialized payload, since field
            // initializers do not run.
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        #endregion
    }
}
