/*
 * A data contract record holding log fields (log id, operator, log date, status, remark, user id)
 * alongside chapter values: chapter and course ids, sequence number, cover, name, description,
 * classification, tag, keyword, flsd_begin and flsd_end, author and author id, intro text, view
 * count, unit id, state and last-modified time. Every property is a direct get and set over one
 * field, so the object holds only what callers put in it.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;
using System.Data.Common;
using System.Linq.Expressions;
namespace Database
{
    /// <summary>
    /// With DataContract applied, only members marked DataMember are serialized; the private fields
    /// are not written themselves and are reached only through their properties.
    /// </summary>
    [DataContract()]
    public class CourseChapterLog
    {
        private string _logId = string.Empty;//日志id
        private string _operatorId = string.Empty;//操作员id
        private string _operatorName = string.Empty;//操作员姓名
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;//插入数据时的日期
        private string _status = string.Empty;//状态
        private string _logRemark = string.Empty;//备注
        private string _userId = string.Empty;//用户id
        private string _chapterId = string.Empty;//章节id
        private string _courseId = string.Empty;//课程id
        /// <summary>
        /// SeqNo is a plain int; nothing here keeps it unique or positive within a course.
        /// </summary>
        private int _seqNo = DefaultValue.DefaultValueForInt;//序号
        private string _chapterCover = string.Empty;//章节封面
        private string _chapterName = string.Empty;//章节名称
        private string _chapterDescription = string.Empty;//章节说明
        private string _classification = string.Empty;
        private string _tag = string.Empty;
        private string _keyWord = string.Empty;//关键词
        /// <summary>
        /// flsd_begin and flsd_end are ints, not dates, and are stored separately; no check keeps
        /// flsd_begin at or below flsd_end.
        /// </summary>
        private int _flsd_begin = DefaultValue.DefaultValueForInt;
        private int _flsd_end = DefaultValue.DefaultValueForInt;
        private string _chapterAuthor = string.Empty;//章节人
        private string _chapterAuthorId = string.Empty;
        private string _introText = string.Empty;
        /// <summary>
        /// ViewCount is a long, so its start value comes from DefaultValue.DefaultValueForInt64
        /// rather than the DefaultValueForInt member used by the int fields.
        /// </summary>
        private long _viewCount = DefaultValue.DefaultValueForInt64;//观看人次
        private string _unitId = string.Empty;//单位id
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;//最后操作时间

        /// <summary>
        /// The data contract serializer builds the object without calling this constructor, so the
        /// string.Empty and DefaultValue start values above apply only to instances created with
        /// new.
        /// </summary>
        public CourseChapterLog() { }


        ///
        /// 日志id
        /// 
        [DataMember]
        public string LogId { get { return _logId; } set { _logId = value; } }

        ///
        /// 操作员id
        /// 
        [DataMember]
        public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }

        ///
        /// 操作员姓名
        /// 
        [DataMember]
        public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }

        ///
        /// 插入数据时的日期
        /// 
        [DataMember]
        public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }

        ///
        /// 状态
        /// 
        [DataMember]
        public string status { get { return _status; } set { _status = value; } }

        ///
        /// 备注
        /// 
        [DataMember]
        public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }

        ///
        /// 用户id
        /// 
        [DataMember]
        public string UserId { get { return _userId; } set { _userId = value; } }

        ///
        /// 章节id
        /// 
        [DataMember]
        public string ChapterId { get { return _chapterId; } set { _chapterId = value; } }

        ///
        /// 课程id
        /// 
        [DataMember]
        public string CourseId { get { return _courseId; } set { _courseId = value; } }

        ///
        /// 序号
        /// 
        [DataMember]
        public int SeqNo { get { return _seqNo; } set { _seqNo = value; } }

        ///
        /// 章节封面
        /// 
        [DataMember]
        public string ChapterCover { get { return _chapterCover; } set { _chapterCover = value; } }

        ///
        /// 章节名称
        /// 
        [DataMember]
        public string ChapterName { get { return _chapterName; } set { _chapterName = value; } }

        ///
        /// 章节说明
        /// 
        [DataMember]
        public string ChapterDescription { get { return _chapterDescription; } set { _chapterDescription = value; } }

        /// <summary>
        /// With no Order set, members are written in ordinal name order, so upper-case names such
        /// as ChapterAuthor, Tag and ViewCount come before lower-case ones such as flsd_begin,
        /// keyWord, last_modified and status.
        /// </summary>
        [DataMember]
        public string Classification { get { return _classification; } set { _classification = value; } }

        /// <summary>
        /// Tag, Classification and keyWord are separate free-text strings; no format is enforced
        /// here.
        /// </summary>
        [DataMember]
        public string Tag { get { return _tag; } set { _tag = value; } }

        ///
        /// 关键词
        /// 
        [DataMember]
        public string keyWord { get { return _keyWord; } set { _keyWord = value; } }

        /// <summary>
        /// Contract member names are taken from the property names exactly, lower case included, so
        /// renaming flsd_begin, flsd_end or keyWord breaks matching with data written under the old
        /// name.
        /// </summary>
        [DataMember]
        public int flsd_begin { get { return _flsd_begin; } set { _flsd_begin = value; } }

        [DataMember]
        public int flsd_end { get { return _flsd_end; } set { _flsd_end = value; } }

        ///
        /// 章节人
        /// 
        [DataMember]
        public string ChapterAuthor { get { return _chapterAuthor; } set { _chapterAuthor = value; } }

        [DataMember]
        public string ChapterAuthorId { get { return _chapterAuthorId; } set { _chapterAuthorId = value; } }

        [DataMember]
        public string IntroText { get { return _introText; } set { _introText = value; } }

        ///
        /// 观看人次
        /// 
        [DataMember]
        public long ViewCount { get { return _viewCount; } set { _viewCount = value; } }

        ///
        /// 单位id
        /// 
        [DataMember]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }

        /// <summary>
        /// State is a byte limited to 0 to 255, and it is distinct from the string status property
        /// even though the names differ only in case.
        /// </summary>
        [DataMember]
        public byte State { get { return _state; } set { _state = value; } }

        ///
        /// 最后操作时间
        /// 
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }

    }
}
