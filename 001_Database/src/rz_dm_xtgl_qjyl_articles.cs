/*
 * Holds one article record: an id, group, title, category, tag, number, keywords, link, header
 * image, read and collect counters, a remark and a unit id. These sit between the same leading
 * operator and log fields and the trailing StateFlag and last_modified used by the print classes
 * in these files. Each property is a plain get/set over its own field and carries [DataMember], so
 * the class only transports values and never counts, formats or checks them.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 生活妙招表
    /// 创建日期：2021-09-22
    /// </summary>
    [DataContract]
    public class rz_dm_xtgl_qjyl_articles
    {
        #region 变量

        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _dyid = string.Empty;
        private string _dy_group = string.Empty;
        private string _dy_title = string.Empty;
        private string _dy_fl = string.Empty;
        /// <summary>
        /// _dy_tag and _dy_keywords are single strings, so several tags or keywords must be packed
        /// into one value by the caller; no separator is defined here.
        /// </summary>
        private string _dy_tag = string.Empty;
        /// <summary>
        /// _dy_number is an int with no uniqueness or range check, so duplicate or negative numbers
        /// are stored as given.
        /// </summary>
        private int _dy_number = DefaultValue.DefaultValueForInt;
        private string _dy_keywords = string.Empty;
        /// <summary>
        /// _dy_url and _dy_headimg are plain strings; no URI parsing happens on set, so any text
        /// passes through serialization unchanged.
        /// </summary>
        private string _dy_url = string.Empty;
        private string _dy_headimg = string.Empty;
        /// <summary>
        /// _dy_yd and _dy_sc are int fields initialized from DefaultValue.DefaultValueForInt16,
        /// which compiles only because that constant converts implicitly to int. The properties
        /// over them expose the full int range.
        /// </summary>
        private int _dy_yd = DefaultValue.DefaultValueForInt16;
        private int _dy_sc = DefaultValue.DefaultValueForInt16;
        /// <summary>
        /// _bz backs Remark and is separate from _rzbz behind LogRemark; setting one leaves the
        /// other unchanged.
        /// </summary>
        private string _bz = string.Empty;
        /// <summary>
        /// _dwid backs UnitId, the same member name rz_dm_xtgl_printparame_local uses.
        /// </summary>
        private string _dwid = string.Empty;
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
            // Members serialize under their property names, so the contract exposes LogId,
            // ArticleId, ReadCount and the rest, while dy_title and the other dy_ members keep
            // their lowercase underscore form exactly.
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
        /// 文章ID
        /// </summary>
        [DataMember]
        public string ArticleId
        {
            get { return _dyid; }
            set { _dyid = value; }
        }
        /// <summary>
        /// 组
        /// </summary>
        [DataMember]
        public string dy_group
        {
            get { return _dy_group; }
            set { _dy_group = value; }
        }
        /// <summary>
        /// dy_标题
        /// </summary>
        [DataMember]
        public string dy_title
        {
            get { return _dy_title; }
            set { _dy_title = value; }
        }
        /// <summary>
        /// dy_分类
        /// </summary>
        [DataMember]
        public string ArticleCategory
        {
            get { return _dy_fl; }
            set { _dy_fl = value; }
        }
        /// <summary>
        /// dy_标签
        /// </summary>
        [DataMember]
        public string dy_tag
        {
            get { return _dy_tag; }
            set { _dy_tag = value; }
        }
        /// <summary>
        /// dy_编号
        /// </summary>
        [DataMember]
        public int dy_number
        {
            get { return _dy_number; }
            set { _dy_number = value; }
        }
        /// <summary>
        /// dy_关键词
        /// </summary>
        [DataMember]
        public string dy_keywords
        {
            get { return _dy_keywords; }
            set { _dy_keywords = value; }
        }
        /// <summary>
        /// dy_网址
        /// </summary>
        [DataMember]
        public string dy_url
        {
            get { return _dy_url; }
            set { _dy_url = value; }
        }
        /// <summary>
        /// dy_标题图
        /// </summary>
        [DataMember]
        public string dy_headimg
        {
            get { return _dy_headimg; }
            set { _dy_headimg = value; }
        }
        /// <summary>
        /// dy_阅读
        /// </summary>
        [DataMember]
        public int ReadCount
        {
            // ReadCount and CollectCount have plain setters, so raising a count is a
            // read-modify-write done by the caller, e.g. ReadCount = ReadCount + 1. At
            // int.MaxValue that sum wraps to int.MinValue in the default unchecked context.
            get { return _dy_yd; }
            set { _dy_yd = value; }
        }
        /// <summary>
        /// dy_收藏
        /// </summary>
        [DataMember]
        public int CollectCount
        {
            get { return _dy_sc; }
            set { _dy_sc = value; }
        }
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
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
