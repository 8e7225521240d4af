/*
 * Carries one record as fifteen serializable properties, each a plain get and set over a private
 * field. Strings start as string.Empty, ty starts false, and the int, Byte and date fields start
 * from DefaultValue. The class has no logic, shared state or required call order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// dqid, nf, dm and ty have the same names and types as in ServiceCatalogLog, so under
    /// DataContractSerializer they share wire names. The two classes have no common base, however,
    /// and must be changed separately.
    /// </summary>
    [DataContract]
    public class ServiceInstitutionLog
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _dqid = string.Empty;
        /// <summary>
        /// nf takes its start value from DefaultValue.DefaultValueForInt rather than from 0. A
        /// deserialized instance that lacks nf holds 0, because field initializers do not run then.
        /// </summary>
        private int _nf = DefaultValue.DefaultValueForInt;
        private string _dm = string.Empty;
        private string _dwid = string.Empty;
        private string _dwmc = string.Empty;
        private bool _ty = false;
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public ServiceInstitutionLog() { }

        /// <summary>
        /// Each setter stores the value as given, so a null string assigned here replaces the
        /// string.Empty start value and is returned as null.
        /// </summary>
        [DataMember]
        public string rzid
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        [DataMember]
        public string czyid
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        [DataMember]
        public string czyxm
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        [DataMember]
        public DateTime rq
        {
            get { return _rq; }
            set { _rq = value; }
        }
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public string rzbz
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        [DataMember]
        public string yhid
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string dqid
        {
            get { return _dqid; }
            set { _dqid = value; }
        }
        [DataMember]
        public int nf
        {
            get { return _nf; }
            set { _nf = value; }
        }
        [DataMember]
        public string dm
        {
            get { return _dm; }
            set { _dm = value; }
        }
        [DataMember]
        public string dwid
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember]
        public string dwmc
        {
            get { return _dwmc; }
            set { _dwmc = value; }
        }
        [DataMember]
        public bool ty
        {
            get { return _ty; }
            set { _ty = value; }
        }
        [DataMember]
        public Byte zt
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
