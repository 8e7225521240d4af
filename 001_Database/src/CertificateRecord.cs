/*
 * Holds one certificate record as a plain data contract. Each private field starts at a default
 * and is exposed through a get/set property marked DataMember, so DataContractSerializer reads and
 * writes the properties rather than the fields. Nothing is computed or checked: a setter stores
 * whatever it receives, including null, and the getter returns it unchanged. DateTime and byte
 * fields start from the DefaultValue constants imported from eroStandComm, strings start as
 * string.Empty and flags start as false. No property reads or changes another, so callers may set
 * them in any order.
 */
using eroStandComm;

namespace Database {
    /// <summary>
    /// DataContract makes serialization opt-in, so only members carrying DataMember are written.
    /// None of them sets Name or Order, so each goes out under its exact property name, sorted in
    /// ordinal alphabetical order. Lowercase names such as status and last_modified therefore sort
    /// after every capitalised one. Renaming a property, or only changing its case, changes the
    /// contract that both ends must agree on.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class CertificateRecord
    {
        /// <summary>
        /// These initializers run only when the object is built with new. DataContractSerializer
        /// creates the object without running the constructor or the initializers, so a member
        /// missing from the payload comes back null or default, not string.Empty.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// Unset dates hold DefaultValue.DefaultValueForNullDate, so code testing whether Date was
        /// set must compare against that constant.
        /// </summary>
        private System.DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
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
        /// New records start with IsConfirmed, IsIssued and IsIssueConfirmed all false until a
        /// caller sets them.
        /// </summary>
        private bool _qr = false;
        private bool _qf = false;
        /// <summary>
        /// ConfirmDate is a string, unlike Date and IssueConfirmDate, which are DateTime. Its
        /// format is whatever the caller stores, and it is never parsed here.
        /// </summary>
        private string _qr_rq = string.Empty;
        private string _qr_ys = string.Empty;
        private string _qr_ysid = string.Empty;
        private string _qr_status = string.Empty;
        private string _qr_sm = string.Empty;
        private string _qr_dyb = string.Empty;
        private string _qr_dybid = string.Empty;
        private bool _qf_qr = false;
        private System.DateTime _qf_qrrq = DefaultValue.DefaultValueForNullDate;
        private string _qf_qrr = string.Empty;
        private string _qr_qrrid = string.Empty;
        private string _qr_qrsm = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// State starts from DefaultValue.DefaultValueForByte rather than the language default, so
        /// an unset state equals that constant.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        /// <summary>
        /// The empty constructor leaves all setup to the field initializers, which deserialization
        /// skips.
        /// </summary>
        public CertificateRecord() {

        }




        /// <summary>
        /// LogId and every property after it wraps exactly one field with no validation. Setting
        /// null replaces the empty-string default, and later reads return null.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string LogId
        {
            get
            {
                return _rzid;
            }
            set
            {
                _rzid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string OperatorId
        {
            get
            {
                return _czyid;
            }
            set
            {
                _czyid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string OperatorName
        {
            get
            {
                return _czyxm;
            }
            set
            {
                _czyxm = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public System.DateTime Date
        {
            get
            {
                return _rq;
            }
            set
            {
                _rq = value;
            }
        }
        /// <summary>
        /// The lowercase name status is also its serialized name. It is unrelated to State, which
        /// holds a byte in _zt.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string LogRemark
        {
            get
            {
                return _rzbz;
            }
            set
            {
                _rzbz = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string TaxAffairId
        {
            get
            {
                return _swid;
            }
            set
            {
                _swid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string BusinessId
        {
            get
            {
                return _etid;
            }
            set
            {
                _etid = value;
            }
        }
        /// <summary>
        /// CertificateId is stored independently of LogId, UserId, TaxAffairId and BusinessId, and
        /// nothing here links or checks them.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string CertificateId
        {
            get
            {
                return _zmid;
            }
            set
            {
                _zmid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string CertificateType
        {
            get
            {
                return _zmlx;
            }
            set
            {
                _zmlx = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string PersonName
        {
            get
            {
                return _xm;
            }
            set
            {
                _xm = value;
            }
        }
        /// <summary>
        /// The Collector properties are free-form strings. CollectorIdNumber and CollectorPhone are
        /// not checked for format, length or emptiness.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string CollectorName
        {
            get
            {
                return _lzr;
            }
            set
            {
                _lzr = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string CollectorRelation
        {
            get
            {
                return _lzr_gx;
            }
            set
            {
                _lzr_gx = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string CollectorIdType
        {
            get
            {
                return _lzr_sfzlx;
            }
            set
            {
                _lzr_sfzlx = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string CollectorIdNumber
        {
            get
            {
                return _lzr_sfzhm;
            }
            set
            {
                _lzr_sfzhm = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string CollectorPhone
        {
            get
            {
                return _lzr_lxdh;
            }
            set
            {
                _lzr_lxdh = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string CollectorMaterials
        {
            get
            {
                return _lzr_zmcl;
            }
            set
            {
                _lzr_zmcl = value;
            }
        }
        /// <summary>
        /// SupplementNoteFirst, Second and Third are backed by _bcsm_csxx, _bcsm_mqxx and
        /// _bcsm_fqxx in that order. Keep that pairing when renaming either side.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string SupplementNoteFirst
        {
            get
            {
                return _bcsm_csxx;
            }
            set
            {
                _bcsm_csxx = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string SupplementNoteSecond
        {
            get
            {
                return _bcsm_mqxx;
            }
            set
            {
                _bcsm_mqxx = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string SupplementNoteThird
        {
            get
            {
                return _bcsm_fqxx;
            }
            set
            {
                _bcsm_fqxx = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string ReplyReason
        {
            get
            {
                return _hf_yy;
            }
            set
            {
                _hf_yy = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string Remark
        {
            get
            {
                return _bz;
            }
            set
            {
                _bz = value;
            }
        }
        /// <summary>
        /// Setting IsConfirmed changes neither IsIssued nor ConfirmDate, so a caller must update
        /// related members itself.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool IsConfirmed
        {
            get
            {
                return _qr;
            }
            set
            {
                _qr = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public bool IsIssued
        {
            get
            {
                return _qf;
            }
            set
            {
                _qf = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string ConfirmDate
        {
            get
            {
                return _qr_rq;
            }
            set
            {
                _qr_rq = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string ConfirmOfficer
        {
            get
            {
                return _qr_ys;
            }
            set
            {
                _qr_ys = value;
            }
        }
        /// <summary>
        /// qr_ysid uses its field's name as both its public name and its serialized name, unlike
        /// ConfirmOfficer beside it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string qr_ysid
        {
            get
            {
                return _qr_ysid;
            }
            set
            {
                _qr_ysid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string qr_status
        {
            get
            {
                return _qr_status;
            }
            set
            {
                _qr_status = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string ConfirmNote
        {
            get
            {
                return _qr_sm;
            }
            set
            {
                _qr_sm = value;
            }
        }
        /// <summary>
        /// ConfirmRelatedTable and qr_dybid are separate strings, and nothing checks that they are
        /// set together.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ConfirmRelatedTable
        {
            get
            {
                return _qr_dyb;
            }
            set
            {
                _qr_dyb = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string qr_dybid
        {
            get
            {
                return _qr_dybid;
            }
            set
            {
                _qr_dybid = value;
            }
        }
        /// <summary>
        /// IsIssueConfirmed, IssueConfirmDate and IssueConfirmer are independent. Setting the flag
        /// records no date or person on its own.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool IsIssueConfirmed
        {
            get
            {
                return _qf_qr;
            }
            set
            {
                _qf_qr = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public System.DateTime IssueConfirmDate
        {
            get
            {
                return _qf_qrrq;
            }
            set
            {
                _qf_qrrq = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string IssueConfirmer
        {
            get
            {
                return _qf_qrr;
            }
            set
            {
                _qf_qrr = value;
            }
        }
        /// <summary>
        /// qr_qrrid is backed by _qr_qrrid, and its name is serialized as written.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string qr_qrrid
        {
            get
            {
                return _qr_qrrid;
            }
            set
            {
                _qr_qrrid = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string ConfirmerNote
        {
            get
            {
                return _qr_qrsm;
            }
            set
            {
                _qr_qrsm = value;
            }
        }
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }
        /// <summary>
        /// State holds a byte, so values must fit in 0 to 255.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte State
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// No other setter touches last_modified. A caller must set it explicitly whenever the
        /// record changes.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }
    }
}
