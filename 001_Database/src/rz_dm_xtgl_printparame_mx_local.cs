/*
 * Holds the same column-layout record as rz_dm_xtgl_printparame_mx, field for field and in the
 * same order, with DepartmentId and StaffId inserted after printcode. Those two ids also appear on
 * rz_dm_xtgl_printparame_local, so a layout entry here is tied to a print code, a department id
 * and a staff id together. It is a DataContractSerializer contract of plain get/set properties;
 * nothing is validated or derived. Any change to the shared layout fields of
 * rz_dm_xtgl_printparame_mx must be mirrored here if the two contracts are to stay identical.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 本地打印参数配置明细表
    ///</summary>
    [DataContract]
    public class rz_dm_xtgl_printparame_mx_local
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
        /// _printcode, _ksid and _ryid line up with printcode, DepartmentId and StaffId on
        /// rz_dm_xtgl_printparame_local; these are the only layout-related fields the two classes
        /// share.
        /// </summary>
        private string _printcode = string.Empty;
        /// <summary>
        /// _ksid and _ryid back DepartmentId and StaffId and are the only members added over
        /// rz_dm_xtgl_printparame_mx. Copying a row from that class into this one must set them
        /// separately, or they stay string.Empty.
        /// </summary>
        private string _ksid = string.Empty;
        private string _ryid = string.Empty;
        private string _contentCode = string.Empty;
        private string _contentName = string.Empty;
        /// <summary>
        /// contentIndex, rowIndex and colIndex accept any int, zero and negatives included, and
        /// repeated values across entries are not rejected.
        /// </summary>
        private int _contentIndex = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// contentTop 30 with contentHeight 120 stores no bottom of 150; a consumer needing the
        /// bottom adds the two values itself.
        /// </summary>
        private int _contentTop = DefaultValue.DefaultValueForInt;
        private int _contentHeight = DefaultValue.DefaultValueForInt;
        private int _rowIndex = DefaultValue.DefaultValueForInt;
        private string _rowCode = string.Empty;
        /// <summary>
        /// rowTop and colMarginTop are separate offsets with no stated relation to contentTop or
        /// colTop, so none of them is recomputed when another changes.
        /// </summary>
        private int _rowTop = DefaultValue.DefaultValueForInt;
        private int _colIndex = DefaultValue.DefaultValueForInt;
        private string _colCode = string.Empty;
        private string _colName = string.Empty;
        private string _viewText = string.Empty;
        /// <summary>
        /// The four col edges and colWidth are independent ints. colTop 10 with colBottom 5 is
        /// accepted as given, with no swap and no check that bottom lies below top.
        /// </summary>
        private int _colTop = DefaultValue.DefaultValueForInt;
        private int _colBottom = DefaultValue.DefaultValueForInt;
        private int _colLeft = DefaultValue.DefaultValueForInt;
        private int _colRight = DefaultValue.DefaultValueForInt;
        private int _colWidth = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// _colAlign is an unconstrained string; an alignment value the reader does not recognise
        /// is still stored and serialized.
        /// </summary>
        private string _colAlign = string.Empty;
        private int _colMarginTop = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The two flags initialize to false, which is also what deserialization leaves when either
        /// member is absent, so for these two fields new and deserialized objects agree.
        /// </summary>
        private bool _autoSize = false;
        private bool _bePrint = false;
        private byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// _last_modified, like _rq, starts from DefaultValue.DefaultValueForNullDate for new
        /// objects and is never stamped by a setter, so it changes only when a caller assigns it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region 属性
        /// <summary>
        /// 序列号
        /// </summary>
        [DataMember]
        public string LogId
        {
            // Because no DataMember sets Order, placing DepartmentId and StaffId after printcode
            // does not fix their position on the wire; the serializer orders members
            // alphabetically by name.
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
        /// 科室ID
        /// </summary>
        [DataMember]
        public string DepartmentId
        {
            get { return _ksid; }
            set { _ksid = value; }
        }
        /// <summary>
        /// 人员ID
        /// </summary>
        [DataMember]
        public string StaffId
        {
            get { return _ryid; }
            set { _ryid = value; }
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
