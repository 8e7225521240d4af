/*
 * Holds one rz_sj_lasc_gja_gjxb entry as a data-contract object. It has twenty-two private fields
 * behind get/set DataMember properties, with no logic. After the shared eight-property log header
 * come SamplingMethod, SpecimenGrade, TbsResult, Remark, ReadingResult and ExamNumber. Then come
 * report date, reporter, examining unit, UnitId, State and last_modified. Unlike the other exam
 * classes here, it records ReportDate and Reporter rather than an exam date and examiner.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// The contract name defaults to the class name, so renaming the class or any DataMember
    /// property breaks payloads exchanged under the old names.
    /// </summary>
    [DataContract]
    public class rz_sj_lasc_gja_gjxb
    {
        /// <summary>
        /// The string.Empty defaults apply only when the object is built with new. Deserialization
        /// skips initializers, so a string absent from the payload is left null.
        /// </summary>
        private string _rzid=string.Empty;
        private string _czyid=string.Empty;
        private string _czyxm=string.Empty;
        private System.DateTime _rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _rzbz=string.Empty;
        private string _yhid=string.Empty;
        private string _djid=string.Empty;
        private string _qcfs=string.Empty;
        private string _bsfj=string.Empty;
        private string _tbs=string.Empty;
        private string _bz=string.Empty;
        private string _ydj=string.Empty;
        private string _jcdh=string.Empty;
        /// <summary>
        /// ReportDate and LogDate start at the shared null-date constant. If they are absent from a
        /// deserialized payload, they hold default(DateTime) instead.
        /// </summary>
        private System.DateTime _bgrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _bgr=string.Empty;
        private string _bgrid=string.Empty;
        private string _jcdwid=string.Empty;
        private string _jcdwmc=string.Empty;
        private string _dwid=string.Empty;
        /// <summary>
        /// State holds 0 to 255, with no check beyond the byte type itself.
        /// </summary>
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;

        public rz_sj_lasc_gja_gjxb()
        {
        }

        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid= value; }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid= value; }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm= value; }
        }
        [DataMember]
        public System.DateTime LogDate
        {
            get { return _rq; }
            set { _rq= value; }
        }
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status= value; }
        }
        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz= value; }
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid= value; }
        }
        [DataMember]
        public string RegistrationId
        {
            get { return _djid; }
            set { _djid= value; }
        }
        [DataMember]
        public string SamplingMethod
        {
            get { return _qcfs; }
            set { _qcfs= value; }
        }
        [DataMember]
        public string SpecimenGrade
        {
            get { return _bsfj; }
            set { _bsfj= value; }
        }
        [DataMember]
        public string TbsResult
        {
            get { return _tbs; }
            set { _tbs= value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz= value; }
        }
        [DataMember]
        public string ReadingResult
        {
            get { return _ydj; }
            set { _ydj= value; }
        }
        /// <summary>
        /// ExamNumber is a free string; nothing here enforces its format or uniqueness.
        /// </summary>
        [DataMember]
        public string ExamNumber
        {
            get { return _jcdh; }
            set { _jcdh= value; }
        }
        [DataMember]
        public System.DateTime ReportDate
        {
            get { return _bgrq; }
            set { _bgrq= value; }
        }
        [DataMember]
        public string Reporter
        {
            get { return _bgr; }
            set { _bgr= value; }
        }
        /// <summary>
        /// bgrid keeps its field-style spelling as both property name and serialized name, like
        /// status and last_modified.
        /// </summary>
        [DataMember]
        public string bgrid
        {
            get { return _bgrid; }
            set { _bgrid= value; }
        }
        [DataMember]
        public string ExamUnitId
        {
            get { return _jcdwid; }
            set { _jcdwid= value; }
        }
        [DataMember]
        public string ExamUnitName
        {
            get { return _jcdwmc; }
            set { _jcdwmc= value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid= value; }
        }
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt= value; }
        }
        /// <summary>
        /// last_modified is never updated by this class; only a caller's assignment changes it.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified= value; }
        }
    }
}
