using System;
using System.Runtime.Serialization; /* 此命名空间包含序列化或反序列化数据时所使用的类 */
using eroStandComm; /* 默认值 eroStandComm.DefaultValue.DefaultValueForString, eroStandComm.DefaultValue.DefaultValueForByte, eroStandComm.DefaultValue.DefaultValueForInt, eroStandComm.DefaultValue.DefaultValueForDecimal, eroStandComm.DefaultValue.DefaultValueForDouble, eroStandComm.DefaultValue.DefaultValueForDate, eroStandComm.DefaultValue.DefaultValueForNullDate */

namespace Database {
    /// <summary>
    /// 操作对象
    /// </summary>
    [DataContract] /* 说明可将类序列化 */
    public partial class OperationObject {

        #region 字段

        /* 以下私有成员为数据类的字段, 相当于表的列, 以及在 [dm_xtgl_qxgl_czdx] 中的定义 */
        /// <summary>
        /// 用户ID
        /// </summary>
        private string _yhid = string.Empty;
        /// <summary>
        /// 对象ID
        /// </summary>
        private string _dxid = string.Empty;
        /// <summary>
        /// 对象类别ID czlb示例样本
        /// </summary>
        private string _dxlbid = string.Empty;
        /// <summary>
        /// 代码(编号)
        /// </summary>
        private string _dxdm = string.Empty;
        /// <summary>
        /// 名称
        /// </summary>
        private string _dxmc = string.Empty;
        /// <summary>
        /// 适用状态
        /// </summary>
        private bool _syzt = false;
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
        public OperationObject() {
        }

        #endregion

        #region 属性

        /* 以下为数据类的属性(序列化属性)和字段的Get和Set方法, 一一对应 */
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string UserId {
            // Maps to table dm_xtgl_qxgl_czdx; the contract uses property names such as UserId and
            // ObjectId, not column names.
            get { return _yhid; }
            set { _yhid = value; }
        }

        /// <summary>
        /// 对象ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string ObjectId {
            // ObjectId is the object key; empty and null are both possible values.
            get { return _dxid; }
            set { _dxid = value; }
        }

        /// <summary>
        /// 对象类别ID czlb示例样本
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string ObjectTypeId {
            // ObjectTypeId refers to an object category; nothing here checks that the category
            // exists.
            get { return _dxlbid; }
            set { _dxlbid = value; }
        }

        /// <summary>
        /// 代码(编号)
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string ObjectCode {
            // A code string compared as text where it is used; this class does not trim or
            // normalise it.
            get { return _dxdm; }
            set { _dxdm = value; }
        }

        /// <summary>
        /// 名称
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string ObjectName {
            get { return _dxmc; }
            set { _dxmc = value; }
        }

        /// <summary>
        /// 适用状态
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public bool IsEnabled {
            // IsEnabled is a bool separate from the byte Status; the two can disagree, since
            // neither setter touches the other.
            get { return _syzt; }
            set { _syzt = value; }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public byte Status {
            // Byte status 0 to 255, independent of IsEnabled.
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// 上次修改时间
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public DateTime last_modified {
            // DateTime.MinValue if the payload omits it.
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        #endregion
    }
}
