/*
 * Holds one colposcopy entry as a plain data-contract object. It has twenty-four private fields,
 * and each one sits behind a get/set property marked for serialization, with no logic in between.
 * The first eight properties form a log header, LogId through RegistrationId. The middle ones
 * carry the exam content. The tail carries date, hospital, examiner, UnitId, State and
 * last_modified. Setters store whatever they get, including null, and getters return it as stored,
 * so any checking has to happen in the code that fills or reads these objects.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// With DataContract on the class, only members marked DataMember are serialized. The contract
    /// name defaults to the class name, so renaming the class or any property changes the names the
    /// other side of the exchange sees.
    /// </summary>
    [DataContract]
    public class ColposcopyRecord
    {
        /// <summary>
        /// Strings start as string.Empty, so a record built with new never hands out null. The
        /// data-contract deserializer skips field initializers, so a string missing from an
        /// incoming payload comes back null instead.
        /// </summary>
        private string _rzid=string.Empty;
        private string _czyid=string.Empty;
        private string _czyxm=string.Empty;
        /// <summary>
        /// Dates start at the shared null-date constant from eroStandComm, so a test for "not yet
        /// set" must compare against that constant. After deserialization, a date absent from the
        /// payload is default(DateTime) instead.
        /// </summary>
        private System.DateTime _rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _rzbz=string.Empty;
        private string _yhid=string.Empty;
        private string _djid=string.Empty;
        private string _jsjc=string.Empty;
        private string _jjjc_yy=string.Empty;
        private string _jjjc_yy_sm=string.Empty;
        private string _jcjg=string.Empty;
        private string _zdjg=string.Empty;
        private string _zdjg_sm=string.Empty;
        private string _zzbl=string.Empty;
        private string _bz=string.Empty;
        private System.DateTime _jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _jcyyid=string.Empty;
        private string _jcyymc=string.Empty;
        private string _jcr=string.Empty;
        private string _jcrid=string.Empty;
        private string _dwid=string.Empty;
        /// <summary>
        /// State is a byte, so it holds 0 to 255. It starts at the shared byte default, and no
        /// setter checks the value.
        /// </summary>
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The constructor does nothing itself: all defaults come from the field initializers,
        /// which run only when the object is built with new.
        /// </summary>
        public ColposcopyRecord()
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
        /// <summary>
        /// status, jcrid and last_modified keep their lowercase spellings. Since DataMember sets no
        /// Name, those exact spellings are also the serialized member names.
        /// </summary>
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
        public string ColposcopyFinding
        {
            get { return _jsjc; }
            set { _jsjc= value; }
        }
        [DataMember]
        public string ReferralReason
        {
            get { return _jjjc_yy; }
            set { _jjjc_yy= value; }
        }
        [DataMember]
        public string ReferralReasonDetail
        {
            get { return _jjjc_yy_sm; }
            set { _jjjc_yy_sm= value; }
        }
        [DataMember]
        public string ExamResult
        {
            get { return _jcjg; }
            set { _jcjg= value; }
        }
        [DataMember]
        public string DiagnosisResult
        {
            get { return _zdjg; }
            set { _zdjg= value; }
        }
        [DataMember]
        public string DiagnosisDetail
        {
            get { return _zdjg_sm; }
            set { _zdjg_sm= value; }
        }
        [DataMember]
        public string Pathology
        {
            get { return _zzbl; }
            set { _zzbl= value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz= value; }
        }
        [DataMember]
        public System.DateTime ExamDate
        {
            get { return _jcrq; }
            set { _jcrq= value; }
        }
        /// <summary>
        /// HospitalId and HospitalName hold _jcyyid and _jcyymc. The other record classes use
        /// ExamUnitId and ExamUnitName for their own unit fields, so the serialized names differ
        /// between classes.
        /// </summary>
        [DataMember]
        public string HospitalId
        {
            get { return _jcyyid; }
            set { _jcyyid= value; }
        }
        [DataMember]
        public string HospitalName
        {
            get { return _jcyymc; }
            set { _jcyymc= value; }
        }
        [DataMember]
        public string Examiner
        {
            get { return _jcr; }
            set { _jcr= value; }
        }
        [DataMember]
        public string jcrid
        {
            get { return _jcrid; }
            set { _jcrid= value; }
        }
        /// <summary>
        /// UnitId stores _dwid and is set independently of HospitalId; neither value is derived
        /// from the other.
        /// </summary>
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
        /// last_modified gets no automatic update, like the other two dates. It changes only when a
        /// caller assigns it.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified= value; }
        }
    }
}
