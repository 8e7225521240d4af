/*
 * A data contract record holding log fields (log id, operator, log date, status, remark, user id)
 * together with course values: course id, name, content brief, classification, remark, creation
 * date, creator and cjrid, unit id, state and last-modified time. Every property reads and writes
 * its own field directly, with no validation or side effects.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;
using System.Data.Common;
using System.Linq.Expressions;
namespace Database
{
    [DataContract()]
    public class ClassroomCourseLog
    {
        private string _logId = string.Empty;//日志id
        private string _operatorId = string.Empty;//操作员id
        private string _operatorName = string.Empty;//操作员姓名
        /// <summary>
        /// LogDate and CreateDate are separate values; nothing here sets LogDate to the current
        /// time, so it keeps its start value until a caller assigns it.
        /// </summary>
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;//插入数据时的日期
        private string _status = string.Empty;//状态
        private string _logRemark = string.Empty;//备注
        private string _userId = string.Empty;//用户id
        /// <summary>
        /// CourseId is a plain string; no format or uniqueness is checked here.
        /// </summary>
        private string _courseId = string.Empty;//课程id
        private string _courseName = string.Empty;//课程名称
        private string _contentBrief = string.Empty;//内容简介
        private string _classification = string.Empty;
        private string _remark = string.Empty;//备注
        private DateTime _createDate = DefaultValue.DefaultValueForNullDate;//创建时间
        private string _creator = string.Empty;//创建人
        private string _cjrid = string.Empty;//创建人id
        private string _unitId = string.Empty;//单位id
        /// <summary>
        /// State is a byte, so it holds 0 to 255; an int must be cast before assignment, and in an
        /// unchecked context 256 wraps to 0.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;//最后操作时间

        /// <summary>
        /// No DataMember sets IsRequired, so input that lacks a member still loads; that member
        /// then holds the CLR default, because deserialization does not run this constructor or the
        /// field initializers.
        /// </summary>
        public ClassroomCourseLog() { }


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
        /// 课程名称
        /// 
        [DataMember]
        public string CourseName { get { return _courseName; } set { _courseName = value; } }

        ///
        /// 内容简介
        /// 
        [DataMember]
        public string ContentBrief { get { return _contentBrief; } set { _contentBrief = value; } }

        /// <summary>
        /// No DataMember sets Order, so members are written in ordinal name order: upper-case names
        /// such as Classification and State come before lower-case ones such as cjrid,
        /// last_modified and status, whatever the declaration order.
        /// </summary>
        [DataMember]
        public string Classification { get { return _classification; } set { _classification = value; } }

        ///
        /// 备注
        /// 
        [DataMember]
        public string Remark { get { return _remark; } set { _remark = value; } }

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
        /// 单位id
        /// 
        [DataMember]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }

        [DataMember]
        public byte State { get { return _state; } set { _state = value; } }

        ///
        /// 最后操作时间
        /// 
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }

    }
}
