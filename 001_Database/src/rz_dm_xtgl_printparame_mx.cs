/*
 * Holds one column entry of a print layout, with fields grouped by prefix: content fields, row
 * fields, and col fields covering code, name, the four edges, width, alignment and top margin. It
 * also has viewText for display and the flags autoSize and bePrint. printcode is the layout field
 * it shares with rz_dm_xtgl_printparame_local and rz_dm_xtgl_printparame_mx_local. Every property
 * is a plain get/set marked [DataMember], so positions and sizes are carried exactly as assigned
 * and never computed.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 
    ///创建日期：2021-09-24
    /// </summary>
    [DataContract]
    public class rz_dm_xtgl_printparame_mx
    {
        #region 变量

        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _xmid = string.Empty;
        /// <summary>
        /// Apart from the log, operator, state and time fields common to all these classes,
        /// _printcode is the only field this class and rz_dm_xtgl_printparame_local both declare.
        /// </summary>
        private string _printcode = string.Empty;
        private string _contentCode = string.Empty;
        private string _contentName = string.Empty;
        /// <summary>
        /// contentIndex, rowIndex and colIndex are independent ints with no range or uniqueness
        /// check. Two entries with identical indexes are both accepted, and ordering is left to
        /// whoever reads them.
        /// </summary>
        private int _contentIndex = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// contentTop and contentHeight are stored, never combined. For example, contentTop 100
        /// with contentHeight 40 does not record a bottom of 140, and rowTop is not checked to fall
        /// inside that span.
        /// </summary>
        private int _contentTop = DefaultValue.DefaultValueForInt;
        private int _contentHeight = DefaultValue.DefaultValueForInt;
        private int _rowIndex = DefaultValue.DefaultValueForInt;
        private string _rowCode = string.Empty;
        private int _rowTop = DefaultValue.DefaultValueForInt;
        private int _colIndex = DefaultValue.DefaultValueForInt;
        private string _colCode = string.Empty;
        private string _colName = string.Empty;
        /// <summary>
        /// _viewText is kept apart from _colName, so changing one never updates the other.
        /// </summary>
        private string _viewText = string.Empty;
        private int _colTop = DefaultValue.DefaultValueForInt;
        private int _colBottom = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// colLeft, colRight and colWidth are kept separately. colLeft 20 with colWidth 80 leaves
        /// colRight at its initial value instead of 100, so whoever fills the object has to keep
        /// the three consistent when colRight - colLeft is expected to equal colWidth.
        /// </summary>
        private int _colLeft = DefaultValue.DefaultValueForInt;
        private int _colRight = DefaultValue.DefaultValueForInt;
        private int _colWidth = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// _colAlign is free text with no enumeration behind it, so any spelling is stored and
        /// serialized unchanged.
        /// </summary>
        private string _colAlign = string.Empty;
        private int _colMarginTop = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// _autoSize and _bePrint start false, the same as the bool default, so a deserialized
        /// object missing either member reads exactly like a newly created one, unlike the string
        /// and DefaultValue fields.
        /// </summary>
        private bool _autoSize = false;
        private bool _bePrint = false;
        /// <summary>
        /// _zt backs StateFlag as a byte, so state codes range from 0 to 255, and a wider int needs
        /// an explicit cast to be assigned.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region 属性
        /// <summary>
        /// 序列号
        /// </summary>
        [DataMember]
        public string LogId
        {
            // No DataMember here sets IsRequired, so incoming data may omit any member without a
            // deserialization error. The omitted property then keeps default(T), not the
            // initializer value.
            get { return _rzid; }
            set { _rzid = value; }
        }
        /// <summary>
        /// 创建人
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        /// <summary>
        /// 创建姓名
        /// </summary>
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        /// <summary>
        /// 操作时间
        /// </summary>
        [DataMember]
        public DateTime LogDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// 项目Id
        /// </summary>
        [DataMember]
        public string ItemId
        {
            get { return _xmid; }
            set { _xmid = value; }
        }
        /// <summary>
        /// 打印编码
        /// </summary>
        [DataMember]
        public string printcode
        {
            get { return _printcode; }
            set { _printcode = value; }
        }
        /// <summary>
        /// 内容编码
        /// </summary>
        [DataMember]
        public string contentCode
        {
            get { return _contentCode; }
            set { _contentCode = value; }
        }
        /// <summary>
        /// 内容名称
        /// </summary>
        [DataMember]
        public string contentName
        {
            get { return _contentName; }
            set { _contentName = value; }
        }
        /// <summary>
        /// 内容序号
        /// </summary>
        [DataMember]
        public int contentIndex
        {
            get { return _contentIndex; }
            set { _contentIndex = value; }
        }
        /// <summary>
        /// 内容Top值
        /// </summary>
        [DataMember]
        public int contentTop
        {
            get { return _contentTop; }
            set { _contentTop = value; }
        }
        /// <summary>
        /// 内容高度
        /// </summary>
        [DataMember]
        public int contentHeight
        {
            get { return _contentHeight; }
            set { _contentHeight = value; }
        }
        /// <summary>
        /// 行序号
        /// </summary>
        [DataMember]
        public int rowIndex
        {
            get { return _rowIndex; }
            set { _rowIndex = value; }
        }
        /// <summary>
        /// 行编码
        /// </summary>
        [DataMember]
        public string rowCode
        {
            get { return _rowCode; }
            set { _rowCode = value; }
        }
        /// <summary>
        /// 行上边距
        /// </summary>
        [DataMember]
        public int rowTop
        {
            get { return _rowTop; }
            set { _rowTop = value; }
        }
        /// <summary>
        /// 列序号
        /// </summary>
        [DataMember]
        public int colIndex
        {
            get { return _colIndex; }
            set { _colIndex = value; }
        }
        /// <summary>
        /// 列编码
        /// </summary>
        [DataMember]
        public string colCode
        {
            get { return _colCode; }
            set { _colCode = value; }
        }
        /// <summary>
        /// 列名称
        /// </summary>
        [DataMember]
        public string colName
        {
            get { return _colName; }
            set { _colName = value; }
        }
        /// <summary>
        /// 显示值
        /// </summary>
        [DataMember]
        public string viewText
        {
            get { return _viewText; }
            set { _viewText = value; }
        }
        /// <summary>
        /// 列顶部值
        /// </summary>
        [DataMember]
        public int colTop
        {
            get { return _colTop; }
            set { _colTop = value; }
        }
        /// <summary>
        /// 列底部值
        /// </summary>
        [DataMember]
        public int colBottom
        {
            get { return _colBottom; }
            set { _colBottom = value; }
        }
        /// <summary>
        /// 列左侧值
        /// </summary>
        [DataMember]
        public int colLeft
        {
            get { return _colLeft; }
            set { _colLeft = value; }
        }
        /// <summary>
        /// 列右侧值
        /// </summary>
        [DataMember]
        public int colRight
        {
            get { return _colRight; }
            set { _colRight = value; }
        }
        /// <summary>
        /// 列宽值
        /// </summary>
        [DataMember]
        public int colWidth
        {
            get { return _colWidth; }
            set { _colWidth = value; }
        }
        /// <summary>
        /// 列对齐方式
        /// </summary>
        [DataMember]
        public string colAlign
        {
            get { return _colAlign; }
            set { _colAlign = value; }
        }
        /// <summary>
        /// 列上边距
        /// </summary>
        [DataMember]
        public int colMarginTop
        {
            get { return _colMarginTop; }
            set { _colMarginTop = value; }
        }
        /// <summary>
        /// 是否自动调整大小
        /// </summary>
        [DataMember]
        public bool autoSize
        {
            get { return _autoSize; }
            set { _autoSize = value; }
        }
        /// <summary>
        /// 是否打印
        /// </summary>
        [DataMember]
        public bool bePrint
        {
            get { return _bePrint; }
            set { _bePrint = value; }
        }
        /// <summary>
        /// 状态标志
        /// </summary>
        [DataMember]
        public byte StateFlag
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// 最后更新时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }


        #endregion
    }
}
