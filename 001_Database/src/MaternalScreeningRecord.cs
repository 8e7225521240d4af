/*
 * Records one screening result as a serializable data object. It holds user, data and archive IDs,
 * a referral reason as text and ID, a meets-standard flag, a weight range string, a high-risk flag
 * with detail text, and nine yes/no findings each paired with a check date. It also holds concern
 * notes, doctor advice, an exam outcome, a status byte and a last-modified time. The properties
 * are direct pass-throughs, so the pairs are linked only by naming: no setter clears, fills or
 * checks its partner.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Serialization is limited to the [DataMember] properties under their own names; a field added
    /// without a marked property stays out of the contract.
    /// </summary>
    [DataContractAttribute]
    public class MaternalScreeningRecord
    {
        #region 属性集合
        /// <summary>
        /// ID strings start empty rather than null, and setters take any value, null included.
        /// </summary>
        private string _yhid = "";//用户ID
        private string _sjid = "";//数据ID
        private string _daid = "";//档案ID
        /// <summary>
        /// Reason text and reason ID are separate strings; setting the ID does not look up or
        /// replace the text.
        /// </summary>
        private string _fmyy = "";//转诊原因
        private string _fmyyid = "";//转诊原因ID
        /// <summary>
        /// False is both the initial value and a real answer, so an unset record reads as not
        /// meeting the standard.
        /// </summary>
        private bool _mtstd = false;//是否达标
        /// <summary>
        /// The weight range is free text, and no numeric bounds are parsed or checked.
        /// </summary>
        private string _tzzzfw = "";//体重范围
        /// <summary>
        /// HighRiskFlag and HighRiskDetail are independent: detail text can be present while the
        /// flag is false, and the reverse.
        /// </summary>
        private bool _gwyq = false;//高危
        private string _gwyqjtqk = "";//高危-具体情况
        /// <summary>
        /// This starts the nine flag/date pairs. Each date begins at
        /// DefaultValue.DefaultValueForNullDate and stays there until it is set, whatever the flag
        /// holds.
        /// </summary>
        private bool _ydlx = false;//运动发育迟缓
        /// <summary>
        /// Setting MotorDelayFlag to false leaves this date unchanged, so a stale date from an
        /// earlier true value survives.
        /// </summary>
        private DateTime _ydlxcxsj = DefaultValue.DefaultValueForNullDate;//运动发育迟缓-检查时间
        private bool _ft = false;//精细动作
        private DateTime _ftcxsj = DefaultValue.DefaultValueForNullDate;//精细动作-检查时间
        private bool _ydls = false;//语言发育迟缓
        private DateTime _ydlscxsj = DefaultValue.DefaultValueForNullDate;//语言发育迟缓-检查时间
        private bool _fz = false;//认知
        private DateTime _fzcxsj = DefaultValue.DefaultValueForNullDate;//认知-检查时间
        private bool _tyttswbq = false;//疑似异常
        /// <summary>
        /// Date pairs can be filled in any order, and no check requires a date when the flag is
        /// true.
        /// </summary>
        private DateTime _tyttswbqcxsj = DefaultValue.DefaultValueForNullDate;//疑似异常-检查时间
        private bool _xhqd = false;//体征
        private DateTime _xhqdcxsj = DefaultValue.DefaultValueForNullDate;//体征-检查时间
        private bool _xy = false;//言语
        private DateTime _xycxsj = DefaultValue.DefaultValueForNullDate;//言语-检查时间
        private bool _tdyc = false;//眼部
        private DateTime _tdyccxsj = DefaultValue.DefaultValueForNullDate;//眼部-检查时间
        /// <summary>
        /// The last of the nine pairs; like the rest, its date defaults independently of the flag.
        /// </summary>
        private bool _yz = false;//反应
        private DateTime _yzcxsj = DefaultValue.DefaultValueForNullDate;//反应-检查时间
        /// <summary>
        /// The three text fields after the pairs are unconstrained strings with empty defaults and
        /// no length limit in this class.
        /// </summary>
        private string _qjyswt = "";//关注问题
        private string _ysjy = "";//医生建议
        private string _zmmsb = "";//检查结果
        /// <summary>
        /// Status is a raw byte starting at DefaultValue.DefaultValueForByte; this class gives no
        /// value a meaning.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;//状态
        /// <summary>
        /// Never updated by the other setters; a caller has to assign last_modified to record a
        /// change.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; //最后修改日期
        #endregion

        #region 构造函数
        /// <summary>
        /// 构造函数
        /// </summary>
        public MaternalScreeningRecord()
        {
        }
        #endregion

        #region 公共方法
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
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
        /// 数据ID
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }
        /// <summary>
        /// 档案ID
        /// </summary>
        [DataMember]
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
        /// <summary>
        /// 转诊原因
        /// </summary>
        [DataMember]
        public string ReferralReason
        {
            get
            {
                return _fmyy;
            }
            set
            {
                _fmyy = value;
            }
        }
        /// <summary>
        /// 转诊原因ID
        /// </summary>
        [DataMember]
        public string ReferralReasonId
        {
            get
            {
                return _fmyyid;
            }
            set
            {
                // Stores the ID as given; an empty string is kept as empty, not treated as
                // missing.
                _fmyyid = value;
            }
        }
        /// <summary>
        /// 是否达标
        /// </summary>
        [DataMember]
        public bool MeetsStandard
        {
            get
            {
                return _mtstd;
            }
            set
            {
                _mtstd = value;
            }
        }
        /// <summary>
        /// 体重范围
        /// </summary>
        [DataMember]
        public string WeightScope
        {
            get
            {
                // Returned exactly as stored, with no trimming or formatting.
                return _tzzzfw;
            }
            set
            {
                _tzzzfw = value;
            }
        }
        /// <summary>
        /// 高危
        /// </summary>
        [DataMember]
        public bool HighRiskFlag
        {
            get
            {
                return _gwyq;
            }
            set
            {
                // Clearing the flag does not clear HighRiskDetail.
                _gwyq = value;
            }
        }
        /// <summary>
        /// 高危-具体情况
        /// </summary>
        [DataMember]
        public string HighRiskDetail
        {
            get
            {
                return _gwyqjtqk;
            }
            set
            {
                // The detail text may be null if a caller assigned null; the empty default only
                // covers new objects.
                _gwyqjtqk = value;
            }
        }
        /// <summary>
        /// 运动发育迟缓
        /// </summary>
        [DataMember]
        public bool MotorDelayFlag
        {
            get
            {
                return _ydlx;
            }
            set
            {
                _ydlx = value;
            }
        }
        /// <summary>
        /// 运动发育迟缓-检查时间
        /// </summary>
        [DataMember]
        public DateTime MotorDelayCheckDate
        {
            get
            {
                return _ydlxcxsj;
            }
            set
            {
                // Any DateTime is accepted, including one before the record's other dates.
                _ydlxcxsj = value;
            }
        }
        /// <summary>
        /// 精细动作
        /// </summary>
        [DataMember]
        public bool FineMotorFlag
        {
            get
            {
                return _ft;
            }
            set
            {
                _ft = value;
            }
        }
        /// <summary>
        /// 精细动作-检查时间
        /// </summary>
        [DataMember]
        public DateTime FineMotorCheckDate
        {
            get
            {
                return _ftcxsj;
            }
            set
            {
                // The fine-motor date is independent of MotorDelayCheckDate; the two can differ or
                // match freely.
                _ftcxsj = value;
            }
        }
        /// <summary>
        /// 语言发育迟缓
        /// </summary>
        [DataMember]
        public bool LanguageDelayFlag
        {
            get
            {
                return _ydls;
            }
            set
            {
                _ydls = value;
            }
        }
        /// <summary>
        /// 语言发育迟缓-检查时间
        /// </summary>
        [DataMember]
        public DateTime LanguageDelayCheckDate
        {
            get
            {
                return _ydlscxsj;
            }
            set
            {
                _ydlscxsj = value;
            }
        }
        /// <summary>
        /// 认知
        /// </summary>
        [DataMember]
        public bool CognitiveFlag
        {
            get
            {
                return _fz;
            }
            set
            {
                _fz = value;
            }
        }
        /// <summary>
        /// 认知-检查时间
        /// </summary>
        [DataMember]
        public DateTime CognitiveCheckDate
        {
            get
            {
                return _fzcxsj;
            }
            set
            {
                _fzcxsj = value;
            }
        }
        /// <summary>
        /// 疑似异常
        /// </summary>
        [DataMember]
        public bool SuspectedFinding
        {
            get
            {
                return _tyttswbq;
            }
            set
            {
                // Setting this flag to true does not stamp SuspectedFindingDate; the date must be
                // assigned separately.
                _tyttswbq = value;
            }
        }
        /// <summary>
        /// 疑似异常-检查时间
        /// </summary>
        [DataMember]
        public DateTime SuspectedFindingDate
        {
            get
            {
                return _tyttswbqcxsj;
            }
            set
            {
                _tyttswbqcxsj = value;
            }
        }
        /// <summary>
        /// 体征
        /// </summary>
        [DataMember]
        public bool SignFlag
        {
            get
            {
                return _xhqd;
            }
            set
            {
                _xhqd = value;
            }
        }
        /// <summary>
        /// 体征-检查时间
        /// </summary>
        [DataMember]
        public DateTime SignCheckDate
        {
            get
            {
                return _xhqdcxsj;
            }
            set
            {
                // Assigning DefaultValue.DefaultValueForNullDate here puts the date back to its
                // initial unset value.
                _xhqdcxsj = value;
            }
        }
        /// <summary>
        /// 言语
        /// </summary>
        [DataMember]
        public bool SpeechFlag
        {
            get
            {
                return _xy;
            }
            set
            {
                _xy = value;
            }
        }
        /// <summary>
        /// 言语-检查时间
        /// </summary>
        [DataMember]
        public DateTime SpeechCheckDate
        {
            get
            {
                return _xycxsj;
            }
            set
            {
                _xycxsj = value;
            }
        }
        /// <summary>
        /// 眼部
        /// </summary>
        [DataMember]
        public bool EyeFlag
        {
            get
            {
                return _tdyc;
            }
            set
            {
                // Each flag setter is isolated, so changing EyeFlag leaves the other eight flags
                // and all dates as they were.
                _tdyc = value;
            }
        }
        /// <summary>
        /// 眼部-检查时间
        /// </summary>
        [DataMember]
        public DateTime EyeCheckDate
        {
            get
            {
                return _tdyccxsj;
            }
            set
            {
                _tdyccxsj = value;
            }
        }
        /// <summary>
        /// 反应
        /// </summary>
        [DataMember]
        public bool ResponseFlag
        {
            get
            {
                return _yz;
            }
            set
            {
                _yz = value;
            }
        }
        /// <summary>
        /// 反应-检查时间
        /// </summary>
        [DataMember]
        public DateTime ResponseCheckDate
        {
            get
            {
                return _yzcxsj;
            }
            set
            {
                // Setting the response date does not set ResponseFlag to true.
                _yzcxsj = value;
            }
        }
        /// <summary>
        /// 关注问题
        /// </summary>
        [DataMember]
        public string ConcernNotes
        {
            get
            {
                return _qjyswt;
            }
            set
            {
                _qjyswt = value;
            }
        }
        /// <summary>
        /// 医生建议
        /// </summary>
        [DataMember]
        public string DoctorAdvice
        {
            get
            {
                return _ysjy;
            }
            set
            {
                // New advice text replaces any previous value outright; nothing is appended.
                _ysjy = value;
            }
        }
        /// <summary>
        /// 检查结果
        /// </summary>
        [DataMember]
        public string ExamOutcome
        {
            get
            {
                return _zmmsb;
            }
            set
            {
                // The exam outcome is not derived from the nine flags; it holds whatever text was
                // assigned.
                _zmmsb = value;
            }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte Status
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
        /// 最后修改日期
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            // Plain assignment of the supplied timestamp.
            set
            {
                _last_modified = value;
            }
        }
        #endregion
    }
}
