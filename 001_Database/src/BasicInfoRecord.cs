/*
 * Holds one record's values as a WCF data contract: each public property carries [DataMember] and
 * reads or writes a private field that has no such attribute, so DataContractSerializer sees only
 * the property names. Field initializers give a new instance empty strings, false flags, and
 * DefaultValue.DefaultValueForNullDate or DefaultValue.DefaultValueForByte for dates and bytes.
 * The accessors neither validate nor link values. Related groups stay consistent only if callers
 * set them together, such as the female and male ID and phone pairs, each flag and its date, or
 * Gestation and GestationWeeks. No member depends on the order of calls.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 基础信息
    /// </summary>
    [DataContract]
    public class BasicInfoRecord
    {
        /// <summary>
        /// Field initializers run before this empty body on every new call. DataContractSerializer
        /// does not call it when deserializing, so a member absent from the incoming data keeps the
        /// CLR default (null string, DateTime.MinValue, false or 0) rather than the starting values
        /// declared below.
        /// </summary>
        public BasicInfoRecord()
        {
        }
        /// <summary>
        /// Backing fields carry no [DataMember], so the serialized name is the property name.
        /// Renaming a property changes the contract; renaming a field does not.
        /// </summary>
        string _rzid = String.Empty;
        /// <summary>
        /// 日志ID
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            // The setter stores the value as given. Assigning null replaces the String.Empty
            // starting value, and the getter then returns null.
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
        /// <summary>
        /// Dates start at DefaultValue.DefaultValueForNullDate rather than default(DateTime), so a
        /// test for an unfilled date must compare against that value. A deserialized record that
        /// lacks the member holds DateTime.MinValue instead.
        /// </summary>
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
        /// <summary>
        /// The string status and the byte State near the end are independent members. Both are
        /// serialized, since XML names are case-sensitive, and nothing keeps them in step.
        /// </summary>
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
        /// <summary>
        /// No [DataMember] here sets Order, so DataContractSerializer writes members sorted by
        /// ordinal name. Source order has no effect, and lowercase names such as status, nv_grid
        /// and last_modified come after every capitalized one.
        /// </summary>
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
        string _rqfl = String.Empty;
        /// <summary>
        /// 人群分类
        /// </summary>
        [DataMember]
        public string PopulationCategory
        {
            get { return _rqfl; }
            set { _rqfl = value;}
        }
        string _xb = String.Empty;
        /// <summary>
        /// 性别
        /// </summary>
        [DataMember]
        public string Gender
        {
            get { return _xb; }
            set { _xb = value;}
        }
        string _grid = String.Empty;
        /// <summary>
        /// 个人ID
        /// </summary>
        [DataMember]
        public string PersonId
        {
            get { return _grid; }
            set { _grid = value;}
        }
        /// <summary>
        /// nv_grid and nan_grid are stored apart from PersonId and Gender; setting any one of them
        /// updates none of the others.
        /// </summary>
        string _nv_grid = String.Empty;
        /// <summary>
        /// 女方个人ID
        /// </summary>
        [DataMember]
        public string nv_grid
        {
            get { return _nv_grid; }
            set { _nv_grid = value;}
        }
        string _nan_grid = String.Empty;
        /// <summary>
        /// 男方个人ID
        /// </summary>
        [DataMember]
        public string nan_grid
        {
            get { return _nan_grid; }
            set { _nan_grid = value;}
        }
        string _bh = String.Empty;
        [DataMember]
        public string Number
        {
            get { return _bh; }
            set { _bh = value;}
        }
        string _lxdh = String.Empty;
        /// <summary>
        /// 联系电话
        /// </summary>
        [DataMember]
        public string ContactPhone
        {
            get { return _lxdh; }
            set { _lxdh = value;}
        }
        /// <summary>
        /// FemaleContactPhone and MaleContactPhone sit beside ContactPhone as three independent
        /// strings with no format check.
        /// </summary>
        string _nv_lxdh = String.Empty;
        /// <summary>
        /// 女方联系电话
        /// </summary>
        [DataMember]
        public string FemaleContactPhone
        {
            get { return _nv_lxdh; }
            set { _nv_lxdh = value;}
        }
        string _nan_lxdh = String.Empty;
        /// <summary>
        /// 男方联系电话
        /// </summary>
        [DataMember]
        public string MaleContactPhone
        {
            get { return _nan_lxdh; }
            set { _nan_lxdh = value;}
        }
        string _fylx = String.Empty;
        /// <summary>
        /// 费用类型
        /// </summary>
        [DataMember]
        public string ExpenseType
        {
            get { return _fylx; }
            set { _fylx = value;}
        }
        string _sjly = String.Empty;
        /// <summary>
        /// 数据来源
        /// </summary>
        [DataMember]
        public string DataSource
        {
            get { return _sjly; }
            set { _sjly = value;}
        }
        /// <summary>
        /// PrintTable and dybid are separate strings, and the class does not require one when the
        /// other is set.
        /// </summary>
        string _dyb = String.Empty;
        [DataMember]
        public string PrintTable
        {
            get { return _dyb; }
            set { _dyb = value;}
        }
        string _dybid = String.Empty;
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value;}
        }
        string _hyzt = String.Empty;
        /// <summary>
        /// 婚姻状态
        /// </summary>
        [DataMember]
        public string MaritalStatus
        {
            get { return _hyzt; }
            set { _hyzt = value;}
        }
        string _djdd = String.Empty;
        /// <summary>
        /// 登记地点
        /// </summary>
        [DataMember]
        public string RegistrationPlace
        {
            get { return _djdd; }
            set { _djdd = value;}
        }
        DateTime _djrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 登记日期
        /// </summary>
        [DataMember]
        public DateTime RegistrationDate
        {
            get { return _djrq; }
            set { _djrq = value;}
        }
        /// <summary>
        /// ExemptionFlag and ExemptionOpinionDate are not tied together. Setting the flag leaves
        /// the date at its starting value until it is assigned, and clearing the flag does not
        /// reset the date.
        /// </summary>
        bool _fn = false;
        [DataMember]
        public bool ExemptionFlag
        {
            get { return _fn; }
            set { _fn = value;}
        }
        DateTime _mcyj = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ExemptionOpinionDate
        {
            get { return _mcyj; }
            set { _mcyj = value;}
        }
        bool _jhhy = false;
        /// <summary>
        /// 计划怀孕
        /// </summary>
        [DataMember]
        public bool PlannedPregnancy
        {
            get { return _jhhy; }
            set { _jhhy = value;}
        }
        bool _hy = false;
        /// <summary>
        /// 已怀孕
        /// </summary>
        [DataMember]
        public bool IsPregnant
        {
            get { return _hy; }
            set { _hy = value;}
        }
        /// <summary>
        /// PregnancyRecordTime, like ExpectedDueDate, is set apart from IsPregnant and
        /// PlannedPregnancy; a true flag with an unset date is accepted.
        /// </summary>
        DateTime _hy_jlsj = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime PregnancyRecordTime
        {
            get { return _hy_jlsj; }
            set { _hy_jlsj = value;}
        }
        DateTime _ycq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 预产期
        /// </summary>
        [DataMember]
        public DateTime ExpectedDueDate
        {
            get { return _ycq; }
            set { _ycq = value;}
        }
        string _yz = String.Empty;
        /// <summary>
        /// 孕周
        /// </summary>
        [DataMember]
        public string Gestation
        {
            get { return _yz; }
            set { _yz = value;}
        }
        /// <summary>
        /// GestationWeeks holds a byte from 0 to 255 beside the free-text Gestation, and neither is
        /// derived from the other. An int needs an explicit cast: in an unchecked context,
        /// (byte)300 stores 44.
        /// </summary>
        byte _yz2 = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte GestationWeeks
        {
            get { return _yz2; }
            set { _yz2 = value;}
        }
        DateTime _tbrq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ReportDate
        {
            get { return _tbrq; }
            set { _tbrq = value;}
        }
        string _tbyy = String.Empty;
        [DataMember]
        public string ReportReason
        {
            get { return _tbyy; }
            set { _tbyy = value;}
        }
        /// <summary>
        /// ReportReason and ReportReasonId, like Reporter and tbrid below, pair a text value with
        /// an ID string that the class never cross-checks.
        /// </summary>
        string _tbyyid = String.Empty;
        [DataMember]
        public string ReportReasonId
        {
            get { return _tbyyid; }
            set { _tbyyid = value;}
        }
        string _tbr = String.Empty;
        [DataMember]
        public string Reporter
        {
            get { return _tbr; }
            set { _tbr = value;}
        }
        string _tbrid = String.Empty;
        [DataMember]
        public string tbrid
        {
            get { return _tbrid; }
            set { _tbrid = value;}
        }
        /// <summary>
        /// InitialResult, ReferenceResult and DiagnosisResult are three separate strings; none is
        /// derived from another.
        /// </summary>
        string _csjg = String.Empty;
        /// <summary>
        /// 初筛结果
        /// </summary>
        [DataMember]
        public string InitialResult
        {
            get { return _csjg; }
            set { _csjg = value;}
        }
        string _dyjg = String.Empty;
        [DataMember]
        public string ReferenceResult
        {
            get { return _dyjg; }
            set { _dyjg = value;}
        }
        string _zdjg = String.Empty;
        /// <summary>
        /// 诊断结果
        /// </summary>
        [DataMember]
        public string DiagnosisResult
        {
            get { return _zdjg; }
            set { _zdjg = value;}
        }
        string _zdsm = String.Empty;
        /// <summary>
        /// 诊断说明
        /// </summary>
        [DataMember]
        public string DiagnosisDescription
        {
            get { return _zdsm; }
            set { _zdsm = value;}
        }
        bool _rszz = false;
        [DataMember]
        public bool IsEnrolled
        {
            get { return _rszz; }
            set { _rszz = value;}
        }
        /// <summary>
        /// EnrolledTime and EnrolledPlace are kept whatever IsEnrolled holds; turning the flag off
        /// leaves them as they were.
        /// </summary>
        DateTime _rszz_sj = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime EnrolledTime
        {
            get { return _rszz_sj; }
            set { _rszz_sj = value;}
        }
        string _rszz_dd = String.Empty;
        [DataMember]
        public string EnrolledPlace
        {
            get { return _rszz_dd; }
            set { _rszz_dd = value;}
        }
        string _rsjj = String.Empty;
        [DataMember]
        public string AdmissionSummary
        {
            get { return _rsjj; }
            set { _rsjj = value;}
        }
        string _xsedpqk = String.Empty;
        [DataMember]
        public string ChildDevelopmentStatus
        {
            get { return _xsedpqk; }
            set { _xsedpqk = value;}
        }
        string _ckid = String.Empty;
        [DataMember]
        public string ReferralId
        {
            get { return _ckid; }
            set { _ckid = value;}
        }
        string _ycfid = String.Empty;
        [DataMember]
        public string PrescriptionId
        {
            get { return _ycfid; }
            set { _ycfid = value;}
        }
        string _bz = String.Empty;
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value;}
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
        /// State starts at DefaultValue.DefaultValueForByte and accepts any byte from 0 to 255; no
        /// set of allowed values is checked here.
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
        /// last_modified is a plain settable value. Nothing in this class stamps it when other
        /// properties change, so it holds only what a caller assigns.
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
