/*
 * Carries one record as a flat data-contract object: each value has a backing field and a get/set
 * property, with no logic or validation between them. Each property is serialized under a short,
 * fixed wire name. The C# names can change without affecting the payload, but the wire names,
 * contract name and namespace must match whatever peer reads or writes it. Fields start from
 * string.Empty, false, or constants from DefaultValue. Those initializers apply only when the
 * object is built with new, since DataContractSerializer creates instances without running
 * constructors or field initializers.
 */
namespace Database
{
    using eroStandComm;
    using System;
    using System.Runtime.Serialization;

    /// <summary>
    /// The contract Name and Namespace set the root element name and XML namespace on the wire.
    /// DataContractSerializer rejects input whose root does not match both, so changing either
    /// breaks exchange with existing peers.
    /// </summary>
    [DataContract(Name = "sj_etbj_jbzl", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class AlarmCaseRecord
    {
        /// <summary>
        /// Deserialization skips these initializers, so a string member missing from the payload
        /// comes back null rather than string.Empty. Code reading deserialized records should not
        /// assume non-null strings.
        /// </summary>
        private string _userId = string.Empty;
        private string _eventId = string.Empty;
        private string _alarmNumber = string.Empty;
        private string _infoId = string.Empty;
        private string _cardNumber = string.Empty;
        /// <summary>
        /// Numeric, byte and DateTime fields take their starting values from DefaultValue constants
        /// rather than literals, so "not set" means whatever those constants hold; checks for an
        /// unset value should compare against the same constants.
        /// </summary>
        private int _category = DefaultValue.DefaultValueForInt;
        private int _age = DefaultValue.DefaultValueForInt;
        private string _residenceArea = string.Empty;
        private string _userName = string.Empty;
        /// <summary>
        /// Both amounts are decimal, so sums stay exact in base ten; nothing here ties ExtraAmount
        /// to BaseAmount or checks their sign.
        /// </summary>
        private decimal _baseAmount = DefaultValue.DefaultValueForDecimal;
        private decimal _extraAmount = DefaultValue.DefaultValueForDecimal;
        private string _extraVoucher = string.Empty;
        /// <summary>
        /// Explicit false equals the bool default, so these flags read false both after new and
        /// after deserializing a payload that omits them.
        /// </summary>
        private bool _smsNotifyFlag = false;
        private bool _smsNotifyTarget = false;
        /// <summary>
        /// DateTime is not nullable here, so an absent date is represented only by the
        /// DefaultValueForNullDate constant. The judgment, archive, withdrawal, created, updated,
        /// deleted and last_modified dates all start from it.
        /// </summary>
        private DateTime _judgmentDate = DefaultValue.DefaultValueForNullDate;
        private string _judgmentOfficer = string.Empty;
        private string _judgmentReasonId = string.Empty;
        private string _judgmentReason = string.Empty;
        private bool _archived = false;
        private DateTime _archiveDate = DefaultValue.DefaultValueForNullDate;
        private string _archiveReason = string.Empty;
        private string _archiveUnit = string.Empty;
        private string _archiveOfficer = string.Empty;
        private bool _withdrawn = false;
        private DateTime _withdrawalDate = DefaultValue.DefaultValueForNullDate;
        private string _withdrawalReason = string.Empty;
        /// <summary>
        /// A byte holds only 0 to 255, and the setter accepts any value in that range without
        /// checking it against known states.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _deletedById = string.Empty;
        private string _deletedByName = string.Empty;
        private string _caseId = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private bool _isSynced = false;
        private string _sourceCaseId = string.Empty;
        private bool _closed = false;
        private bool _isPrimary = false;
        private string _conclusion = string.Empty;
        private string _judgmentReasonOfficeId = string.Empty;
        private string _contactId = string.Empty;
        private string _title = string.Empty;
        private string _alarmType = string.Empty;

        /// <summary>
        /// No DataMember sets an Order, so DataContractSerializer writes members alphabetically by
        /// wire name rather than in declaration order. Reordering these properties leaves the
        /// output unchanged.
        /// </summary>
        [DataMember(Name = "bjlx")] public string AlarmType { get => _alarmType; set => _alarmType = value; }
        [DataMember(Name = "zt")] public byte Status { get => _status; set => _status = value; }
        [DataMember(Name = "yhid")] public string UserId { get => _userId; set => _userId = value; }
        /// <summary>
        /// Because Name fixes the wire name, renaming a C# property does not alter the payload,
        /// whereas editing the Name string changes the element the peer must send and receive.
        /// </summary>
        [DataMember(Name = "etid")]public string EventId { get => _eventId; set => _eventId = value; }
        [DataMember(Name = "bjzh")]public string AlarmNumber { get => _alarmNumber; set => _alarmNumber = value; }
        [DataMember(Name = "kxxid")]public string InfoId { get => _infoId; set => _infoId = value; }
        [DataMember(Name = "kh")]public string CardNumber { get => _cardNumber; set => _cardNumber = value; }
        [DataMember(Name = "yl")]public int Category { get => _category; set => _category = value; }
        [DataMember(Name = "nl")]public int Age { get => _age; set => _age = value; }
        [DataMember(Name = "sznl")]public string ResidenceArea { get => _residenceArea; set => _residenceArea = value; }
        [DataMember(Name = "sycmr")]public string UserName { get => _userName; set => _userName = value; }
        [DataMember(Name = "dnsj_yl")]public decimal BaseAmount { get => _baseAmount; set => _baseAmount = value; }
        [DataMember(Name = "fstjsj_yl")]public decimal ExtraAmount { get => _extraAmount; set => _extraAmount = value; }
        [DataMember(Name = "fstjsj_pz")]public string ExtraVoucher { get => _extraVoucher; set => _extraVoucher = value; }
        [DataMember(Name = "dxtz_yy")]public bool SmsNotifyFlag { get => _smsNotifyFlag; set => _smsNotifyFlag = value; }
        [DataMember(Name = "dxtz_bjzs")]public bool SmsNotifyTarget { get => _smsNotifyTarget; set => _smsNotifyTarget = value; }
        [DataMember(Name = "jdrq")]public DateTime JudgmentDate { get => _judgmentDate; set => _judgmentDate = value; }
        [DataMember(Name = "jdys")]public string JudgmentOfficer { get => _judgmentOfficer; set => _judgmentOfficer = value; }
        [DataMember(Name = "jdyyid")]public string JudgmentReasonId { get => _judgmentReasonId; set => _judgmentReasonId = value; }
        [DataMember(Name = "jdyy")]public string JudgmentReason { get => _judgmentReason; set => _judgmentReason = value; }
        /// <summary>
        /// Archived is independent of ArchiveDate and the other archive fields; setting it stamps
        /// no date, so callers must set them together. The same holds for Withdrawn and its date
        /// and reason.
        /// </summary>
        [DataMember(Name = "ja")]public bool Archived { get => _archived; set => _archived = value; }
        [DataMember(Name = "jarq")]public DateTime ArchiveDate { get => _archiveDate; set => _archiveDate = value; }
        [DataMember(Name = "jayy")]public string ArchiveReason { get => _archiveReason; set => _archiveReason = value; }
        [DataMember(Name = "jadw")]public string ArchiveUnit { get => _archiveUnit; set => _archiveUnit = value; }
        [DataMember(Name = "jays")]public string ArchiveOfficer { get => _archiveOfficer; set => _archiveOfficer = value; }
        [DataMember(Name = "zc")]public bool Withdrawn { get => _withdrawn; set => _withdrawn = value; }
        [DataMember(Name = "zcrq")]public DateTime WithdrawalDate { get => _withdrawalDate; set => _withdrawalDate = value; }
        [DataMember(Name = "zcyy")]public string WithdrawalReason { get => _withdrawalReason; set => _withdrawalReason = value; }
        [DataMember(Name = "dwid")]public string UnitId { get => _unitId; set => _unitId = value; }
        [DataMember(Name = "cjrq")]public DateTime CreatedDate { get => _createdDate; set => _createdDate = value; }
        [DataMember(Name = "cjczyid")]public string CreatedById { get => _createdById; set => _createdById = value; }
        [DataMember(Name = "cjczyxm")]public string CreatedByName { get => _createdByName; set => _createdByName = value; }
        [DataMember(Name = "gxrq")]public DateTime UpdatedDate { get => _updatedDate; set => _updatedDate = value; }
        [DataMember(Name = "gxczyxm")]public string UpdatedByName { get => _updatedByName; set => _updatedByName = value; }
        [DataMember(Name = "scrq")]public DateTime DeletedDate { get => _deletedDate; set => _deletedDate = value; }
        [DataMember(Name = "scczyid")]public string DeletedById { get => _deletedById; set => _deletedById = value; }
        [DataMember(Name = "scczyxm")]public string DeletedByName { get => _deletedByName; set => _deletedByName = value; }
        [DataMember(Name = "jqid")]public string CaseId { get => _caseId; set => _caseId = value; }
        /// <summary>
        /// last_modified has no Name, so its wire name is the property name itself; renaming this
        /// property, unlike the others, changes the serialized element.
        /// </summary>
        [DataMember]public DateTime last_modified { get => _last_modified; set => _last_modified = value; }
        /// <summary>
        /// All setters here are plain pass-throughs. Setting any property does not update
        /// UpdatedDate, last_modified or IsSynced, so callers must maintain those themselves.
        /// </summary>
        [DataMember(Name = "tb_ysc")]public bool IsSynced { get => _isSynced; set => _isSynced = value; }
        [DataMember(Name = "cjjqid")]public string SourceCaseId { get => _sourceCaseId; set => _sourceCaseId = value; }
        [DataMember(Name = "jd")]public bool Closed { get => _closed; set => _closed = value; }
        [DataMember(Name = "zd")]public bool IsPrimary { get => _isPrimary; set => _isPrimary = value; }
        [DataMember(Name = "zhg")]public string Conclusion { get => _conclusion; set => _conclusion = value; }
        [DataMember(Name = "jdyyid_gw")]public string JudgmentReasonOfficeId { get => _judgmentReasonOfficeId; set => _judgmentReasonOfficeId = value; }
        [DataMember(Name = "yeyid")]public string ContactId { get => _contactId; set => _contactId = value; }
        /// <summary>
        /// DataContract types serialize only members marked with DataMember, so a new value needs
        /// both a backing field and an attributed property with its own unique wire name.
        /// </summary>
        [DataMember(Name = "mc")]public string Title { get => _title; set => _title = value; }
    }
}
