using System;
using System.Runtime.Serialization; /* 此命名空间包含序列化或反序列化数据时所使用的类 */
using eroStandComm; /* 默认值 eroStandComm.DefaultValue.DefaultValueForString, eroStandComm.DefaultValue.DefaultValueForByte, eroStandComm.DefaultValue.DefaultValueForInt, eroStandComm.DefaultValue.DefaultValueForDecimal, eroStandComm.DefaultValue.DefaultValueForDouble, eroStandComm.DefaultValue.DefaultValueForDate, eroStandComm.DefaultValue.DefaultValueForNullDate */

namespace Database {
    /// <summary>
    /// 设置热敏打印机参数
    /// </summary>
    [DataContract] /* 说明可将类序列化 */
    public class dm_xtgl_printparame_local {

        #region 字段

        /* 以下私有成员为数据类的字段, 相当于表的列, 以及在 [dm_xtgl_printparame_local] 中的定义 */
        /// <summary>
        /// 用户ID
        /// </summary>
        private string _yhid = string.Empty;
        /// <summary>
        /// 科室ID
        /// </summary>
        private string _ksid = string.Empty;
        /// <summary>
        /// 人员ID
        /// </summary>
        private string _ryid = string.Empty;
        /// <summary>
        /// 打印模板编码
        /// </summary>
        private string _printcode = string.Empty;
        /// <summary>
        /// 打印模板名称
        /// </summary>
        private string _printname = string.Empty;
        /// <summary>
        /// 纸张规格 crystal_printsize.printsize
        /// </summary>
        private string _printsize = string.Empty;
        /// <summary>
        /// 纸张宽度
        /// </summary>
        private int _sizeWidth = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 纸张高度 0代表撕纸位置
        /// </summary>
        private int _sizeHeight = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 默认行距
        /// </summary>
        private int _lineHeight = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 纸张留白 - Top
        /// </summary>
        private int _paddingTop = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 纸张留白 - Bottom
        /// </summary>
        private int _paddingBottom = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 纸张留白 - Left
        /// </summary>
        private int _paddingLeft = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 纸张留白 - Right
        /// </summary>
        private int _paddingRight = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 纸张单位 (mm)
        /// </summary>
        private string _unit = string.Empty;
        /// <summary>
        /// 进纸类型 (0:微推进 1:吐纸 2:切纸)
        /// </summary>
        private string _feedMethod = string.Empty;
        /// <summary>
        /// 文字大小
        /// </summary>
        private int _fontSize = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 文字类型
        /// </summary>
        private string _fontFamily = string.Empty;
        /// <summary>
        /// 模块ID
        /// </summary>
        private string _mkid = string.Empty;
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
        public dm_xtgl_printparame_local() {
        }

        #endregion

        #region 属性

        /* 以下为数据类的属性(序列化属性)和字段的Get和Set方法, 一一对应 */
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string UserId {
            // Serialized under the property name UserId, not the column name yhid, so renaming
            // this property changes the data contract that callers exchange.
            get { return _yhid; }
            // Stored as given with no check; null can replace the empty-string default, so readers
            // should not assume a non-null value.
            set { _yhid = value; }
        }

        /// <summary>
        /// 科室ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string DepartmentId {
            // DepartmentId and StaffId, together with UserId, let a template row belong to one
            // department and one staff member.
            get { return _ksid; }
            set { _ksid = value; }
        }

        /// <summary>
        /// 人员ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string StaffId {
            // The data contract serializer does not run field initializers when it deserializes,
            // so if a payload omits this member the field is null rather than empty.
            get { return _ryid; }
            set { _ryid = value; }
        }

        /// <summary>
        /// 打印模板编码
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string printcode {
            // printcode is the template key that the detail rows in dm_xtgl_printparame_mx and
            // dm_xtgl_printparame_mx_local also carry.
            get { return _printcode; }
            set { _printcode = value; }
        }

        /// <summary>
        /// 打印模板名称
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string printname {
            get { return _printname; }
            set { _printname = value; }
        }

        /// <summary>
        /// 纸张规格 crystal_printsize.printsize
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string printsize {
            // Holds a paper-size code as text, per the column note crystal_printsize.printsize;
            // the width and height below are separate values that nothing here keeps in step with
            // it.
            get { return _printsize; }
            set { _printsize = value; }
        }

        /// <summary>
        /// 纸张宽度
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int sizeWidth {
            get { return _sizeWidth; }
            set { _sizeWidth = value; }
        }

        /// <summary>
        /// 纸张高度 0代表撕纸位置
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int sizeHeight {
            // Per the field note, 0 means the height runs to the tear-off position rather than a
            // fixed length. Other values are not range-checked.
            get { return _sizeHeight; }
            set { _sizeHeight = value; }
        }

        /// <summary>
        /// 默认行距
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int lineHeight {
            // Integer only, so a fractional line spacing cannot be stored here.
            get { return _lineHeight; }
            set { _lineHeight = value; }
        }

        /// <summary>
        /// 纸张留白 - Top
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int paddingTop {
            // The four padding values are independent integers in the unit given by unit; nothing
            // checks that padding left plus right stays below sizeWidth.
            get { return _paddingTop; }
            set { _paddingTop = value; }
        }

        /// <summary>
        /// 纸张留白 - Bottom
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int paddingBottom {
            get { return _paddingBottom; }
            set { _paddingBottom = value; }
        }

        /// <summary>
        /// 纸张留白 - Left
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int paddingLeft {
            get { return _paddingLeft; }
            set { _paddingLeft = value; }
        }

        /// <summary>
        /// 纸张留白 - Right
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int paddingRight {
            get { return _paddingRight; }
            set { _paddingRight = value; }
        }

        /// <summary>
        /// 纸张单位 (mm)
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string unit {
            // Kept as free text; per the field note the expected value is mm, but any string is
            // accepted.
            get { return _unit; }
            set { _unit = value; }
        }

        /// <summary>
        /// 进纸类型 (0:微推进 1:吐纸 2:切纸)
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string feedMethod {
            // A string code, not an enum: per the field note, "0" means micro-feed, "1" means
            // eject and "2" means cut. Other strings pass through unchanged.
            get { return _feedMethod; }
            set { _feedMethod = value; }
        }

        /// <summary>
        /// 文字大小
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int fontSize {
            // An integer point size. A payload that omits it deserializes to 0, not to the
            // DefaultValueForInt initializer.
            get { return _fontSize; }
            set { _fontSize = value; }
        }

        /// <summary>
        /// 文字类型
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string fontFamily {
            get { return _fontFamily; }
            set { _fontFamily = value; }
        }

        /// <summary>
        /// 模块ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string ModuleId {
            get { return _mkid; }
            set { _mkid = value; }
        }

        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string UnitId {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public byte Status {
            // A single byte, so any value from 0 to 255 is stored; the meaning of each code is set
            // outside this class.
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// 上次修改时间
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public DateTime last_modified {
            // Starts at DefaultValueForNullDate on construction. After deserialization without
            // this member it is DateTime.MinValue, because initializers are skipped.
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        #endregion
    }
}
