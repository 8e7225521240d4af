/*
 * Holds one rz_sj_lasc_gja_rsgc entry as a data-contract object. It has twenty-seven private
 * fields, each behind a get/set DataMember property that only stores or returns it. After the
 * shared eight-property log header come two five-member groups. The first is ViaResult with
 * ViaResult1 to ViaResult4, and the second is ViliResult with ViliResult1 to ViliResult4. Then
 * come ReadingResult, exam date, examining unit, examiner, jcrid, UnitId, State and last_modified.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only DataMember properties are serialized. With no Order set, they are written
    /// alphabetically, so ViaResult1 to ViaResult4 follow ViaResult regardless of where they are
    /// declared.
    /// </summary>
    [DataContract]
    public class rz_sj_lasc_gja_rsgc
    {
        /// <summary>
        /// Strings default to string.Empty only on construction with new; the deserializer skips
        /// initializers, so absent strings arrive null.
        /// </summary>
        private string _rzid=string.Empty;
        private string _czyid=string.Empty;
        private string _czyxm=string.Empty;
        private System.DateTime _rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _rzbz=string.Empty;
        private string _yhid=string.Empty;
        private string _djid=string.Empty;
        /// <summary>
        /// _via and _via_1 to _via_4 are five separate strings. ViaResult is not computed from the
        /// numbered ones, so keeping them consistent is up to callers.
        /// </summary>
        private string _via=string.Empty;
        private string _via_1=string.Empty;
        private string _via_2=string.Empty;
        private string _via_3=string.Empty;
        private string _via_4=string.Empty;
        /// <summary>
        /// The vili group follows the same pattern: ViliResult is stored on its own and is never
        /// derived from ViliResult1 to ViliResult4.
        /// </summary>
        private string _vili=string.Empty;
        private string _vili_1=string.Empty;
        private string _vili_2=string.Empty;
        private string _vili_3=string.Empty;
        private string _vili_4=string.Empty;
        /// <summary>
        /// ReadingResult here is backed by _ydj, the same backing name and property name used in
        /// rz_sj_lasc_gja_gjxb. Each class serializes it under its own contract.
        /// </summary>
        private string _ydj=string.Empty;
        /// <summary>
        /// ExamDate and LogDate start at the shared null-date constant; a deserialized payload
        /// without them yields default(DateTime).
        /// </summary>
        private System.DateTime _jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _jcdwid=string.Empty;
        private string _jcdwmc=string.Empty;
        private string _jcr=string.Empty;
        private string _jcrid=string.Empty;
        private string _dwid=string.Empty;
        /// <summary>
        /// State is a byte, 0 to 255, starting at the shared byte default; no setter checks it.
        /// </summary>
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The constructor is empty; the defaults come only from the field initializers.
        /// </summary>
        public rz_sj_lasc_gja_rsgc()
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
        public string ViaResult
        {
            get { return _via; }
            set { _via= value; }
        }
        [DataMember]
        public string ViaResult1
        {
            get { return _via_1; }
            set { _via_1= value; }
        }
        [DataMember]
        public string ViaResult2
        {
            get { return _via_2; }
            set { _via_2= value; }
        }
        [DataMember]
        public string ViaResult3
        {
            get { return _via_3; }
            set { _via_3= value; }
        }
        [DataMember]
        public string ViaResult4
        {
            get { return _via_4; }
            set { _via_4= value; }
        }
        [DataMember]
        public string ViliResult
        {
            get { return _vili; }
            set { _vili= value; }
        }
        [DataMember]
        public string ViliResult1
        {
            get { return _vili_1; }
            set { _vili_1= value; }
        }
        [DataMember]
        public string ViliResult2
        {
            get { return _vili_2; }
            set { _vili_2= value; }
        }
        [DataMember]
        public string ViliResult3
        {
            get { return _vili_3; }
            set { _vili_3= value; }
        }
        [DataMember]
        public string ViliResult4
        {
            get { return _vili_4; }
            set { _vili_4= value; }
        }
        [DataMember]
        public string ReadingResult
        {
            get { return _ydj; }
            set { _ydj= value; }
        }
        [DataMember]
        public System.DateTime ExamDate
        {
            get { return _jcrq; }
            set { _jcrq= value; }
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
        public string Examiner
        {
            get { return _jcr; }
            set { _jcr= value; }
        }
        /// <summary>
        /// jcrid keeps its field-style spelling, which is also its serialized name.
        /// </summary>
        [DataMember]
        public string jcrid
        {
            get { return _jcrid; }
            set { _jcrid= value; }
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
        /// last_modified is updated only when a caller assigns it.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified= value; }
        }
    }
}
