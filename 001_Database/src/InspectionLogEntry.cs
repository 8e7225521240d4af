/*
 * Carries one inspection log entry as a WCF data contract. Twenty-nine private fields are each
 * surfaced through a [DataMember] property that stores and returns its value with no checks or
 * conversions. Log fields such as LogId, OperatorId and LogDate sit flat beside item, analysis,
 * print and inspection fields on the same object. Property names are the serialized member names,
 * so renaming any property changes the contract.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    #region InspectionLogEntry
    [DataContract]
    public class InspectionLogEntry
    {
        #region 私有变量
        private string _rzid = String.Empty;
        private string _czyid = String.Empty;
        private string _czyxm = String.Empty;
        /// <summary>
        /// LogDate and InspectionTime are separate DateTime values, and neither is set from the
        /// other. Both start at the DefaultValue null-date value because DateTime cannot be null.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The log status is free text, unlike the byte Status and InspectionStatus members, and
        /// the three are stored independently.
        /// </summary>
        private string _status = String.Empty;
        private string _rzbz = String.Empty;
        private string _yhid = String.Empty;
        private string _grid = String.Empty;
        private string _sjid = String.Empty;
        private string _dl = String.Empty;
        private string _lbmc = String.Empty;
        private string _dm = String.Empty;
        private string _mc = String.Empty;
        private string _sm = String.Empty;
        /// <summary>
        /// Analysis time and place are plain strings, so no date parsing or format check happens
        /// here.
        /// </summary>
        private string _fxsj = String.Empty;
        private string _fxsd = String.Empty;
        private string _dyb = String.Empty;
        private string _dybid = String.Empty;
        /// <summary>
        /// AnalysisCriteria (string) and AnalysisCriteriaLevel (byte) are separate members, and
        /// setting one does not update the other.
        /// </summary>
        private string _fxyz = String.Empty;
        private byte _fxyz2 = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Byte members hold 0–255; an int 256 cast to byte in an unchecked context becomes 0.
        /// </summary>
        private byte _jczt = DefaultValue.DefaultValueForByte;
        private DateTime _jcsj = DefaultValue.DefaultValueForNullDate;
        private string _jcdw = String.Empty;
        private string _jcys = String.Empty;
        private string _jcyy = String.Empty;
        private string _bz = String.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = String.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion

        #region 构造方法
        /// <summary>
        /// Empty; DataContractSerializer does not call it, so deserialized objects get null
        /// strings, not String.Empty, for members missing from the payload.
        /// </summary>
        public InspectionLogEntry()
        { }
        #endregion

        #region 公共属性
        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        [DataMember]
        public DateTime LogDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        [DataMember]
        public string LogStatus
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string GroupId
        {
            get { return _grid; }
            set { _grid = value; }
        }
        [DataMember]
        public string ItemId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        public string MajorCategory
        {
            get { return _dl; }
            set { _dl = value; }
        }
        [DataMember]
        public string CategoryName
        {
            get { return _lbmc; }
            set { _lbmc = value; }
        }
        [DataMember]
        public string Code
        {
            get { return _dm; }
            set { _dm = value; }
        }
        [DataMember]
        public string Name
        {
            get { return _mc; }
            set { _mc = value; }
        }
        [DataMember]
        public string Description
        {
            get { return _sm; }
            set { _sm = value; }
        }
        [DataMember]
        public string AnalysisTime
        {
            get { return _fxsj; }
            set { _fxsj = value; }
        }
        [DataMember]
        public string AnalysisPlace
        {
            get { return _fxsd; }
            set { _fxsd = value; }
        }
        [DataMember]
        public string PrintTable
        {
            get { return _dyb; }
            set { _dyb = value; }
        }
        /// <summary>
        /// The lowercase wire name is kept as is. With no Order set, members serialize in ordinal
        /// name order: dybid and last_modified follow all capitalized names, and AnalysisCriteria
        /// precedes AnalysisCriteriaLevel because a prefix sorts first.
        /// </summary>
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }
        [DataMember]
        public string AnalysisCriteria
        {
            get { return _fxyz; }
            set { _fxyz = value; }
        }
        [DataMember]
        public byte AnalysisCriteriaLevel
        {
            get { return _fxyz2; }
            set { _fxyz2 = value; }
        }
        [DataMember]
        public byte InspectionStatus
        {
            get { return _jczt; }
            set { _jczt = value; }
        }
        [DataMember]
        public DateTime InspectionTime
        {
            get { return _jcsj; }
            set { _jcsj = value; }
        }
        [DataMember]
        public string InspectionUnit
        {
            get { return _jcdw; }
            set { _jcdw = value; }
        }
        [DataMember]
        public string InspectionDoctor
        {
            get { return _jcys; }
            set { _jcys = value; }
        }
        [DataMember]
        public string InspectionReason
        {
            get { return _jcyy; }
            set { _jcyy = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// UnitId is distinct from InspectionUnit; both strings are held side by side with no link
        /// enforced.
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
    #endregion
}
