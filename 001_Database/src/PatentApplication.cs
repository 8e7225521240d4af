/*
 * Carries a large, flat set of application values as a serializable data contract: inventor and
 * birthplace details, notice, filing, industry, reference history, receipt, picture, inquiry,
 * return, completion, organization and supervisor fields. Every property is a plain get/set over a
 * private field and carries [DataMember], so a DataContractSerializer writes and reads all of them
 * by property name. Fields start at String.Empty, false, or a value from DefaultValue in
 * eroStandComm, so a newly constructed object holds no null strings. Related values such as a name
 * and its id, a flag and its reason, or a count and a total are stored side by side with no code
 * keeping them consistent. Any such rule is left to whoever fills the object.
 */
using eroStandComm;
using System;
using System.Data.SqlClient;
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
    {
    [DataContract]
    public class PatentApplication
        {
        /// <summary>
        /// The empty constructor leaves every field at its initializer. DataContractSerializer
        /// neither calls it nor runs field initializers while reading, so a member absent from a
        /// payload becomes null, false, DateTime.MinValue or 0, not the defaults set below.
        /// </summary>
        public PatentApplication()
            {
            }
        /// <summary>
        /// Setters accept any value, so null can replace the String.Empty start here and in every
        /// other string property.
        /// </summary>
        String _userId = String.Empty;
        /// <summary>
        /// Data contracts are opt-in: dropping this attribute removes the property from serialized
        /// output, and renaming the property changes its contract member name and stops it matching
        /// payloads written under the old name.
        /// </summary>
        [DataMember]
        public String UserId
            {
            get { return this._userId; }
            set { this._userId = value; }
            }
        String _checkId = String.Empty;
        [DataMember]
        public String CheckId
            {
            get { return this._checkId; }
            set { this._checkId = value; }
            }
        String _groupId = String.Empty;
        [DataMember]
        public String GroupId
            {
            get { return this._groupId; }
            set { this._groupId = value; }
            }
        /// <summary>
        /// Dates start from DefaultValue.DefaultValueForNullDate rather than DateTime's own
        /// default, so an unset FilingDate or PictureDate has to be detected by comparing against
        /// that value.
        /// </summary>
        DateTime _filingDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime FilingDate
            {
            get { return this._filingDate; }
            set { this._filingDate = value; }
            }
        String _inventor = String.Empty;
        [DataMember]
        public String Inventor
            {
            get { return this._inventor; }
            set { this._inventor = value; }
            }
        /// <summary>
        /// InventorCount is not derived from the Inventor string, so the two can disagree; as a
        /// Byte it holds only 0 to 255, and an unchecked cast from int wraps, so 256 becomes 0.
        /// </summary>
        Byte _inventorCount = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte InventorCount
            {
            get { return this._inventorCount; }
            set { this._inventorCount = value; }
            }
        /// <summary>
        /// The four birthplace strings (category, region id, parent region id and return name) are
        /// stored independently; no lookup here checks that the parent region id matches the region
        /// id.
        /// </summary>
        String _birthPlaceCategory = String.Empty;
        [DataMember]
        public String BirthPlaceCategory
            {
            get { return this._birthPlaceCategory; }
            set { this._birthPlaceCategory = value; }
            }
        String _birthPlaceRegionId = String.Empty;
        [DataMember]
        public String BirthPlaceRegionId
            {
            get { return this._birthPlaceRegionId; }
            set { this._birthPlaceRegionId = value; }
            }
        String _birthPlaceParentRegionId = String.Empty;
        [DataMember]
        public String BirthPlaceParentRegionId
            {
            get { return this._birthPlaceParentRegionId; }
            set { this._birthPlaceParentRegionId = value; }
            }
        String _birthPlaceReturnName = String.Empty;
        [DataMember]
        public String BirthPlaceReturnName
            {
            get { return this._birthPlaceReturnName; }
            set { this._birthPlaceReturnName = value; }
            }
        String _notice = String.Empty;
        [DataMember]
        public String Notice
            {
            get { return this._notice; }
            set { this._notice = value; }
            }
        /// <summary>
        /// NoticeLevel is a Byte beside the Notice string, with no range check beyond the 0 to 255
        /// the type allows.
        /// </summary>
        Byte _noticeLevel = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte NoticeLevel
            {
            get { return this._noticeLevel; }
            set { this._noticeLevel = value; }
            }
        String _territoryScope = String.Empty;
        [DataMember]
        public String TerritoryScope
            {
            get { return this._territoryScope; }
            set { this._territoryScope = value; }
            }
        String _filingMethod = String.Empty;
        [DataMember]
        public String FilingMethod
            {
            get { return this._filingMethod; }
            set { this._filingMethod = value; }
            }
        String _affiliatedOrganization = String.Empty;
        [DataMember]
        public String AffiliatedOrganization
            {
            get { return this._affiliatedOrganization; }
            set { this._affiliatedOrganization = value; }
            }
        String _previousCondition = String.Empty;
        [DataMember]
        public String PreviousCondition
            {
            get { return this._previousCondition; }
            set { this._previousCondition = value; }
            }
        /// <summary>
        /// The name stands as written. Decimal keeps exact base-10 values, so an amount such as 0.1
        /// round-trips without the binary rounding a double would add; ysqk_h_liang further down
        /// uses the same type and default.
        /// </summary>
        Decimal _ysqk_q_liang = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public Decimal ysqk_q_liang
            {
            get { return this._ysqk_q_liang; }
            set { this._ysqk_q_liang = value; }
            }
        String _industryStatus = String.Empty;
        [DataMember]
        public String IndustryStatus
            {
            get { return this._industryStatus; }
            set { this._industryStatus = value; }
            }
        String _industryHistoryDegree = String.Empty;
        [DataMember]
        public String IndustryHistoryDegree
            {
            get { return this._industryHistoryDegree; }
            set { this._industryHistoryDegree = value; }
            }
        String _industryStatusReturn = String.Empty;
        [DataMember]
        public String IndustryStatusReturn
            {
            get { return this._industryStatusReturn; }
            set { this._industryStatusReturn = value; }
            }
        String _industryType = String.Empty;
        [DataMember]
        public String IndustryType
            {
            get { return this._industryType; }
            set { this._industryType = value; }
            }
        String _industryNature = String.Empty;
        [DataMember]
        public String IndustryNature
            {
            get { return this._industryNature; }
            set { this._industryNature = value; }
            }
        String _referenceHistory = String.Empty;
        [DataMember]
        public String ReferenceHistory
            {
            get { return this._referenceHistory; }
            set { this._referenceHistory = value; }
            }
        /// <summary>
        /// ReferenceHistoryPosition is a Byte and ReferenceHistoryLength a Decimal; neither is
        /// computed from the ReferenceHistory string.
        /// </summary>
        Byte _referenceHistoryPosition = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte ReferenceHistoryPosition
            {
            get { return this._referenceHistoryPosition; }
            set { this._referenceHistoryPosition = value; }
            }
        Decimal _referenceHistoryLength = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public Decimal ReferenceHistoryLength
            {
            get { return this._referenceHistoryLength; }
            set { this._referenceHistoryLength = value; }
            }
        String _inventionSituation = String.Empty;
        [DataMember]
        public String InventionSituation
            {
            get { return this._inventionSituation; }
            set { this._inventionSituation = value; }
            }
        String _receiptReason = String.Empty;
        [DataMember]
        public String ReceiptReason
            {
            get { return this._receiptReason; }
            set { this._receiptReason = value; }
            }
        /// <summary>
        /// ReceiptReason and ReceiptReasonId are held separately, so setting one does not update
        /// the other; the same applies to DesignatedOfficer and DesignatedOfficerId.
        /// </summary>
        String _receiptReasonId = String.Empty;
        [DataMember]
        public String ReceiptReasonId
            {
            get { return this._receiptReasonId; }
            set { this._receiptReasonId = value; }
            }
        String _receiptOfficer = String.Empty;
        [DataMember]
        public String ReceiptOfficer
            {
            get { return this._receiptOfficer; }
            set { this._receiptOfficer = value; }
            }
        /// <summary>
        /// The lowercase name stands as written and is also its serialized member name, as with
        /// fhysid below.
        /// </summary>
        String _jsysid = String.Empty;
        [DataMember]
        public String jsysid
            {
            get { return this._jsysid; }
            set { this._jsysid = value; }
            }
        String _designatedOfficer = String.Empty;
        [DataMember]
        public String DesignatedOfficer
            {
            get { return this._designatedOfficer; }
            set { this._designatedOfficer = value; }
            }
        String _designatedOfficerId = String.Empty;
        [DataMember]
        public String DesignatedOfficerId
            {
            get { return this._designatedOfficerId; }
            set { this._designatedOfficerId = value; }
            }
        /// <summary>
        /// PictureRegistered starts false, and the picture fields that follow are neither cleared
        /// nor checked when it is false; each keeps whatever was last assigned.
        /// </summary>
        Boolean _pictureRegistered = false;
        [DataMember]
        public Boolean PictureRegistered
            {
            get { return this._pictureRegistered; }
            set { this._pictureRegistered = value; }
            }
        DateTime _pictureDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime PictureDate
            {
            get { return this._pictureDate; }
            set { this._pictureDate = value; }
            }
        String _pictureCondition = String.Empty;
        [DataMember]
        public String PictureCondition
            {
            get { return this._pictureCondition; }
            set { this._pictureCondition = value; }
            }
        String _pictureMethod = String.Empty;
        [DataMember]
        public String PictureMethod
            {
            get { return this._pictureMethod; }
            set { this._pictureMethod = value; }
            }
        /// <summary>
        /// PictureQuantity is a Byte capped at 255, while PictureTotal is a separate Decimal; no
        /// property multiplies or sums them, so keeping them consistent is up to the caller.
        /// </summary>
        Byte _pictureQuantity = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte PictureQuantity
            {
            get { return this._pictureQuantity; }
            set { this._pictureQuantity = value; }
            }
        /// <summary>
        /// PictureStart and PictureSize are strings, not numbers, so any arithmetic or ordering on
        /// them needs parsing first.
        /// </summary>
        String _pictureStart = String.Empty;
        [DataMember]
        public String PictureStart
            {
            get { return this._pictureStart; }
            set { this._pictureStart = value; }
            }
        String _pictureSize = String.Empty;
        [DataMember]
        public String PictureSize
            {
            get { return this._pictureSize; }
            set { this._pictureSize = value; }
            }
        Decimal _pictureTotal = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public Decimal PictureTotal
            {
            get { return this._pictureTotal; }
            set { this._pictureTotal = value; }
            }
        String _pictureUsageCondition = String.Empty;
        [DataMember]
        public String PictureUsageCondition
            {
            get { return this._pictureUsageCondition; }
            set { this._pictureUsageCondition = value; }
            }
        String _laterCondition = String.Empty;
        [DataMember]
        public String LaterCondition
            {
            get { return this._laterCondition; }
            set { this._laterCondition = value; }
            }
        Decimal _ysqk_h_liang = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public Decimal ysqk_h_liang
            {
            get { return this._ysqk_h_liang; }
            set { this._ysqk_h_liang = value; }
            }
        /// <summary>
        /// Inquiry and InquiryReason are independent: a reason can be stored while Inquiry is
        /// false, and nothing clears it.
        /// </summary>
        Boolean _inquiry = false;
        [DataMember]
        public Boolean Inquiry
            {
            get { return this._inquiry; }
            set { this._inquiry = value; }
            }
        String _inquiryReason = String.Empty;
        [DataMember]
        public String InquiryReason
            {
            get { return this._inquiryReason; }
            set { this._inquiryReason = value; }
            }
        /// <summary>
        /// The return counts are Int32 values starting from DefaultValue.DefaultValueForInt; the
        /// class has no increment method, so the caller reads, adds and writes them back, and two
        /// callers doing this on one object at once can lose an update.
        /// </summary>
        Int32 _returnCountInternal = DefaultValue.DefaultValueForInt;
        [DataMember]
        public Int32 ReturnCountInternal
            {
            get { return this._returnCountInternal; }
            set { this._returnCountInternal = value; }
            }
        Int32 _returnCountExternal = DefaultValue.DefaultValueForInt;
        [DataMember]
        public Int32 ReturnCountExternal
            {
            get { return this._returnCountExternal; }
            set { this._returnCountExternal = value; }
            }
        String _returnOfficer = String.Empty;
        [DataMember]
        public String ReturnOfficer
            {
            get { return this._returnOfficer; }
            set { this._returnOfficer = value; }
            }
        String _fhysid = String.Empty;
        [DataMember]
        public String fhysid
            {
            get { return this._fhysid; }
            set { this._fhysid = value; }
            }
        /// <summary>
        /// The three completion-status strings are stored independently, with no check that
        /// organization or interval is set when a status is.
        /// </summary>
        String _completionStatus = String.Empty;
        [DataMember]
        public String CompletionStatus
            {
            get { return this._completionStatus; }
            set { this._completionStatus = value; }
            }
        String _completionStatusOrganization = String.Empty;
        [DataMember]
        public String CompletionStatusOrganization
            {
            get { return this._completionStatusOrganization; }
            set { this._completionStatusOrganization = value; }
            }
        String _completionStatusInterval = String.Empty;
        [DataMember]
        public String CompletionStatusInterval
            {
            get { return this._completionStatusInterval; }
            set { this._completionStatusInterval = value; }
            }
        /// <summary>
        /// The organization fields, like the rest, are plain strings with no link between them
        /// enforced here.
        /// </summary>
        String _organization = String.Empty;
        [DataMember]
        public String Organization
            {
            get { return this._organization; }
            set { this._organization = value; }
            }
        String _organizationReason = String.Empty;
        [DataMember]
        public String OrganizationReason
            {
            get { return this._organizationReason; }
            set { this._organizationReason = value; }
            }
        String _organizationDepartment = String.Empty;
        [DataMember]
        public String OrganizationDepartment
            {
            get { return this._organizationDepartment; }
            set { this._organizationDepartment = value; }
            }
        String _organizationDescription = String.Empty;
        [DataMember]
        public String OrganizationDescription
            {
            get { return this._organizationDescription; }
            set { this._organizationDescription = value; }
            }
        String _supervisor = String.Empty;
        [DataMember]
        public String Supervisor
            {
            get { return this._supervisor; }
            set { this._supervisor = value; }
            }
        /// <summary>
        /// SupervisorWaived and SupervisorWaiverReason are not tied together, so a reason can sit
        /// beside a false flag.
        /// </summary>
        Boolean _supervisorWaived = false;
        [DataMember]
        public Boolean SupervisorWaived
            {
            get { return this._supervisorWaived; }
            set { this._supervisorWaived = value; }
            }
        String _supervisorWaiverReason = String.Empty;
        [DataMember]
        public String SupervisorWaiverReason
            {
            get { return this._supervisorWaiverReason; }
            set { this._supervisorWaiverReason = value; }
            }
        String _remarks = String.Empty;
        [DataMember]
        public String Remarks
            {
            get { return this._remarks; }
            set { this._remarks = value; }
            }
        String _unitId = String.Empty;
        [DataMember]
        public String UnitId
            {
            get { return this._unitId; }
            set { this._unitId = value; }
            }
        /// <summary>
        /// Status is a raw Byte with no enum or range check; any value from 0 to 255 passes through
        /// unchanged.
        /// </summary>
        Byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte Status
            {
            get { return this._status; }
            set { this._status = value; }
            }
        /// <summary>
        /// last_modified changes only when assigned; no setter in the class touches it.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
            {
            get { return this._last_modified; }
            set { this._last_modified = value; }
            }
        }
    }
