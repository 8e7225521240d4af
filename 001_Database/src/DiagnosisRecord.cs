/*
 * Carries one diagnosis result and its reporting details as a data contract whose [DataMember]
 * properties read and write private fields the serializer never sees directly. It shares the
 * logging members and the UnitId, State and last_modified tail with the other record classes.
 * DiagnosisId and ArchiveId have the same names and string type as in DiagnosisDetailRecord, but
 * no lookup or match is made here. New instances start with empty strings and DefaultValue dates
 * and bytes, and no setter validates its input.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 检验诊断
    /// </summary>
    [DataContract]
    public class DiagnosisRecord
    {
        /// <summary>
        /// Field initializers run on new, but DataContractSerializer skips both them and this
        /// constructor. Members missing from incoming data therefore come back as null,
        /// DateTime.MinValue or 0.
        /// </summary>
        public DiagnosisRecord()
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
        string _zdid = String.Empty;
        /// <summary>
        /// 诊断表ID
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
        /// <summary>
        /// DiagnosisResult and DiagnosisResultDescription are independent strings; a description
        /// may be set while the result stays empty.
        /// </summary>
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
        string _zdjg_sm = String.Empty;
        /// <summary>
        /// 诊断说明
        /// </summary>
        [DataMember]
        public string DiagnosisResultDescription
        {
            get { return _zdjg_sm; }
            set { _zdjg_sm = value;}
        }
        /// <summary>
        /// DiagnosisReportDate starts at DefaultValue.DefaultValueForNullDate and has no link to
        /// RecordDate or last_modified; each date is set on its own.
        /// </summary>
        DateTime _zd_tbrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 诊断填报日期
        /// </summary>
        [DataMember]
        public DateTime DiagnosisReportDate
        {
            get { return _zd_tbrq; }
            set { _zd_tbrq = value;}
        }
        /// <summary>
        /// ReportingUnitId and ReportingUnitName are stored as given. Changing the ID does not
        /// refresh the name, and both are separate from UnitId.
        /// </summary>
        string _zd_tbdwid = String.Empty;
        /// <summary>
        /// 诊断填报单位ID
        /// </summary>
        [DataMember]
        public string ReportingUnitId
        {
            get { return _zd_tbdwid; }
            set { _zd_tbdwid = value;}
        }
        string _zd_tbdwmc = String.Empty;
        /// <summary>
        /// 诊断填报单位名称
        /// </summary>
        [DataMember]
        public string ReportingUnitName
        {
            get { return _zd_tbdwmc; }
            set { _zd_tbdwmc = value;}
        }
        string _zd_tbr = String.Empty;
        /// <summary>
        /// 诊断填报人
        /// </summary>
        [DataMember]
        public string Reporter
        {
            get { return _zd_tbr; }
            set { _zd_tbr = value;}
        }
        /// <summary>
        /// zd_tbrid and Reporter are set independently; nothing checks that they refer to the same
        /// person.
        /// </summary>
        string _zd_tbrid = String.Empty;
        /// <summary>
        /// 诊断填报人ID
        /// </summary>
        [DataMember]
        public string zd_tbrid
        {
            get { return _zd_tbrid; }
            set { _zd_tbrid = value;}
        }
        /// <summary>
        /// DiagnosisOpinion is free text, with no relation enforced to DiagnosisResult.
        /// </summary>
        string _zdyj = String.Empty;
        [DataMember]
        public string DiagnosisOpinion
        {
            get { return _zdyj; }
            set { _zdyj = value;}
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
        /// State is a byte separate from the string status. Both are serialized, and neither is
        /// derived from the other.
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
        /// last_modified keeps whatever a caller assigns; no setter in this class updates it.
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
