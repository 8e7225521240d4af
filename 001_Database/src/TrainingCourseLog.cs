/*
 * A data contract record holding log fields (log id, operator, log date, status, remark, user id)
 * with training-course values: course id, cover image, name, hours, description, classification,
 * open type, category, creation date, creator and cjrid, creator unit id and name, unit id, state
 * and last-modified time. Every property is a direct get and set over its own field, with no
 * validation, so values pass unchanged between callers and the serialized form.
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
    /// The contract name is the class name and its namespace comes from Database, so data written
    /// for this type matches only a type with the same name in the same CLR namespace unless Name
    /// and Namespace are set.
    /// </summary>
    [DataContract()]
    public class TrainingCourseLog
    {
        private string _logId = string.Empty;//日志id
        private string _operatorId = string.Empty;//操作员id
        private string _operatorName = string.Empty;//操作员姓名
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;//插入数据时的日期
        private string _status = string.Empty;//状态
        private string _logRemark = string.Empty;//备注
        private string _userId = string.Empty;//用户id
        private string _courseId = string.Empty;//课程id
        private string _coverImage = string.Empty;//课程封面
        private string _courseName = string.Empty;//课程名称
        /// <summary>
        /// CourseHours is an int, so only whole numbers fit; the setter also accepts negative
        /// values.
        /// </summary>
        private int _courseHours = DefaultValue.DefaultValueForInt;
        private string _courseDescription = string.Empty;//课程说明
        private string _classification = string.Empty;
        private string _openType = string.Empty;
        private string _courseCategory = string.Empty;
        private DateTime _createDate = DefaultValue.DefaultValueForNullDate;//创建时间
        private string _creator = string.Empty;//创建人
        private string _cjrid = string.Empty;//创建人id
        /// <summary>
        /// CreatorUnitId and UnitId are kept apart; setting one does not fill the other, so a
        /// record can name a creating unit that differs from its own unit.
        /// </summary>
        private string _creatorUnitId = string.Empty;//创建单位id
        private string _creatorUnitName = string.Empty;//创建单位名称
        private string _unitId = string.Empty;//单位id
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;//最后操作时间

        /// <summary>
        /// The field initializers run only when the object is built with new; the data contract
        /// serializer does not call this constructor, so members missing from the input come back
        /// as CLR defaults.
        /// </summary>
        public TrainingCourseLog() { }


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
        /// 课程id
        /// 
        [DataMember]
        public string CourseId { get { return _courseId; } set { _courseId = value; } }

        ///
        /// 课程封面
        /// 
        [DataMember]
        public string CoverImage { get { return _coverImage; } set { _coverImage = value; } }

        ///
        /// 课程名称
        /// 
        [DataMember]
        public string CourseName { get { return _courseName; } set { _courseName = value; } }

        /// <summary>
        /// Each DataMember keeps the defaults: not required, no Order, and default values still
        /// emitted. Every member is therefore written on output, even ones never set, and a missing
        /// member on input raises no error.
        /// </summary>
        [DataMember]
        public int CourseHours { get { return _courseHours; } set { _courseHours = value; } }

        ///
        /// 课程说明
        /// 
        [DataMember]
        public string CourseDescription { get { return _courseDescription; } set { _courseDescription = value; } }

        [DataMember]
        public string Classification { get { return _classification; } set { _classification = value; } }

        /// <summary>
        /// OpenType and CourseCategory are free strings; no list of allowed values is checked here.
        /// </summary>
        [DataMember]
        public string OpenType { get { return _openType; } set { _openType = value; } }

        [DataMember]
        public string CourseCategory { get { return _courseCategory; } set { _courseCategory = value; } }

        ///
        /// 创建时间
        /// 
        [DataMember]
        public DateTime CreateDate { get { return _createDate; } set { _createDate = value; } }

        ///
        /// 创建人
        /// 
        [DataMember]
        public string Creator { get { return _creator; } set { _creator = value; } }

        ///
        /// 创建人id
        /// 
        [DataMember]
        public string cjrid { get { return _cjrid; } set { _cjrid = value; } }

        ///
        /// 创建单位id
        /// 
        [DataMember]
        public string CreatorUnitId { get { return _creatorUnitId; } set { _creatorUnitId = value; } }

        ///
        /// 创建单位名称
        /// 
        [DataMember]
        public string CreatorUnitName { get { return _creatorUnitName; } set { _creatorUnitName = value; } }

        ///
        /// 单位id
        /// 
        [DataMember]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }

        /// <summary>
        /// State is a byte (0 to 255); storing a larger int needs an explicit cast, which in an
        /// unchecked context keeps only the low 8 bits, so 300 becomes 44.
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
