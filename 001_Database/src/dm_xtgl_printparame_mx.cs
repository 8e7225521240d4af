using System;
using System.Runtime.Serialization; /* 此命名空间包含序列化或反序列化数据时所使用的类 */
using eroStandComm; /* 默认值 eroStandComm.DefaultValue.DefaultValueForString, eroStandComm.DefaultValue.DefaultValueForByte, eroStandComm.DefaultValue.DefaultValueForInt, eroStandComm.DefaultValue.DefaultValueForDecimal, eroStandComm.DefaultValue.DefaultValueForDouble, eroStandComm.DefaultValue.DefaultValueForDate, eroStandComm.DefaultValue.DefaultValueForNullDate */

namespace Database {
    /// <summary>
    /// 设置热敏打印机参数(主表)
    /// </summary>
    [DataContract] /* 说明可将类序列化 */
    public class dm_xtgl_printparame_mx {

        #region 字段

        /* 以下私有成员为数据类的字段, 相当于表的列, 以及在 [dm_xtgl_printparame_mx] 中的定义 */
        /// <summary>
        /// 用户ID
        /// </summary>
        private string _yhid = string.Empty;
        /// <summary>
        /// 明细单位ID
        /// </summary>
        private string _xmid = string.Empty;
        /// <summary>
        /// 打印模板编码
        /// </summary>
        private string _printcode = string.Empty;
        /// <summary>
        /// 打印分栏编码
        /// </summary>
        private string _contentCode = string.Empty;
        /// <summary>
        /// 打印分栏名称
        /// </summary>
        private string _contentName = string.Empty;
        /// <summary>
        /// 打印分栏del队列
        /// </summary>
        private int _contentIndex = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 打印分栏Top
        /// </summary>
        private int _contentTop = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 分栏单位高度
        /// </summary>
        private int _contentHeight = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 打印分栏del队列
        /// </summary>
        private int _rowIndex = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 内容位置
        /// </summary>
        private string _rowCode = string.Empty;
        /// <summary>
        /// Code内容Top
        /// </summary>
        private int _rowTop = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 打印分栏del队列
        /// </summary>
        private int _colIndex = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 内容Code
        /// </summary>
        private string _colCode = string.Empty;
        /// <summary>
        /// 内容名称
        /// </summary>
        private string _colName = string.Empty;
        /// <summary>
        /// 内容文本
        /// </summary>
        private string _viewText = string.Empty;
        /// <summary>
        /// 内容Top
        /// </summary>
        private int _colTop = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 内容Bottom
        /// </summary>
        private int _colBottom = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 内容Left
        /// </summary>
        private int _colLeft = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 内容Right
        /// </summary>
        private int _colRight = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 内容Width
        /// </summary>
        private int _colWidth = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 内容Align
        /// </summary>
        private string _colAlign = string.Empty;
        /// <summary>
        /// 每行的下端偏移
        /// </summary>
        private int _colMarginTop = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 自动调整行
        /// </summary>
        private bool _autoSize = false;
        /// <summary>
        /// 可以打印
        /// </summary>
        private bool _bePrint = false;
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
        public dm_xtgl_printparame_mx() {
        }

        #endregion

        #region 属性

        /* 以下为数据类的属性(序列化属性)和字段的Get和Set方法, 一一对应 */
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string UserId {
            // Each row in this class is one cell of a template layout, identified by section, row
            // and column indexes under a printcode.
            get { return _yhid; }
            set { _yhid = value; }
        }

        /// <summary>
        /// 明细单位ID
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string ItemId {
            // ItemId names this layout row; the class holds no uniqueness check against other
            // rows.
            get { return _xmid; }
            set { _xmid = value; }
        }

        /// <summary>
        /// 打印模板编码
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string printcode {
            // Links the row to its template's printcode. Nothing here verifies that the template
            // exists.
            get { return _printcode; }
            set { _printcode = value; }
        }

        /// <summary>
        /// 打印分栏编码
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string contentCode {
            get { return _contentCode; }
            set { _contentCode = value; }
        }

