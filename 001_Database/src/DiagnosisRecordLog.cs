/*
 * Carries one diagnosis log entry as a serializable data contract and has no behaviour of its own.
 * Each private field backs one public property, and only those properties carry [DataMember], so
 * DataContractSerializer reads and writes them under their property names. Field initializers give
 * new objects empty strings, and DefaultValue constants for the dates and the byte.
 * DataContractSerializer builds instances without running constructors or field initializers, so a
 * member missing from incoming data arrives as null, default(DateTime) or 0, not as those starting
 * values.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is set, so the contract name is the class name and its XML namespace is
    /// derived from the Database CLR namespace; renaming the class or moving it to another
    /// namespace changes what peers must send.
    /// </summary>
    [DataContract]
    public class DiagnosisRecordLog
    {
        private string _rzid = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        private string _czyid = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        private string _czyxm = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        /// <summary>
        /// The date starts from DefaultValue.DefaultValueForNullDate rather than default(DateTime),
        /// so code that tests for an unset date on a new object has to compare against that
        /// constant.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        private string _status = string.Empty;
        /// <summary>
        /// The lowercase name is kept on the wire as written. With no Order on any member, the
        /// serializer sorts members by ordinal name comparison, so the lowercase names come after
        /// every capitalized one, in the order last_modified, status, zdrid.
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _rzbz = string.Empty;
        [DataMember]
        public string RecordRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        private string _yhid = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        private string _djid = string.Empty;
        [DataMember]
        public string RegistrationId
        {
            get { return _djid; }
            set { _djid = value; }
        }
        private string _zdjl = string.Empty;
        [DataMember]
        public string Diagnosis
        {
            get { return _zdjl; }
            set { _zdjl = value; }
        }
        private string _zdjl_zl = string.Empty;
        [DataMember]
        public string DiagnosisCategory
        {
            get { return _zdjl_zl; }
            set { _zdjl_zl = value; }
        }
        private string _zdjl_jb = string.Empty;
        [DataMember]
        public string DiagnosisGrade
        {
            get { return _zdjl_jb; }
            set { _zdjl_jb = value; }
        }
        private DateTime _zdrq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime DiagnosisDate
        {
            get { return _zdrq; }
            set { _zdrq = value; }
        }
        private string _zdjgid = string.Empty;
        [DataMember]
        public string DiagnosingInstitutionId
        {
            get { return _zdjgid; }
            set { _zdjgid = value; }
        }
        private string _zdjgmc = string.Empty;
        [DataMember]
        public string DiagnosingInstitutionName
        {
            get { return _zdjgmc; }
            set { _zdjgmc = value; }
        }
        private string _zdr = string.Empty;
        [DataMember]
        public string Diagnostician
        {
            get { return _zdr; }
            set { _zdr = value; }
        }
        private string _zdrid = string.Empty;
        [DataMember]
        public string zdrid
        {
            get { return _zdrid; }
            set { _zdrid = value; }
        }
        /// <summary>
        /// A byte holds only 0 to 255. An int assigned through an unchecked explicit cast wraps, so
        /// (byte)256 stores 0, and an out-of-range number in incoming XML makes deserialization
        /// fail.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }
        private string _dwid = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
