/*
 * A data contract record holding log fields (log id, operator, log date, status, remark, user id)
 * with values for one entry tied to a chapter and course: record id, chapter id, course id,
 * sequence number, files_type, files_url, unit id, state and last-modified time. Every property is
 * a direct get and set over its field.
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
    public class rz_sj_yfxx_kczj_files
    {
        private string _logId = string.Empty;//日志id
        private string _operatorId = string.Empty;//操作员id
        private string _operatorName = string.Empty;//操作员姓名
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;//插入数据时的日期
        private string _status = string.Empty;//状态
        private string _logRemark = string.Empty;//备注
        private string _userId = string.Empty;//用户id
        private string _recordId = string.Empty;
        private string _chapterId = string.Empty;//章节id
        private string _courseId = string.Empty;//课程id
        /// <summary>
        /// SeqNo is stored as given; nothing here checks it against ChapterId or CourseId.
        /// </summary>
        private int _seqNo = DefaultValue.DefaultValueForInt;//章节序号
        /// <summary>
        /// files_type and files_url are plain strings; no URL format and no list of allowed types
        /// is enforced.
        /// </summary>
        private string _files_type = string.Empty;
        private string _files_url = string.Empty;
        private string _unitId = string.Empty;//单位id
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;//最后操作时间

        /// <summary>
        /// This constructor does nothing; the start values come from the field initializers, and
        /// the data contract serializer skips both when it reads an instance back.
        /// </summary>
        public rz_sj_yfxx_kczj_files() { }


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

        /// <summary>
        /// RecordId, ChapterId and CourseId are independent strings; nothing here checks that they
        /// refer to each other.
        /// </summary>
        [DataMember]
        public string RecordId { get { return _recordId; } set { _recordId = value; } }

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
        /// 章节序号
        /// 
        [DataMember]
        public int SeqNo { get { return _seqNo; } set { _seqNo = value; } }

        /// <summary>
        /// Serialized member names match the property names exactly, so files_type and files_url
        /// keep their lower case and underscores in the contract.
        /// </summary>
        [DataMember]
        public string files_type { get { return _files_type; } set { _files_type = value; } }

        [DataMember]
        public string files_url { get { return _files_url; } set { _files_url = value; } }

        ///
        /// 单位id
        /// 
        [DataMember]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }

        /// <summary>
        /// State is a byte from 0 to 255 and is separate from the string status property, whose
        /// name differs only in case.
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