        /// <summary>
        /// 打印分栏名称
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string contentName {
            get { return _contentName; }
            set { _contentName = value; }
        }

        /// <summary>
        /// 打印分栏del队列
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int contentIndex {
            // contentIndex, rowIndex and colIndex are plain integers with no range or ordering
            // enforcement. Duplicates are possible unless the caller prevents them.
            get { return _contentIndex; }
            set { _contentIndex = value; }
        }

        /// <summary>
        /// 打印分栏Top
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int contentTop {
            // contentTop plus contentHeight bound a section, for example top 10 and height 40 give
            // 10 to 50. This class does not compute or check that.
            get { return _contentTop; }
            set { _contentTop = value; }
        }

        /// <summary>
        /// 分栏单位高度
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int contentHeight {
            get { return _contentHeight; }
            set { _contentHeight = value; }
        }

        /// <summary>
        /// 打印分栏del队列
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int rowIndex {
            get { return _rowIndex; }
            set { _rowIndex = value; }
        }

        /// <summary>
        /// 内容位置
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string rowCode {
            // rowCode is a string, while rowIndex is an int; the two are stored independently.
            get { return _rowCode; }
            set { _rowCode = value; }
        }

        /// <summary>
        /// Code内容Top
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int rowTop {
            // rowTop is a separate integer from contentTop; nothing here adds them.
            get { return _rowTop; }
            set { _rowTop = value; }
        }

        /// <summary>
        /// 打印分栏del队列
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int colIndex {
            get { return _colIndex; }
            set { _colIndex = value; }
        }

        /// <summary>
        /// 内容Code
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string colCode {
            get { return _colCode; }
            set { _colCode = value; }
        }

        /// <summary>
        /// 内容名称
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string colName {
            get { return _colName; }
            set { _colName = value; }
        }

        /// <summary>
        /// 内容文本
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string viewText {
            // viewText is the text for the cell and may be null after deserialization or
            // assignment.
            get { return _viewText; }
            set { _viewText = value; }
        }

        /// <summary>
        /// 内容Top
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int colTop {
            // colTop, colBottom, colLeft, colRight and colWidth are stored independently, so
            // colWidth is not derived from colRight minus colLeft. For example, left 5, right 25
            // and width 30 can coexist.
            get { return _colTop; }
            set { _colTop = value; }
        }

        /// <summary>
        /// 内容Bottom
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int colBottom {
            get { return _colBottom; }
            set { _colBottom = value; }
        }

        /// <summary>
        /// 内容Left
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int colLeft {
            get { return _colLeft; }
            set { _colLeft = value; }
        }

        /// <summary>
        /// 内容Right
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int colRight {
            get { return _colRight; }
            set { _colRight = value; }
        }

        /// <summary>
        /// 内容Width
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int colWidth {
            get { return _colWidth; }
            set { _colWidth = value; }
        }

        /// <summary>
        /// 内容Align
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public string colAlign {
            // Alignment is a free-text value; no set of allowed strings is enforced here.
            get { return _colAlign; }
            set { _colAlign = value; }
        }

        /// <summary>
        /// 每行的下端偏移
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public int colMarginTop {
            // An integer offset that may be negative or zero, since the setter does not check it.
            get { return _colMarginTop; }
            set { _colMarginTop = value; }
        }

        /// <summary>
        /// 自动调整行
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public bool autoSize {
            // Defaults to false on construction, and also on deserialization when the member is
            // missing, because bool's zero value is false.
            get { return _autoSize; }
            set { _autoSize = value; }
        }

        /// <summary>
        /// 可以打印
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public bool bePrint {
            // bePrint defaults to false, so a row built without setting it is marked as not
            // printable.
            get { return _bePrint; }
            set { _bePrint = value; }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public byte Status {
            // Byte status 0 to 255; its codes are defined elsewhere.
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// 上次修改时间
        /// </summary>
        [DataMember] /* 序列化属性 DataMember-作用于字段或属性, 将当前字段或属性进行序列化 */
        public DateTime last_modified {
            // DateTime.MinValue after deserialization if absent, instead of the
            // DefaultValueForNullDate initializer.
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        #endregion
    }
}
