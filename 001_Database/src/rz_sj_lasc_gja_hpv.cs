/*
 * Holds one HPV test entry as a data-contract object. It has twenty-two private fields, each
 * behind a get/set DataMember property, with no logic. After the shared eight-property log header
 * come ExamNumber, HpvResult, HpvType, HpvSubtype, jc_next and Remark. Then come exam date,
 * examining unit, examiner, jcrid, UnitId, State and last_modified. Values go in and out
 * unchanged, null included.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only DataMember properties are serialized, under their own names and in alphabetical order,
    /// since no Order is given. Renaming a property therefore changes the serialized form.
    /// </summary>
    [DataContract]
    public class rz_sj_lasc_gja_hpv
    {
        /// <summary>
        /// The string.Empty defaults hold only for objects built with new. Deserialization skips
        /// initializers, so missing strings arrive as null.
        /// </summary>
        private string _rzid=string.Empty;
        private string _czyid=string.Empty;
        private string _czyxm=string.Empty;
        private System.DateTime _rq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status=string.Empty;
        private string _rzbz=string.Empty;
        private string _yhid=string.Empty;
        private string _djid=string.Empty;
        private string _jcdh=string.Empty;
        private string _hpv_jg=string.Empty;
        private string _hpv_lx=string.Empty;
        private string _hpv_fx=string.Empty;
        private string _jc_next=string.Empty;
        private string _bz=string.Empty;
        /// <summary>
        /// ExamDate and LogDate start at the shared null-date constant; a date missing from a
        /// deserialized payload becomes default(DateTime).
        /// </summary>
        private System.DateTime _jcrq=eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _jcdwid=string.Empty;
        private string _jcdwmc=string.Empty;
        private string _jcr=string.Empty;
        private string _jcrid=string.Empty;
        private string _dwid=string.Empty;
        /// <summary>
        /// State is a byte, 0 to 255, starting at the shared byte default with no range check.
        /// </summary>
        private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;

        public rz_sj_lasc_gja_hpv()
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
        public string ExamNumber
        {
            get { return _jcdh; }
            set { _jcdh= value; }
        }
        /// <summary>
        /// HpvResult, HpvType and HpvSubtype are independent strings; setting one does not update
        /// or clear the others.
        /// </summary>
        [DataMember]
        public string HpvResult
        {
            get { return _hpv_jg; }
            set { _hpv_jg= value; }
        }
        [DataMember]
        public string HpvType
        {
            get { return _hpv_lx; }
            set { _hpv_lx= value; }
        }
        [DataMember]
        public string HpvSubtype
        {
            get { return _hpv_fx; }
            set { _hpv_fx= value; }
        }
        /// <summary>
        /// jc_next keeps its field-style name as its serialized name. It is a plain string, and
        /// nothing here parses it.
        /// </summary>
        [DataMember]
        public string jc_next
        {
            get { return _jc_next; }
            set { _jc_next= value; }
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
        /// last_modified changes only through its setter; nothing here stamps it.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified= value; }
        }
    }
}
