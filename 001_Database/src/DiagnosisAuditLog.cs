/*
 * Holds one audit-log entry for a diagnosis record as a plain serializable object. Each value sits
 * in a private field and is reached through a public get/set property marked [DataMember]. The
 * members run from a log header (LogId through UserId), through the diagnosis snapshot with its
 * four bool flags, to UnitId, State and last_modified. Nothing is computed or checked, and every
 * setter stores its value unchanged. Any rule about which values must be filled is therefore kept
 * by the code that builds or reads the object.
 */
using System;

namespace Database
{
    using System.Runtime.Serialization;
    /// <summary>
    /// Only the [DataMember] properties are serialized, never the private fields. With no Order or
    /// Name set, DataContractSerializer writes members in ordinal alphabetical order of the
    /// property names, not in declaration order. Renaming a property, including the lower-case
    /// status and last_modified, changes its serialized name and stops old payloads from binding.
    /// </summary>
    [DataContract]
    public class DiagnosisAuditLog
    {
        /// <summary>
        /// Every string field starts as string.Empty, but the setters accept null.
        /// DataContractSerializer also does not run field initializers when it deserializes, so a
        /// member absent from the payload comes back null rather than empty.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// Both DateTime fields start at eroStandComm.DefaultValue.DefaultValueForNullDate, not
        /// default(DateTime). After deserialization an absent date is default(DateTime) instead, so
        /// a test for an unset date meets two different values.
        /// </summary>
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _zdid = string.Empty;
        private string _ckid = string.Empty;
        private string _grid = string.Empty;
        private DateTime _zdrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _zdys = string.Empty;
        private string _zdysid = string.Empty;
        private string _zs = string.Empty;
        private string _bs = string.Empty;
        private string _bqzd = string.Empty;
        private string _bqdj = string.Empty;
        private string _bzsm = string.Empty;
        /// <summary>
        /// The four bool fields are independent, and nothing here stops ReviewCompleted being true
        /// while ReviewFlag is false.
        /// </summary>
        private bool _hljh = false;
        private string _hljh_dybid = string.Empty;
        private bool _yz = false;
        private bool _yz_zx = false;
        private string _dwid = string.Empty;
        /// <summary>
        /// State is a byte, so it holds only 0–255. A caller converting from int must cast, and an
        /// unchecked cast wraps, e.g. (byte)256 is 0.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// 构造
        /// </summary>
        public DiagnosisAuditLog()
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
        public string DiagnosisId
        {
            set { _zdid = value; }
            get { return _zdid; }
        }
        [DataMember]
        public string CheckId
        {
            set { _ckid = value; }
            get { return _ckid; }
        }
        [DataMember]
        public string GroupId
        {
            set { _grid = value; }
            get { return _grid; }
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
        public string MainSymptoms
        {
            set { _zs = value; }
            get { return _zs; }
        }
        [DataMember]
        public string History
        {
            set { _bs = value; }
            get { return _bs; }
        }
        [DataMember]
        public string DiseaseDiagnosis
        {
            set { _bqzd = value; }
            get { return _bqzd; }
        }
        [DataMember]
        public string DiagnosisGrade
        {
            set { _bqdj = value; }
            get { return _bqdj; }
        }
        [DataMember]
        public string Remarks
        {
            set { _bzsm = value; }
            get { return _bzsm; }
        }
        [DataMember]
        public bool NursingPlanned
        {
            set { _hljh = value; }
            get { return _hljh; }
        }
        [DataMember]
        public string hljh_dybid
        {
            set { _hljh_dybid = value; }
            get { return _hljh_dybid; }
        }
        [DataMember]
        public bool ReviewFlag
        {
            set { _yz = value; }
            get { return _yz; }
        }
        [DataMember]
        public bool ReviewCompleted
        {
            set { _yz_zx = value; }
            get { return _yz_zx; }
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
