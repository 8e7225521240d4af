/*
 * Holds one log entry for a follow-up record as private fields behind one-to-one properties, with
 * no validation, events or derived values. Apart from the log header shared with the other record
 * classes, the fields fall into small groups. Each group pairs a status text with dates, reasons
 * or ids, and every member is read and written on its own. Values are set by callers or by data
 * contract deserialization and come back out exactly as stored.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the DataMember properties are serialized, by property name. A client therefore reads
    /// MigrationDeathTime rather than _chqk_swsj, and sfrid keeps its lowercase field-style name.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class CaseFollowUpRecord
    {
        //日志id
        private string _rzid = string.Empty;
        //操作员id
        private string _czyid = string.Empty;
        //操作员姓名
        private string _czyxm = string.Empty;
        //日期
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //状态
        private string _status = string.Empty;
        //日志备注
        private string _rzbz = string.Empty;
        //用户id
        private string _yhid = string.Empty;
        //随访id
        private string _sfid = string.Empty;
        //档案id
        private string _daid = string.Empty;
        //随访情况
        private string _sfqk = string.Empty;
        //随访情况说明
        private string _sfqk_sm = string.Empty;
        //随访方式
        private string _sffs = string.Empty;
        /// <summary>
        /// _chqk is exposed as MigrationStatus, and its two companion fields below as
        /// MigrationDeathTime and MigrationDeathCause. No code here clears the companion fields
        /// when the status text changes.
        /// </summary>
        private string _chqk = string.Empty;
        //死亡时间
        private DateTime _chqk_swsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //死亡原因
        private string _chqk_swyy = string.Empty;
        /// <summary>
        /// _zzfw, _zzfw_yy and _zzfw_jg back TreatmentService, TreatmentServiceReason and
        /// TreatmentServiceOrg. All three are plain strings whose setters accept null.
        /// </summary>
        private string _zzfw = string.Empty;
        private string _zzfw_yy = string.Empty;
        private string _zzfw_jg = string.Empty;
        /// <summary>
        /// _byqk is exposed as ReferralStatus, with _by_kssj and _byqk_ff as ReferralStartTime and
        /// ReferralMethod. The start time begins at the null-date default rather than a real date.
        /// </summary>
        private string _byqk = string.Empty;
        //开始时间
        private DateTime _by_kssj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _byqk_ff = string.Empty;
        //随访日期
        private DateTime _sfrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //随访原因
        private string _sfyy = string.Empty;
        //随访原因id
        private string _sfyyid = string.Empty;
        //随访人
        private string _sfr = string.Empty;
        //随访人id
        private string _sfrid = string.Empty;
        //单位id
        private string _dwid = string.Empty;
        //状态
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        //最后修改
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The DataMember defaults apply. A payload without LogId still deserializes and leaves the
        /// property null, because initializers are skipped, and an empty LogId is still written.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get
            {
                return _rzid;
            }
            set
            {
                _rzid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get
            {
                return _czyid;
            }
            set
            {
                _czyid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get
            {
                return _czyxm;
            }
            set
            {
                _czyxm = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime LogDate
        {
            get
            {
                return _rq;
            }
            set
            {
                _rq = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get
            {
                return _rzbz;
            }
            set
            {
                _rzbz = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }
        /// <summary>
        /// FollowUpId and ArchiveId are independent strings. Nothing here requires either one to be
        /// set, so this class accepts a record with both empty.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string FollowUpId
        {
            get
            {
                return _sfid;
            }
            set
            {
                _sfid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ArchiveId
        {
            get
            {
                return _daid;
            }
            set
            {
                _daid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string FollowUpStatus
        {
            get
            {
                return _sfqk;
            }
            set
            {
                _sfqk = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string FollowUpStatusNote
        {
            get
            {
                return _sfqk_sm;
            }
            set
            {
                _sfqk_sm = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string FollowUpMethod
        {
            get
            {
                return _sffs;
            }
            set
            {
                _sffs = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string MigrationStatus
        {
            get
            {
                return _chqk;
            }
            set
            {
                _chqk = value;
            }
        }
        /// <summary>
        /// A DateTime member cannot be null. An unset value is the DefaultValueForNullDate value on
        /// new instances but default(DateTime) on deserialized instances that lack the member, so
        /// the two cases hold different values.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public DateTime MigrationDeathTime
        {
            get
            {
                return _chqk_swsj;
            }
            set
            {
                _chqk_swsj = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string MigrationDeathCause
        {
            get
            {
                return _chqk_swyy;
            }
            set
            {
                _chqk_swyy = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string TreatmentService
        {
            get
            {
                return _zzfw;
            }
            set
            {
                _zzfw = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string TreatmentServiceReason
        {
            get
            {
                return _zzfw_yy;
            }
            set
            {
                _zzfw_yy = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string TreatmentServiceOrg
        {
            get
            {
                return _zzfw_jg;
            }
            set
            {
                _zzfw_jg = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ReferralStatus
        {
            get
            {
                return _byqk;
            }
            set
            {
                _byqk = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime ReferralStartTime
        {
            get
            {
                return _by_kssj;
            }
            set
            {
                _by_kssj = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ReferralMethod
        {
            get
            {
                return _byqk_ff;
            }
            set
            {
                _byqk_ff = value;
            }
        }
        /// <summary>
        /// FollowUpDate is separate from LogDate in the log header, and neither setter changes the
        /// other.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public DateTime FollowUpDate
        {
            get
            {
                return _sfrq;
            }
            set
            {
                _sfrq = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string FollowUpReason
        {
            get
            {
                return _sfyy;
            }
            set
            {
                _sfyy = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string FollowUpReasonId
        {
            get
            {
                return _sfyyid;
            }
            set
            {
                _sfyyid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string Visitor
        {
            get
            {
                return _sfr;
            }
            set
            {
                _sfr = value;
            }
        }
        /// <summary>
        /// sfrid pairs with Visitor but is stored separately, so changing the visitor text leaves
        /// this id as it was.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string sfrid
        {
            get
            {
                return _sfrid;
            }
            set
            {
                _sfrid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }
        /// <summary>
        /// C# byte arithmetic yields an int, so code that computes a new State must cast back; in
        /// an unchecked context (byte)(255 + 1) is 0.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public byte State
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// last_modified is not stamped by any other setter here. It holds whatever a caller or
        /// payload last supplied.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }
    }
}
