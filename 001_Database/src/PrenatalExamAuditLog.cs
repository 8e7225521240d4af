/*
 * Captures one audit-log entry for a prenatal-examination record as a DataContract value object.
 * Each value lives in a private field and is reached only through a matching public get/set
 * property marked [DataMember]. After the log header (LogId through UserId) come identifiers for
 * the exam, patient and registration, exam count and date, and a run of Assessment* strings.
 * Diagnosis and department details follow, then an appointment date with separate weekday and slot
 * values. The class performs no computation, so related values such as AppointmentDate and
 * AppointmentWeekday are set one by one and never kept in step. UnitId, State and last_modified
 * end the list, as in the other audit-log classes.
 */
using System;

namespace Database
{
    using System.Runtime.Serialization;

    /// <summary>
    /// Serialization covers only the [DataMember] properties, named exactly as declared, so the
    /// lower-case patientid and tgjc_clid must keep that spelling for existing payloads to bind.
    /// With no Order set, DataContractSerializer emits members in ordinal alphabetical order, where
    /// upper-case names sort before lower-case ones.
    /// </summary>
    [DataContract]
    public class PrenatalExamAuditLog
    {
        /// <summary>
        /// String fields default to string.Empty at construction. DataContractSerializer, however,
        /// creates instances without running the constructor or these initializers, so any string
        /// member absent from incoming data is null, not empty.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _ycfid = string.Empty;
        private string _patientid = string.Empty;
        private string _ghid = string.Empty;
        private string _tgjc_clid = string.Empty;
        /// <summary>
        /// IsSampled and Free default to false, and nothing here can tell that default from an
        /// explicit false.
        /// </summary>
        private bool _sz = false;
        /// <summary>
        /// ExamCount is a byte, so it holds 0–255. ExamCount++ at 255 wraps to 0 in an unchecked
        /// context and throws OverflowException in a checked one.
        /// </summary>
        private byte _jccs = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _jcrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _mzh = string.Empty;
        private bool _free = false;
        /// <summary>
        /// The field behind ReviewFlag is a string here, whereas DiagnosisAuditLog exposes a bool
        /// ReviewFlag, so values cannot be assigned directly between the two classes. The byte
        /// ReviewLevel is stored beside it with no link between them.
        /// </summary>
        private string _yz = string.Empty;
        private byte _yz2 = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The Assessment* strings, together with ReferralCheck and ReferralReason declared among
        /// them, are free text with no format enforced. Each is read and written on its own.
        /// </summary>
        private string _zjzz_td = string.Empty;
        private string _zjzz_ft = string.Empty;
        private string _zjzz_pfsy = string.Empty;
        private string _ckjc_ydcx = string.Empty;
        private string _ckjc_ydyy = string.Empty;
        private string _zjzz_ty = string.Empty;
        private string _zjzz_yh = string.Empty;
        private string _zjzz_hxkn = string.Empty;
        private string _zjzz_fr = string.Empty;
        private string _zjzz_ex = string.Empty;
        private string _zjzz_ot = string.Empty;
        private string _zjzz_xj = string.Empty;
        private string _zs = string.Empty;
        private string _yszd = string.Empty;
        private string _bjzd = string.Empty;
        /// <summary>
        /// DiagnosisDate starts at eroStandComm.DefaultValue.DefaultValueForNullDate, as do
        /// ExamDate, AppointmentDate, LogDate and last_modified. A deserialized instance that lacks
        /// any of them holds default(DateTime) instead.
        /// </summary>
        private DateTime _zdrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _zdys = string.Empty;
        private string _zdysid = string.Empty;
        /// <summary>
        /// Each id has a matching name or text value: DepartmentId with DepartmentName, and
        /// ReasonId with Reason. The class stores both as given and never derives one from the
        /// other, so they can disagree.
        /// </summary>
        private string _zdksid = string.Empty;
        private string _zdksmc = string.Empty;
        private string _zdyyid = string.Empty;
        private string _zdyy = string.Empty;
        /// <summary>
        /// AppointmentWeekday and AppointmentSlot are stored apart from AppointmentDate, and no
        /// setter derives or checks one from another. After AppointmentDate changes, the weekday
        /// keeps its old value until it is set explicitly.
        /// </summary>
        private DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private byte _yyrq_xqi = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _yyrq_sjd = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// 构造
        /// </summary>
        public PrenatalExamAuditLog()
        { }
        #region Model
        [DataMember]
        public string LogId
        {
            set { _rzid = value; }
            get { return _rzid; }
        }
        [DataMember]
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }
        [DataMember]
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }
        [DataMember]
        public DateTime LogDate
        {
            set { _rq = value; }
            get { return _rq; }
        }
        [DataMember]
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }
        [DataMember]
        public string LogRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string ExamId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        [DataMember]
        public string ReferenceId
        {
            set { _ycfid = value; }
            get { return _ycfid; }
        }
        [DataMember]
        public string patientid
        {
            set { _patientid = value; }
            get { return _patientid; }
        }
        [DataMember]
        public string RegistrationId
        {
            set { _ghid = value; }
            get { return _ghid; }
        }
        [DataMember]
        public string tgjc_clid
        {
            set { _tgjc_clid = value; }
            get { return _tgjc_clid; }
        }
        [DataMember]
        public bool IsSampled
        {
            set { _sz = value; }
            get { return _sz; }
        }
        [DataMember]
        public byte ExamCount
        {
            set { _jccs = value; }
            get { return _jccs; }
        }
        [DataMember]
        public DateTime ExamDate
        {
            set { _jcrq = value; }
            get { return _jcrq; }
        }
        [DataMember]
        public string OutpatientNo
        {
            set { _mzh = value; }
            get { return _mzh; }
        }
        [DataMember]
        public bool Free
        {
            set { _free = value; }
            get { return _free; }
        }
        [DataMember]
        public string ReviewFlag
        {
            set { _yz = value; }
            get { return _yz; }
        }
        [DataMember]
        public byte ReviewLevel
        {
            set { _yz2 = value; }
            get { return _yz2; }
        }
        [DataMember]
        public string AssessmentTd
        {
            set { _zjzz_td = value; }
            get { return _zjzz_td; }
        }
        [DataMember]
        public string AssessmentFt
        {
            set { _zjzz_ft = value; }
            get { return _zjzz_ft; }
        }
        [DataMember]
        public string AssessmentPfsy
        {
            set { _zjzz_pfsy = value; }
            get { return _zjzz_pfsy; }
        }
        [DataMember]
        public string ReferralCheck
        {
            set { _ckjc_ydcx = value; }
            get { return _ckjc_ydcx; }
        }
        [DataMember]
        public string ReferralReason
        {
            set { _ckjc_ydyy = value; }
            get { return _ckjc_ydyy; }
        }
        [DataMember]
        public string AssessmentTy
        {
            set { _zjzz_ty = value; }
            get { return _zjzz_ty; }
        }
        [DataMember]
        public string AssessmentYh
        {
            set { _zjzz_yh = value; }
            get { return _zjzz_yh; }
        }
        [DataMember]
        public string AssessmentHxkn
        {
            set { _zjzz_hxkn = value; }
            get { return _zjzz_hxkn; }
        }
        [DataMember]
        public string AssessmentFr
        {
            set { _zjzz_fr = value; }
            get { return _zjzz_fr; }
        }
        [DataMember]
        public string AssessmentEx
        {
            set { _zjzz_ex = value; }
            get { return _zjzz_ex; }
        }
        [DataMember]
        public string AssessmentOt
        {
            set { _zjzz_ot = value; }
            get { return _zjzz_ot; }
        }
        [DataMember]
        public string AssessmentXj
        {
            set { _zjzz_xj = value; }
            get { return _zjzz_xj; }
        }
        [DataMember]
        public string Symptoms
        {
            set { _zs = value; }
            get { return _zs; }
        }
        [DataMember]
        public string DoctorDiagnosis
        {
            set { _yszd = value; }
            get { return _yszd; }
        }
        [DataMember]
        public string ReportDiagnosis
        {
            set { _bjzd = value; }
            get { return _bjzd; }
        }
        [DataMember]
        public DateTime DiagnosisDate
        {
            set { _zdrq = value; }
            get { return _zdrq; }
        }
        [DataMember]
        public string DiagnosingDoctor
        {
            set { _zdys = value; }
            get { return _zdys; }
        }
        [DataMember]
        public string DoctorId
        {
            set { _zdysid = value; }
            get { return _zdysid; }
        }
        [DataMember]
        public string DepartmentId
        {
            set { _zdksid = value; }
            get { return _zdksid; }
        }
        [DataMember]
        public string DepartmentName
        {
            set { _zdksmc = value; }
            get { return _zdksmc; }
        }
        [DataMember]
        public string ReasonId
        {
            set { _zdyyid = value; }
            get { return _zdyyid; }
        }
        [DataMember]
        public string Reason
        {
            set { _zdyy = value; }
            get { return _zdyy; }
        }
        [DataMember]
        public DateTime AppointmentDate
        {
            set { _yyrq = value; }
            get { return _yyrq; }
        }
        [DataMember]
        public byte AppointmentWeekday
        {
            set { _yyrq_xqi = value; }
            get { return _yyrq_xqi; }
        }
        [DataMember]
        public string AppointmentSlot
        {
            set { _yyrq_sjd = value; }
            get { return _yyrq_sjd; }
        }
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        [DataMember]
        public byte State
        {
            set { _zt = value; }
            get { return _zt; }
        }
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
