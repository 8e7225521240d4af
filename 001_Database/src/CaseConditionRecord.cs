/*
 * Holds one log entry for a case condition record as private fields, each read and written by
 * exactly one property with no checks or side effects. Data enters through setters or data
 * contract deserialization and leaves the same way, unchanged. Besides the log header it keeps an
 * event id, a plan, a confirmation group, a parallel set of ar_-prefixed fields, a report group, a
 * decision pair and registration details. None of these groups is computed from another. The
 * header and the closing UnitId, State and last_modified members match the other record classes in
 * this namespace.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Serialization is opt-in through DataMember on the properties. The payload therefore uses the
    /// property names (PlanId, ConfirmTime, tbysid and so on) and never the underscore field names,
    /// so renaming a property also renames it on the wire.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class CaseConditionRecord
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
        //事件id
        private string _sjid = string.Empty;
        //档案id
        private string _daid = string.Empty;
        /// <summary>
        /// _jblx surfaces as BasicType. Its empty-string initializer holds only for instances built
        /// with new, because deserialization skips initializers and leaves an absent member null.
        /// </summary>
        private string _jblx = string.Empty;
        //方案
        private string _zdfa = string.Empty;
        //方案id
        private string _zdfaid = string.Empty;
        /// <summary>
        /// _qrgr_sq, _qrgr_sj, _rsqyz and _qrgr_yc have four different types (string, DateTime,
        /// bool, byte) and are exposed as ConfirmerRequest, ConfirmTime, ConfirmedFlag and
        /// ConfirmAbnormal. Each is set on its own, so ConfirmedFlag can be true while ConfirmTime
        /// still holds the null-date default.
        /// </summary>
        private string _qrgr_sq = string.Empty;
        //确认时间
        private DateTime _qrgr_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _rsqyz = false;
        /// <summary>
        /// _qrgr_yc starts at eroStandComm.DefaultValue.DefaultValueForByte; compare against that
        /// member, not a literal, when checking whether the byte has been set.
        /// </summary>
        private byte _qrgr_yc = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _grtj = string.Empty;
        private string _wxxw = string.Empty;
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        /// <summary>
        /// _dybid_1 is a second id next to _dybid. It is exposed as TemplateIdSecond while _dybid
        /// keeps the name dybid, and the two fields are independent.
        /// </summary>
        private string _dybid_1 = string.Empty;
        /// <summary>
        /// The ar_-prefixed fields (_ar_jc, _ar_jcjg, _ar_qrgr_sj, _ar_grtj, _ar_wxxw) parallel
        /// _qrgr_sj, _grtj and _wxxw and surface as the Related* properties. No member copies
        /// values between the two sets.
        /// </summary>
        private string _ar_jc = string.Empty;
        private string _ar_jcjg = string.Empty;
        private DateTime _ar_qrgr_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _ar_grtj = string.Empty;
        private string _ar_wxxw = string.Empty;
        private string _fw_sd = string.Empty;
        private string _fw_sd_jc = string.Empty;
        //备注说明
        private string _bzsm = string.Empty;
        /// <summary>
        /// _tbrq, _tbyy, _tbyyid, _tbys and _tbysid back ReportDate, ReportReason, ReportReasonId,
        /// Reporter and tbysid. Each id is stored beside its text field and updated separately,
        /// because no setter touches more than its own field.
        /// </summary>
        private DateTime _tbrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _tbyy = string.Empty;
        private string _tbyyid = string.Empty;
        private string _tbys = string.Empty;
        private string _tbysid = string.Empty;
        private string _zdjg = string.Empty;
        private string _zdjg_sm = string.Empty;
        //登记日期
        private DateTime _djrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //登记人
        private string _djr = string.Empty;
        //登记人id
        private string _djrid = string.Empty;
        //单位id
        private string _dwid = string.Empty;
        //状态
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        //最后修改
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Like every member below, LogId uses the DataMember defaults: it is optional on input
        /// (IsRequired false) and written even when empty (EmitDefaultValue true).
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
        /// <summary>
        /// status reads _status, a string, while State near the end reads the byte _zt. They are
        /// distinct data members with no shared storage.
        /// </summary>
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
        [System.Runtime.Serialization.DataMember()]
        public string EventId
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
        public string BasicType
        {
            get
            {
                return _jblx;
            }
            set
            {
                _jblx = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string PlanText
        {
            get
            {
                return _zdfa;
            }
            set
            {
                _zdfa = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string PlanId
        {
            get
            {
                return _zdfaid;
            }
            set
            {
                _zdfaid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ConfirmerRequest
        {
            get
            {
                return _qrgr_sq;
            }
            set
            {
                _qrgr_sq = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime ConfirmTime
        {
            get
            {
                return _qrgr_sj;
            }
            set
            {
                _qrgr_sj = value;
            }
        }
        /// <summary>
        /// A bool member deserializes to false when absent, which is the same value its initializer
        /// gives, so a payload cannot show whether false was sent or omitted.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public bool ConfirmedFlag
        {
            get
            {
                return _rsqyz;
            }
            set
            {
                _rsqyz = value;
            }
        }
        /// <summary>
        /// The byte range is 0 to 255. A serialized value outside that range makes deserialization
        /// throw instead of being clamped.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public byte ConfirmAbnormal
        {
            get
            {
                return _qrgr_yc;
            }
            set
            {
                _qrgr_yc = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string PersonalCondition
        {
            get
            {
                return _grtj;
            }
            set
            {
                _grtj = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RiskBehavior
        {
            get
            {
                return _wxxw;
            }
            set
            {
                _wxxw = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string TemplateTable
        {
            get
            {
                return _dyb;
            }
            set
            {
                _dyb = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string dybid
        {
            get
            {
                return _dybid;
            }
            set
            {
                _dybid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string TemplateIdSecond
        {
            get
            {
                return _dybid_1;
            }
            set
            {
                _dybid_1 = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RelatedCheck
        {
            get
            {
                return _ar_jc;
            }
            set
            {
                _ar_jc = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RelatedCheckResult
        {
            get
            {
                return _ar_jcjg;
            }
            set
            {
                _ar_jcjg = value;
            }
        }
        /// <summary>
        /// RelatedConfirmTime and ConfirmTime share the same null-date default but have separate
        /// fields, so setting one leaves the other untouched.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public DateTime RelatedConfirmTime
        {
            get
            {
                return _ar_qrgr_sj;
            }
            set
            {
                _ar_qrgr_sj = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RelatedPersonalCondition
        {
            get
            {
                return _ar_grtj;
            }
            set
            {
                _ar_grtj = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RelatedRiskBehavior
        {
            get
            {
                return _ar_wxxw;
            }
            set
            {
                _ar_wxxw = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ScopeLevel
        {
            get
            {
                return _fw_sd;
            }
            set
            {
                _fw_sd = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ScopeLevelCheck
        {
            get
            {
                return _fw_sd_jc;
            }
            set
            {
                _fw_sd_jc = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string Remarks
        {
            get
            {
                return _bzsm;
            }
            set
            {
                _bzsm = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime ReportDate
        {
            get
            {
                return _tbrq;
            }
            set
            {
                _tbrq = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ReportReason
        {
            get
            {
                return _tbyy;
            }
            set
            {
                _tbyy = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ReportReasonId
        {
            get
            {
                return _tbyyid;
            }
            set
            {
                _tbyyid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string Reporter
        {
            get
            {
                return _tbys;
            }
            set
            {
                _tbys = value;
            }
        }
        /// <summary>
        /// tbysid keeps the field spelling as its wire name, unlike its text partner Reporter.
        /// Under the default ordinal member order, lowercase names such as tbysid and djrid come
        /// after every capitalized member.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string tbysid
        {
            get
            {
                return _tbysid;
            }
            set
            {
                _tbysid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string DecisionResult
        {
            get
            {
                return _zdjg;
            }
            set
            {
                _zdjg = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string DecisionNote
        {
            get
            {
                return _zdjg_sm;
            }
            set
            {
                _zdjg_sm = value;
            }
        }
        /// <summary>
        /// RegisterDate, RegistrarName and djrid are set separately, so a record can carry a
        /// registrar id while its date is still at the null-date default.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public DateTime RegisterDate
        {
            get
            {
                return _djrq;
            }
            set
            {
                _djrq = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RegistrarName
        {
            get
            {
                return _djr;
            }
            set
            {
                _djr = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string djrid
        {
            get
            {
                return _djrid;
            }
            set
            {
                _djrid = value;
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
        /// State and ConfirmAbnormal both start from DefaultValueForByte, so a newly constructed
        /// record shows the same value in each until a caller assigns them.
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
        /// No setter here refreshes last_modified. It changes only when assigned directly or read
        /// from a payload.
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
