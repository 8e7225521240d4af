/*
 * Carries one follow-up's method, dates, outcome and staff as a data contract whose [DataMember]
 * properties wrap private fields with no such attribute. It begins with the same logging members
 * as the other record classes and ends with UnitId, State and last_modified. ArchiveId is a plain
 * string that is not checked against any archive here. Values are stored exactly as set, so pairs
 * such as FollowUpReason with FollowUpReasonId, or FollowUpStaff with sfysid, stay consistent only
 * if callers assign both.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 随访记录
    /// </summary>
    [DataContract]
    public class FollowUpRecord
    {
        /// <summary>
        /// New instances get the initial values below; DataContractSerializer bypasses this
        /// constructor and those initializers, leaving absent members at null, DateTime.MinValue,
        /// false or 0.
        /// </summary>
        public FollowUpRecord()
        {
        }
        string _rzid = String.Empty;
        /// <summary>
        /// 日志ID
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value;}
        }
        string _czyid = String.Empty;
        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value;}
        }
        string _czyxm = String.Empty;
        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value;}
        }
        DateTime _rq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 日期
        /// </summary>
        [DataMember]
        public DateTime RecordDate
        {
            get { return _rq; }
            set { _rq = value;}
        }
        string _status = String.Empty;
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value;}
        }
        string _rzbz = String.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value;}
        }
        string _yhid = String.Empty;
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value;}
        }
        /// <summary>
        /// FollowUpId is not generated here; it stays an empty string until a caller or the
        /// serializer sets it.
        /// </summary>
        string _sfid = String.Empty;
        /// <summary>
        /// 随访ID
        /// </summary>
        [DataMember]
        public string FollowUpId
        {
            get { return _sfid; }
            set { _sfid = value;}
        }
        string _daid = String.Empty;
        /// <summary>
        /// 档案ID
        /// </summary>
        [DataMember]
        public string ArchiveId
        {
            get { return _daid; }
            set { _daid = value;}
        }
        string _sffs = String.Empty;
        /// <summary>
        /// 随访方式
        /// </summary>
        [DataMember]
        public string FollowUpMethod
        {
            get { return _sffs; }
            set { _sffs = value;}
        }
        /// <summary>
        /// FollowUpDate and AppointmentDate both start at DefaultValue.DefaultValueForNullDate. No
        /// order between them is enforced, so an appointment earlier than the follow-up date is
        /// accepted.
        /// </summary>
        DateTime _sfrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 随访日期
        /// </summary>
        [DataMember]
        public DateTime FollowUpDate
        {
            get { return _sfrq; }
            set { _sfrq = value;}
        }
        /// <summary>
        /// FollowUpResult, FollowUpResultDescription and FollowUpCondition are three independent
        /// strings; setting the result does not fill or clear the other two.
        /// </summary>
        string _sfjg = String.Empty;
        /// <summary>
        /// 随访结果
        /// </summary>
        [DataMember]
        public string FollowUpResult
        {
            get { return _sfjg; }
            set { _sfjg = value;}
        }
        string _sfjg_sm = String.Empty;
        /// <summary>
        /// 随访结果说明
        /// </summary>
        [DataMember]
        public string FollowUpResultDescription
        {
            get { return _sfjg_sm; }
            set { _sfjg_sm = value;}
        }
        string _sfqk = String.Empty;
        /// <summary>
        /// 随访情况
        /// </summary>
        [DataMember]
        public string FollowUpCondition
        {
            get { return _sfqk; }
            set { _sfqk = value;}
        }
        string _jkzd = String.Empty;
        [DataMember]
        public string HealthIndicator
        {
            get { return _jkzd; }
            set { _jkzd = value;}
        }
        /// <summary>
        /// IsPregnancyFollowUp and IsEnrolledFollowUp are independent bools that may both be true.
        /// False is also what a record deserialized without them reads.
        /// </summary>
        bool _sf_hy = false;
        /// <summary>
        /// 是否怀孕
        /// </summary>
        [DataMember]
        public bool IsPregnancyFollowUp
        {
            get { return _sf_hy; }
            set { _sf_hy = value;}
        }
        bool _sf_rszz = false;
        [DataMember]
        public bool IsEnrolledFollowUp
        {
            get { return _sf_rszz; }
            set { _sf_rszz = value;}
        }
        /// <summary>
        /// FollowUpReason and FollowUpReasonId, like FollowUpStaff and sfysid below, are text and
        /// ID pairs that the class never cross-checks.
        /// </summary>
        string _sfyy = String.Empty;
        [DataMember]
        public string FollowUpReason
        {
            get { return _sfyy; }
            set { _sfyy = value;}
        }
        string _sfyyid = String.Empty;
        [DataMember]
        public string FollowUpReasonId
        {
            get { return _sfyyid; }
            set { _sfyyid = value;}
        }
        string _sfys = String.Empty;
        [DataMember]
        public string FollowUpStaff
        {
            get { return _sfys; }
            set { _sfys = value;}
        }
        string _sfysid = String.Empty;
        [DataMember]
        public string sfysid
        {
            get { return _sfysid; }
            set { _sfysid = value;}
        }
        DateTime _yyrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 预约日期
        /// </summary>
        [DataMember]
        public DateTime AppointmentDate
        {
            get { return _yyrq; }
            set { _yyrq = value;}
        }
        string _dwid = String.Empty;
        /// <summary>
        /// 机构ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value;}
        }
        /// <summary>
        /// State starts at DefaultValue.DefaultValueForByte and accepts any byte from 0 to 255
        /// without checking it.
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value;}
        }
        /// <summary>
        /// last_modified is not stamped automatically when other members change; it holds only what
        /// a caller or the serializer assigns.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 记录时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value;}
        }
    }
}
