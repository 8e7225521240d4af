/*
 * Stores one print layout setting: a code and name, the paper size both as text and as separate
 * width and height, line height, four margins, a unit, feed method and font, tied to a module and
 * a unit id. All measurements are plain ints; their scale is named only by the unit string, and
 * nothing here converts between units. Each property reads and writes a single field with no
 * checks.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： dm_xtgl_printparame 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class dm_xtgl_printparame
    {

        #region Model
        private string _yhid = string.Empty;
        private string _printcode = string.Empty;
        private string _printname = string.Empty;
        /// <summary>
        /// _printsize holds the size as text, while _sizeWidth and _sizeHeight hold it as numbers.
        /// Each setter writes only its own field, so setting printsize to 210*297 leaves sizeWidth
        /// and sizeHeight unchanged.
        /// </summary>
        private string _printsize = string.Empty;
        /// <summary>
        /// Width and height are ints, so fractional sizes cannot be stored exactly. An explicit
        /// cast of 8.5 to int truncates it to 8 before assignment.
        /// </summary>
        private int _sizeWidth = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _sizeHeight = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _lineHeight = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// The four padding fields are independent. Nothing checks them against sizeWidth or
        /// sizeHeight, so margins of 60 and 50 on a width of 100 are stored without complaint.
        /// </summary>
        private int _paddingTop = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _paddingBottom = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _paddingLeft = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _paddingRight = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// _unit and _feedMethod are free strings rather than enums, so any spelling is stored and
        /// the listed choices are not enforced.
        /// </summary>
        private string _unit = string.Empty;
        private string _feedMethod = string.Empty;
        /// <summary>
        /// _fontSize is an int, so a fractional font size cannot be held; _fontFamily accepts any
        /// string.
        /// </summary>
        private int _fontSize = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _fontFamily = string.Empty;
        /// <summary>
        /// _mkid and _dwid back ModuleId and UnitId. The class does not require either one to be
        /// set, so both can stay empty strings.
        /// </summary>
        private string _mkid = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// last_modified starts at the shared null-date default, and no other setter in the class
        /// touches it.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 打印编码
        /// </summary>
        [DataMember]
        public string printcode
        {
            set { _printcode = value; }
            get { return _printcode; }
        }
        /// <summary>
        /// 打印名称
        /// </summary>
        [DataMember]
        public string printname
        {
            set { _printname = value; }
            get { return _printname; }
        }
        /// <summary>
        /// 打印尺寸：width*height
        /// </summary>
        [DataMember]
        public string printsize
        {
            set { _printsize = value; }
            get { return _printsize; }
        }
        /// <summary>
        /// 宽度
        /// </summary>
        [DataMember]
        public int sizeWidth
        {
            set { _sizeWidth = value; }
            get { return _sizeWidth; }
        }
        /// <summary>
        /// 长度
        /// </summary>
        [DataMember]
        public int sizeHeight
        {
            set { _sizeHeight = value; }
            get { return _sizeHeight; }
        }
        /// <summary>
        /// 打印单元之间最小高度
        /// </summary>
        [DataMember]
        public int lineHeight
        {
            // lineHeight is an int with no minimum, so 0 or a negative value is accepted.
            set { _lineHeight = value; }
            get { return _lineHeight; }
        }
        /// <summary>
        /// 打印区域距离印纸上边缘距离
        /// </summary>
        [DataMember]
        public int paddingTop
        {
            set { _paddingTop = value; }
            get { return _paddingTop; }
        }
        /// <summary>
        /// 打印区域距离印纸下边缘距离
        /// </summary>
        [DataMember]
        public int paddingBottom
        {
            set { _paddingBottom = value; }
            get { return _paddingBottom; }
        }
        /// <summary>
        /// 打印区域距离印纸左边缘距离
        /// </summary>
        [DataMember]
        public int paddingLeft
        {
            set { _paddingLeft = value; }
            get { return _paddingLeft; }
        }
        /// <summary>
        /// 打印区域距离印纸右边缘距离
        /// </summary>
        [DataMember]
        public int paddingRight
        {
            set { _paddingRight = value; }
            get { return _paddingRight; }
        }
        /// <summary>
        /// 单位：英寸inch,厘米cm,毫米mm,像素px,点pt
        /// </summary>
        [DataMember]
        public string unit
        {
            set { _unit = value; }
            get { return _unit; }
        }
        /// <summary>
        /// 输纸方式：纵向竖版，横向横版
        /// </summary>
        [DataMember]
        public string feedMethod
        {
            set { _feedMethod = value; }
            get { return _feedMethod; }
        }
        /// <summary>
        /// 字体大小
        /// </summary>
        [DataMember]
        public int fontSize
        {
            set { _fontSize = value; }
            get { return _fontSize; }
        }
        /// <summary>
        /// 字体家族
        /// </summary>
        [DataMember]
        public string fontFamily
        {
            set { _fontFamily = value; }
            get { return _fontFamily; }
        }
        /// <summary>
        /// 模块id
        /// </summary>
        [DataMember]
        public string ModuleId
        {
            set { _mkid = value; }
            get { return _mkid; }
        }
        /// <summary>
        /// 单位id
        /// </summary>
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 状态，0表示正常，其他为删除
        /// </summary>
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 服务器更新时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
