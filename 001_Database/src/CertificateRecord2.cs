/*
 * Carries one certificate record as a serializable data object. Every value lives in a private
 * field and is exposed through a matching public get/set property marked [DataMember], so
 * DataContractSerializer and anything built on it reads and writes the properties, not the fields.
 * No code here links one property to another, so the two confirmation flags, their dates, people
 * and remarks stay consistent only as far as whoever fills the object keeps them so. Strings start
 * empty, flags start false, and the date and state start from values shared through
 * eroStandComm.DefaultValue.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;

    [DataContract]
    public class CertificateRecord2
    {
        /// <summary>
        /// The field initializers give a constructed instance empty strings rather than null.
        /// DataContractSerializer creates objects without running constructors or initializers, so
        /// a deserialized instance whose data omits a member holds null there, and code reading
        /// these strings must handle both cases.
        /// </summary>
        private string _yhid = string.Empty;
        private string _swid = string.Empty;
        private string _etid = string.Empty;
        private string _zmid = string.Empty;
        private string _zmlx = string.Empty;
        private string _xm = string.Empty;
        private string _lzr = string.Empty;
        private string _lzr_gx = string.Empty;
        private string _lzr_sfzlx = string.Empty;
        private string _lzr_sfzhm = string.Empty;
        private string _lzr_lxdh = string.Empty;
        private string _lzr_zmcl = string.Empty;
        private string _bcsm_csxx = string.Empty;
        private string _bcsm_mqxx = string.Empty;
        private string _bcsm_fqxx = string.Empty;
        private string _hf_yy = string.Empty;
        private string _bz = string.Empty;
        /// <summary>
        /// _qr and _qf are separate flags with no rule between them here: Issued can be true while
        /// Confirmed is false, and neither setter touches the other flag or any date.
        /// </summary>
        private bool _qr = false;
        private bool _qf = false;
        /// <summary>
        /// The first confirmation date is held as a string, so no parsing or date check happens
        /// here, unlike _qf_qrrq below, which is a DateTime.
        /// </summary>
        private string _qr_rq = string.Empty;
        private string _qr_ys = string.Empty;
        private string _qr_ysid = string.Empty;
        private string _qr_status = string.Empty;
        private string _qr_sm = string.Empty;
        private string _qr_dyb = string.Empty;
        private string _qr_dybid = string.Empty;
        private bool _qf_qr = false;
        /// <summary>
        /// DateTime cannot be null, so an unset issue-confirmation date holds whatever
        /// eroStandComm.DefaultValue.DefaultValueForNullDate supplies; a test for a missing date
        /// must compare with that same value, not with null.
        /// </summary>
        private DateTime _qf_qrrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _qf_qrr = string.Empty;
        private string _qr_qrrid = string.Empty;
        private string _qr_qrsm = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// As a byte, the state holds only 0 to 255; its starting value comes from
        /// eroStandComm.DefaultValue.DefaultValueForByte.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The constructor adds nothing beyond the field initializers, and it is not called when
        /// DataContractSerializer rebuilds an instance.
        /// </summary>
        public CertificateRecord2()
        {
        }

        /// <summary>
        /// No [DataMember] here gives a Name, so each contract member is named after its property;
        /// renaming any property changes the serialized shape and breaks clients or stored data
        /// that use the old name.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string ServiceId
        {
            get { return _swid; }
            set { _swid = value; }
        }

        [DataMember]
        public string EntityId
        {
            get { return _etid; }
            set { _etid = value; }
        }

        [DataMember]
        public string CertificateId
        {
            get { return _zmid; }
            set { _zmid = value; }
        }

        [DataMember]
        public string CertificateType
        {
            get { return _zmlx; }
            set { _zmlx = value; }
        }

        [DataMember]
        public string PersonName
        {
            get { return _xm; }
            set { _xm = value; }
        }

        [DataMember]
        public string HolderName
        {
            get { return _lzr; }
            set { _lzr = value; }
        }

        [DataMember]
        public string HolderRelation
        {
            get { return _lzr_gx; }
            set { _lzr_gx = value; }
        }

        [DataMember]
        public string HolderIdType
        {
            get { return _lzr_sfzlx; }
            set { _lzr_sfzlx = value; }
        }

        [DataMember]
        public string HolderIdNumber
        {
            get { return _lzr_sfzhm; }
            set { _lzr_sfzhm = value; }
        }

        [DataMember]
        public string HolderPhone
        {
            get { return _lzr_lxdh; }
            set { _lzr_lxdh = value; }
        }

        [DataMember]
        public string HolderMaterials
        {
            get { return _lzr_zmcl; }
            set { _lzr_zmcl = value; }
        }

        [DataMember]
        public string SupplementInitialInfo
        {
            get { return _bcsm_csxx; }
            set { _bcsm_csxx = value; }
        }

        [DataMember]
        public string SupplementMidInfo
        {
            get { return _bcsm_mqxx; }
            set { _bcsm_mqxx = value; }
        }

        [DataMember]
        public string SupplementFinalInfo
        {
            get { return _bcsm_fqxx; }
            set { _bcsm_fqxx = value; }
        }

        [DataMember]
        public string ReplyReason
        {
            get { return _hf_yy; }
            set { _hf_yy = value; }
        }

        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }

        [DataMember]
        public bool Confirmed
        {
            get { return _qr; }
            set { _qr = value; }
        }

        [DataMember]
        public bool Issued
        {
            get { return _qf; }
            set { _qf = value; }
        }

        [DataMember]
        public string ConfirmDate
        {
            get { return _qr_rq; }
            set { _qr_rq = value; }
        }

        [DataMember]
        public string ConfirmingOfficer
        {
            get { return _qr_ys; }
            set { _qr_ys = value; }
        }

        /// <summary>
        /// Lower-case names such as qr_ysid become the contract member names exactly as written.
        /// </summary>
        [DataMember]
        public string qr_ysid
        {
            get { return _qr_ysid; }
            set { _qr_ysid = value; }
        }

        [DataMember]
        public string qr_status
        {
            get { return _qr_status; }
            set { _qr_status = value; }
        }

        [DataMember]
        public string ConfirmRemark
        {
            get { return _qr_sm; }
            set { _qr_sm = value; }
        }

        [DataMember]
        public string ConfirmPrintSheet
        {
            get { return _qr_dyb; }
            set { _qr_dyb = value; }
        }

        [DataMember]
        public string qr_dybid
        {
            get { return _qr_dybid; }
            set { _qr_dybid = value; }
        }

        [DataMember]
        public bool IssueConfirmed
        {
            get { return _qf_qr; }
            set { _qf_qr = value; }
        }

        [DataMember]
        public DateTime IssueConfirmDate
        {
            get { return _qf_qrrq; }
            set { _qf_qrrq = value; }
        }

        [DataMember]
        public string IssueConfirmer
        {
            get { return _qf_qrr; }
            set { _qf_qrr = value; }
        }

        [DataMember]
        public string qr_qrrid
        {
            get { return _qr_qrrid; }
            set { _qr_qrrid = value; }
        }

        [DataMember]
        public string IssueConfirmRemark
        {
            get { return _qr_qrsm; }
            set { _qr_qrsm = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// No setter in this class updates last_modified, so the caller must assign it; otherwise
        /// it keeps its initial default or whatever was last assigned.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }

}
