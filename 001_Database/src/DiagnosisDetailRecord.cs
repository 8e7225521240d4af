/*
 * Carries per-item values, from ItemType through ItemClinicalType, as a data contract whose
 * [DataMember] properties wrap private fields that have no such attribute. It has the same logging
 * members, LogId through UserId, and the same UnitId, State and last_modified tail as
 * BasicInfoRecord. DiagnosisId and ArchiveId share name and string type with DiagnosisRecord, but
 * nothing here checks them against any record. New instances start with empty strings, a false
 * TestRequired and DefaultValue values for the date and byte. The accessors store and return
 * values unchanged.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 检验诊断明细
    /// </summary>
    [DataContract]
    public class DiagnosisDetailRecord
    {
        /// <summary>
        /// Deserialization bypasses this constructor and the field initializers, so missing members
        /// arrive as null, DateTime.MinValue, false or 0 rather than the starting values below.
        /// </summary>
        public DiagnosisDetailRecord()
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
        /// DiagnosisId is a plain string with no format or existence check; this class does not
        /// compare it with any DiagnosisRecord.
        /// </summary>
        string _zdid = String.Empty;
        /// <summary>
        /// 诊断ID
        /// </summary>
        [DataMember]
        public string DiagnosisId
        {
            get { return _zdid; }
            set { _zdid = value;}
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
        /// ReportVersion and TestMethod are free text, with no parsing or comparison of version
        /// values.
        /// </summary>
        string _zd_bbh = String.Empty;
        [DataMember]
        public string ReportVersion
        {
            get { return _zd_bbh; }
            set { _zd_bbh = value;}
        }
        string _zd_jcff = String.Empty;
        /// <summary>
        /// 检测方法
        /// </summary>
        [DataMember]
        public string TestMethod
        {
            get { return _zd_jcff; }
            set { _zd_jcff = value;}
        }
        /// <summary>
        /// TestRequired is a bool, so it cannot record an unanswered state: a new record and a
        /// record deserialized without this member both read false.
        /// </summary>
        bool _zd_jyxd = false;
        [DataMember]
        public bool TestRequired
        {
            get { return _zd_jyxd; }
            set { _zd_jyxd = value;}
        }
        string _dplx = String.Empty;
        [DataMember]
        public string ItemType
        {
            get { return _dplx; }
            set { _dplx = value;}
        }
        /// <summary>
        /// ItemOption and ItemOptionName are stored separately, so changing one leaves the other as
        /// it was.
        /// </summary>
        string _dpjyx = String.Empty;
        [DataMember]
        public string ItemOption
        {
            get { return _dpjyx; }
            set { _dpjyx = value;}
        }
        string _dpjyx_mc = String.Empty;
        [DataMember]
        public string ItemOptionName
        {
            get { return _dpjyx_mc; }
            set { _dpjyx_mc = value;}
        }
        string _dpjybx = String.Empty;
        [DataMember]
        public string ItemNote
        {
            get { return _dpjybx; }
            set { _dpjybx = value;}
        }
        string _dpjylclx = String.Empty;
        [DataMember]
        public string ItemClinicalType
        {
            get { return _dpjylclx; }
            set { _dpjylclx = value;}
        }
        /// <summary>
        /// Description and Remark are independent free-text strings with no length limit in this
        /// class.
        /// </summary>
        string _zdsm = String.Empty;
        [DataMember]
        public string Description
        {
            get { return _zdsm; }
            set { _zdsm = value;}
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
        /// State takes any byte from 0 to 255. last_modified below is never updated automatically
        /// when other members change.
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
