/*
 * A data contract record that pairs log fields (log id, operator id and name, log date, status,
 * remark, user id) with a copy of course-detail values: detail and course ids, open date,
 * kksd_begin and kksd_end, teacher and skjsid, venue, student count, remark, cancel fields, unit
 * id, state and last-modified time. Every field gets a start value when the object is built with
 * new. Every property is a plain get and set over its own field, with no checks, conversion or
 * shared state, so callers may fill it in any order.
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
    /// No Name or Namespace is set, so the contract name is the class name and its namespace comes
    /// from the CLR namespace Database; renaming the class or moving it to another namespace
    /// changes which serialized data it matches.
    /// </summary>
    [DataContract()]
    public class ClassroomCourseDetailLog
    {
        /// <summary>
        /// Strings start as string.Empty rather than null, so a new instance can be read without
        /// null checks; the setters do not keep this rule, and a null assigned later is stored.
        /// </summary>
        private string _logId = string.Empty;//日志id
        private string _operatorId = string.Empty;//操作员id
        private string _operatorName = string.Empty;//操作员姓名
        /// <summary>
        /// Every date field here starts at DefaultValue.DefaultValueForNullDate from eroStandComm,
        /// so code that tests whether a date was filled should compare against that member, not
        /// against a literal.
        /// </summary>
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;//插入数据时的日期
        private string _status = string.Empty;//状态
        private string _logRemark = string.Empty;//备注
        private string _userId = string.Empty;//用户id
        private string _detailId = string.Empty;//明细id
        private string _courseId = string.Empty;//课程id
        private DateTime _openDate = DefaultValue.DefaultValueForNullDate;//开课日期
        /// <summary>
        /// kksd_begin and kksd_end are stored separately; nothing here keeps one before the other.
        /// </summary>
        private DateTime _kksd_begin = DefaultValue.DefaultValueForNullDate;
        private DateTime _kksd_end = DefaultValue.DefaultValueForNullDate;
        private string _teacher = string.Empty;//授课老师
        private string _skjsid = string.Empty;//授课老师id
        private string _venue = string.Empty;//授课地址
        private int _studentCount = DefaultValue.DefaultValueForInt;//听课人数
        private string _remark = string.Empty;//备注
        private bool _cancelFlag = false;
        private DateTime _cancelTime = DefaultValue.DefaultValueForNullDate;
        private string _cancelBy = string.Empty;
        private string _cancelById = string.Empty;
        private string _unitId = string.Empty;//单位id
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;//最后操作时间

        /// <summary>
        /// When the data contract serializer reads an instance back, it does not run this
        /// constructor or the field initializers above, so a member missing from the input stays at
        /// the CLR default (null string, DateTime.MinValue, 0, false) instead of the start values
        /// set here.
        /// </summary>
        public ClassroomCourseDetailLog() { }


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
        /// 明细id
        /// 
        [DataMember]
        public string DetailId { get { return _detailId; } set { _detailId = value; } }

        ///
        /// 课程id
        /// 
        [DataMember]
        public string CourseId { get { return _courseId; } set { _courseId = value; } }

        ///
        /// 开课日期
        /// 
        [DataMember]
        public DateTime OpenDate { get { return _openDate; } set { _openDate = value; } }

        [DataMember]
        public DateTime kksd_begin { get { return _kksd_begin; } set { _kksd_begin = value; } }

        [DataMember]
        public DateTime kksd_end { get { return _kksd_end; } set { _kksd_end = value; } }

        ///
        /// 授课老师
        /// 
        [DataMember]
        public string Teacher { get { return _teacher; } set { _teacher = value; } }

        ///
        /// 授课老师id
        /// 
        [DataMember]
        public string skjsid { get { return _skjsid; } set { _skjsid = value; } }

        ///
        /// 授课地址
        /// 
        [DataMember]
        public string Venue { get { return _venue; } set { _venue = value; } }

        ///
        /// 听课人数
        /// 
        [DataMember]
        public int StudentCount { get { return _studentCount; } set { _studentCount = value; } }

        ///
        /// 备注
        /// 
        [DataMember]
        public string Remark { get { return _remark; } set { _remark = value; } }

        [DataMember]
        public bool CancelFlag { get { return _cancelFlag; } set { _cancelFlag = value; } }

        [DataMember]
        public DateTime CancelTime { get { return _cancelTime; } set { _cancelTime = value; } }

        [DataMember]
        public string CancelBy { get { return _cancelBy; } set { _cancelBy = value; } }

        [DataMember]
        public string CancelById { get { return _cancelById; } set { _cancelById = value; } }

        ///
        /// 单位id
        /// 
        [DataMember]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }

        /// <summary>
        /// State and the status property differ only in case and type; contract member names are
        /// case-sensitive, so both are written as separate elements.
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
