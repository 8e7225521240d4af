/*
 * Holds one registration record, with registrar, registering organization, summary and description
 * text plus operator and log details, as DataContract properties that only store and return
 * values. It has no UnitId member, so a serialized instance carries no unit id at all. Dates start
 * from DefaultValue.DefaultValueForNullDate and the rest from string.Empty or
 * DefaultValue.DefaultValueForByte when constructed.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// The contract name is SpecialCaseRegistrationLog in a namespace derived from Database;
    /// changing either breaks matching with data produced under the current name.
    /// </summary>
    [DataContract]
    public class SpecialCaseRegistrationLog
    {

        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _dyb = string.Empty;
        private string _daid = string.Empty;
        /// <summary>
        /// RegisterDate and LogDate are separate fields with the same starting value; setting one
        /// never changes the other.
        /// </summary>
        private DateTime _djrq = DefaultValue.DefaultValueForNullDate;
        private string _djr = string.Empty;
        /// <summary>
        /// djrid keeps its lowercase name in serialized data; Registrar beside it is a separate
        /// string, so the name and id can disagree.
        /// </summary>
        private string _djrid = string.Empty;
        private string _djjgid = string.Empty;
        private string _djjgmc = string.Empty;
        /// <summary>
        /// CaseSummary and CaseDescription are unbounded strings; neither is trimmed or
        /// length-checked before storage.
        /// </summary>
        private string _qkjj = string.Empty;
        private string _qksm = string.Empty;
        private string _bz = string.Empty;
        /// <summary>
        /// RecordState holds a byte, 0 to 255, starting at DefaultValue.DefaultValueForByte for a
        /// constructed object and 0 for a deserialized one lacking the member.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        public SpecialCaseRegistrationLog() { }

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
        public string EventId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }


        [DataMember]
        public string PrintTemplate
        {
            set { _dyb = value; }
            get { return _dyb; }
        }


        [DataMember]
        public string ArchiveId
        {
            set { _daid = value; }
            get { return _daid; }
        }


        [DataMember]
        public DateTime RegisterDate
        {
            set { _djrq = value; }
            get { return _djrq; }
        }


        [DataMember]
        public string Registrar
        {
            set { _djr = value; }
            get { return _djr; }
        }


        [DataMember]
        public string djrid
        {
            set { _djrid = value; }
            get { return _djrid; }
        }


        [DataMember]
        public string RegistrarOrgId
        {
            set { _djjgid = value; }
            get { return _djjgid; }
        }


        [DataMember]
        public string RegistrarOrgName
        {
            set { _djjgmc = value; }
            get { return _djjgmc; }
        }


        [DataMember]
        public string CaseSummary
        {
            set { _qkjj = value; }
            get { return _qkjj; }
        }


        [DataMember]
        public string CaseDescription
        {
            set { _qksm = value; }
            get { return _qksm; }
        }


        /// <summary>
        /// Remark and LogRemark are separate members; each is stored and serialized on its own.
        /// </summary>
        [DataMember]
        public string Remark
        {
            set { _bz = value; }
            get { return _bz; }
        }


        [DataMember]
        public byte RecordState
        {
            set { _zt = value; }
            get { return _zt; }
        }


        /// <summary>
        /// last_modified stays at its initial value until a caller assigns it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
    }
}
