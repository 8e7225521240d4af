/*
 * Holds one archive-management record as a serializable data object with no behavior of its own:
 * each value lives in a private backing field, exposed through a get/set property marked
 * [DataMember], with nothing between them. The values fall into groups. There are owner and record
 * identifiers and a category. Registration, settlement and closure stages each have flag, date,
 * unit and officer values. Two parallel address blocks are prefixed Primary and Secondary,
 * followed by a cancellation block and audit values. Strings start as string.Empty, while dates
 * and the status byte start at constants from eroStandComm.DefaultValue. No member reads another,
 * so no call order is required and no combination of values is checked.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 档案管理-记录
    /// </summary>
    [DataContract]
    public class ArchiveManagementRecord
    {
        /// <summary>
        /// The constructor body is empty; field initializers run before it, so a new instance holds
        /// the defaults given at each field. DataContractSerializer creates instances without
        /// running constructors or field initializers. A record it deserializes from a payload that
        /// omits a member therefore gets null for that string, or default(T) for a value type,
        /// instead of these defaults.
        /// </summary>
        public ArchiveManagementRecord()
        { }

        #region Model
        /// <summary>
        /// UserId, EventId and RecordId are three independent identifiers, and nothing in the class
        /// links or validates them, so a caller saving a record must set each one. [DataMember] is
        /// given no Name, so the serialized member name is the property name itself. Renaming any
        /// property in this class changes the wire format and breaks peers that still expect the
        /// old name.
        /// </summary>
        private string _userId = string.Empty;
        /// <summary>
        /// 所属
        /// </summary>
        [DataMember]
        public string UserId
        {
            // This setter stores the value as given with no null check, as does every string
            // setter below. Assigning null replaces the string.Empty default, so readers cannot
            // assume these strings are non-null once a caller has touched them.
            set { _userId = value; }
            get { return _userId; }
        }
        private string _eventId = string.Empty;
        /// <summary>
        /// 所属
        /// </summary>
        [DataMember]
        public string EventId
        {
            set { _eventId = value; }
            get { return _eventId; }
        }
        private string _recordId = string.Empty;
        /// <summary>
        /// 二胎登记记录id
        /// </summary>
        [DataMember]
        public string RecordId
        {
            set { _recordId = value; }
            get { return _recordId; }
        }
        /// <summary>
        /// Category and CategoryName are stored separately; the class never derives the name from
        /// the code. A caller that changes one must change the other to keep them in step.
        /// </summary>
        private string _category = string.Empty;
        /// <summary>
        /// 建档类别
        /// </summary>
        [DataMember]
        public string Category
        {
            set { _category = value; }
            get { return _category; }
        }
        private string _categoryName = string.Empty;
        /// <summary>
        /// 建档类别
        /// </summary>
        [DataMember]
        public string CategoryName
        {
            set { _categoryName = value; }
            get { return _categoryName; }
        }
        private string _customReason = string.Empty;
        /// <summary>
        /// 建档原因
        /// </summary>
        [DataMember]
        public string CustomReason
        {
            set { _customReason = value; }
            get { return _customReason; }
        }
        /// <summary>
        /// RegisterDate starts at DefaultValue.DefaultValueForNullDate, the same constant used by
        /// every DateTime field here. Code testing for an unset date should compare against that
        /// constant rather than assume any particular DateTime value.
        /// </summary>
        private DateTime _registerDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 准产日期
        /// </summary>
        [DataMember]
        public DateTime RegisterDate
        {
            set { _registerDate = value; }
            get { return _registerDate; }
        }
        private string _registerOfficer = string.Empty;
        /// <summary>
        /// 准产日期判断依据
        /// </summary>
        [DataMember]
        public string RegisterOfficer
        {
            set { _registerOfficer = value; }
            get { return _registerOfficer; }
        }
        private string _registerReason = string.Empty;
        /// <summary>
        /// 准产原因
        /// </summary>
        [DataMember]
        public string RegisterReason
        {
            set { _registerReason = value; }
            get { return _registerReason; }
        }
        /// <summary>
        /// TransferUnitId and TransferUnitName form another id-and-name pair held side by side.
        /// Updating the id alone leaves the old name in place, because no lookup happens here.
        /// </summary>
        private string _transferUnitId = string.Empty;
        /// <summary>
        /// 准入单位id
        /// </summary>
        [DataMember]
        public string TransferUnitId
        {
            set { _transferUnitId = value; }
            get { return _transferUnitId; }
        }
        private string _transferUnitName = string.Empty;
        /// <summary>
        /// 准入单位名称
        /// </summary>
        [DataMember]
        public string TransferUnitName
        {
            set { _transferUnitName = value; }
            get { return _transferUnitName; }
        }
        /// <summary>
        /// IsSettled does not drive SettlementDate, SettlingUnitId, SettlingUnitName or
        /// SettlingOfficer. For example, setting IsSettled to true leaves SettlementDate at the
        /// null-date constant until a caller assigns a real date, and setting it back to false
        /// clears none of them.
        /// </summary>
        private bool _isSettled = false;
        /// <summary>
        /// 是否结束
        /// </summary>
        [DataMember]
        public bool IsSettled
        {
            set { _isSettled = value; }
            get { return _isSettled; }
        }
        private DateTime _settlementDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 结束日期
        /// </summary>
        [DataMember]
        public DateTime SettlementDate
        {
            set { _settlementDate = value; }
            get { return _settlementDate; }
        }
        private string _settlingUnitId = string.Empty;
        /// <summary>
        /// 结束单位id
        /// </summary>
        [DataMember]
        public string SettlingUnitId
        {
            set { _settlingUnitId = value; }
            get { return _settlingUnitId; }
        }
        private string _settlingUnitName = string.Empty;
        /// <summary>
        /// 结束单位名称
        /// </summary>
        [DataMember]
        public string SettlingUnitName
        {
            set { _settlingUnitName = value; }
            get { return _settlingUnitName; }
        }
        /// <summary>
        /// The settlement block ends with this string. Unlike the closure block below, it has no
        /// separate reason field, so the two stages do not map member for member.
        /// </summary>
        private string _settlingOfficer = string.Empty;
        /// <summary>
        /// 结束原因
        /// </summary>
        [DataMember]
        public string SettlingOfficer
        {
            set { _settlingOfficer = value; }
            get { return _settlingOfficer; }
        }
        /// <summary>
        /// The closure block follows the settlement pattern with an added ClosingReason. IsClosed
        /// and the closure values are independent of each other and of the settlement values, so a
        /// record can hold any mix of the two flags.
        /// </summary>
        private bool _isClosed = false;
        /// <summary>
        /// 是否结局
        /// </summary>
        [DataMember]
        public bool IsClosed
        {
            set { _isClosed = value; }
            get { return _isClosed; }
        }
        private DateTime _closedDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 结局日期
        /// </summary>
        [DataMember]
        public DateTime ClosedDate
        {
            set { _closedDate = value; }
            get { return _closedDate; }
        }
        private string _closingUnitId = string.Empty;
        /// <summary>
        /// 结局单位id
        /// </summary>
        [DataMember]
        public string ClosingUnitId
        {
            set { _closingUnitId = value; }
            get { return _closingUnitId; }
        }
        private string _closingUnitName = string.Empty;
        /// <summary>
        /// 结局单位名称
        /// </summary>
        [DataMember]
        public string ClosingUnitName
        {
            set { _closingUnitName = value; }
            get { return _closingUnitName; }
        }
        private string _closingReason = string.Empty;
        /// <summary>
        /// 结局原因
        /// </summary>
        [DataMember]
        public string ClosingReason
        {
            set { _closingReason = value; }
            get { return _closingReason; }
        }
        private string _closingOfficer = string.Empty;
        /// <summary>
        /// 结局依据
        /// </summary>
        [DataMember]
        public string ClosingOfficer
        {
            set { _closingOfficer = value; }
            get { return _closingOfficer; }
        }
        /// <summary>
        /// IsTransferredOut neither requires nor clears the Primary address fields that follow.
        /// They keep whatever values were assigned regardless of the flag.
        /// </summary>
        private bool _isTransferredOut = false;
        /// <summary>
        /// 是否外迁
        /// </summary>
        [DataMember]
        public bool IsTransferredOut
        {
            set { _isTransferredOut = value; }
            get { return _isTransferredOut; }
        }
        /// <summary>
        /// Primary address block: registration, residence and workplace each carry a RegionId, an
        /// ArrivalRegionId and a RegionName. Registration and residence add a Detail string, and
        /// workplace adds a UnitId and UnitName. No name here is computed from an id.
        /// </summary>
        private string _primaryRegistrationRegionId = string.Empty;
        /// <summary>
        /// 外迁_户口地址_地区
        /// </summary>
        [DataMember]
        public string PrimaryRegistrationRegionId
        {
            set { _primaryRegistrationRegionId = value; }
            get { return _primaryRegistrationRegionId; }
        }
        /// <summary>
        /// ArrivalRegionId is kept next to RegionId with no check on how the two relate; either can
        /// be set, left empty or changed without affecting the other.
        /// </summary>
        private string _primaryRegistrationArrivalRegionId = string.Empty;
        /// <summary>
        /// 外迁_户口地址_地区
        /// </summary>
        [DataMember]
        public string PrimaryRegistrationArrivalRegionId
        {
            set { _primaryRegistrationArrivalRegionId = value; }
            get { return _primaryRegistrationArrivalRegionId; }
        }
        private string _primaryRegistrationRegionName = string.Empty;
        /// <summary>
        /// 外迁_户口地址_地区范围名称
        /// </summary>
        [DataMember]
        public string PrimaryRegistrationRegionName
        {
            set { _primaryRegistrationRegionName = value; }
            get { return _primaryRegistrationRegionName; }
        }
        private string _primaryRegistrationDetail = string.Empty;
        /// <summary>
        /// 外迁_户口地址_地址明细
        /// </summary>
        [DataMember]
        public string PrimaryRegistrationDetail
        {
            set { _primaryRegistrationDetail = value; }
            get { return _primaryRegistrationDetail; }
        }
        private string _primaryResidenceRegionId = string.Empty;
        /// <summary>
        /// 外迁_家庭住址_地区
        /// </summary>
        [DataMember]
        public string PrimaryResidenceRegionId
        {
            set { _primaryResidenceRegionId = value; }
            get { return _primaryResidenceRegionId; }
        }
        private string _primaryResidenceArrivalRegionId = string.Empty;
        /// <summary>
        /// 外迁_家庭住址_地区
        /// </summary>
        [DataMember]
        public string PrimaryResidenceArrivalRegionId
        {
            set { _primaryResidenceArrivalRegionId = value; }
            get { return _primaryResidenceArrivalRegionId; }
        }
        private string _primaryResidenceRegionName = string.Empty;
        /// <summary>
        /// 外迁_家庭住址_地区范围名称
        /// </summary>
        [DataMember]
        public string PrimaryResidenceRegionName
        {
            set { _primaryResidenceRegionName = value; }
            get { return _primaryResidenceRegionName; }
        }
        private string _primaryResidenceDetail = string.Empty;
        /// <summary>
        /// 外迁_家庭住址_地址明细
        /// </summary>
        [DataMember]
        public string PrimaryResidenceDetail
        {
            set { _primaryResidenceDetail = value; }
            get { return _primaryResidenceDetail; }
        }
        private string _primaryWorkplaceRegionId = string.Empty;
        /// <summary>
        /// 外迁_工商地区
        /// </summary>
        [DataMember]
        public string PrimaryWorkplaceRegionId
        {
            set { _primaryWorkplaceRegionId = value; }
            get { return _primaryWorkplaceRegionId; }
        }
        private string _primaryWorkplaceArrivalRegionId = string.Empty;
        /// <summary>
        /// 外迁_工商地区
        /// </summary>
        [DataMember]
        public string PrimaryWorkplaceArrivalRegionId
        {
            set { _primaryWorkplaceArrivalRegionId = value; }
            get { return _primaryWorkplaceArrivalRegionId; }
        }
        private string _primaryWorkplaceRegionName = string.Empty;
        /// <summary>
        /// 外迁_工商地区范围名称
        /// </summary>
        [DataMember]
        public string PrimaryWorkplaceRegionName
        {
            set { _primaryWorkplaceRegionName = value; }
            get { return _primaryWorkplaceRegionName; }
        }
        private string _primaryWorkplaceUnitId = string.Empty;
        /// <summary>
        /// 外迁_工商单位id
        /// </summary>
        [DataMember]
        public string PrimaryWorkplaceUnitId
        {
            set { _primaryWorkplaceUnitId = value; }
            get { return _primaryWorkplaceUnitId; }
        }
        private string _primaryWorkplaceUnitName = string.Empty;
        /// <summary>
        /// 外迁_工商单位名称
        /// </summary>
        [DataMember]
        public string PrimaryWorkplaceUnitName
        {
            set { _primaryWorkplaceUnitName = value; }
            get { return _primaryWorkplaceUnitName; }
        }
        /// <summary>
        /// PrimaryMoveReasonId and PrimaryMoveReason are an id and its text kept as separate
        /// strings. Nothing here resolves one from the other.
        /// </summary>
        private string _primaryMoveReasonId = string.Empty;
        /// <summary>
        /// 二孩迁移状态
        /// </summary>
        [DataMember]
        public string PrimaryMoveReasonId
        {
            set { _primaryMoveReasonId = value; }
            get { return _primaryMoveReasonId; }
        }
        private string _primaryMoveReason = string.Empty;
        /// <summary>
        /// 二孩迁移状态
        /// </summary>
        [DataMember]
        public string PrimaryMoveReason
        {
            set { _primaryMoveReason = value; }
            get { return _primaryMoveReason; }
        }
        /// <summary>
        /// The Secondary block mirrors the Primary block field for field, with the same types and
        /// defaults. Mapping or copying code that handles one block usually needs the same change
        /// for the other, or the two will drift apart.
        /// </summary>
        private string _secondaryRegistrationRegionId = string.Empty;
        /// <summary>
        /// 外地迁入_户口地址_地区
        /// </summary>
        [DataMember]
        public string SecondaryRegistrationRegionId
        {
            set { _secondaryRegistrationRegionId = value; }
            get { return _secondaryRegistrationRegionId; }
        }
        private string _secondaryRegistrationArrivalRegionId = string.Empty;
        /// <summary>
        /// 外地迁入_户口地址_地区
        /// </summary>
        [DataMember]
        public string SecondaryRegistrationArrivalRegionId
        {
            set { _secondaryRegistrationArrivalRegionId = value; }
            get { return _secondaryRegistrationArrivalRegionId; }
        }
        private string _secondaryRegistrationRegionName = string.Empty;
        /// <summary>
        /// 外地迁入_户口地址_地区范围名称
        /// </summary>
        [DataMember]
        public string SecondaryRegistrationRegionName
        {
            set { _secondaryRegistrationRegionName = value; }
            get { return _secondaryRegistrationRegionName; }
        }
        private string _secondaryRegistrationDetail = string.Empty;
        /// <summary>
        /// 外地迁入_户口地址_地址明细
        /// </summary>
        [DataMember]
        public string SecondaryRegistrationDetail
        {
            set { _secondaryRegistrationDetail = value; }
            get { return _secondaryRegistrationDetail; }
        }
        private string _secondaryResidenceRegionId = string.Empty;
        /// <summary>
        /// 外地迁入_家庭住址_地区
        /// </summary>
        [DataMember]
        public string SecondaryResidenceRegionId
        {
            set { _secondaryResidenceRegionId = value; }
            get { return _secondaryResidenceRegionId; }
        }
        private string _secondaryResidenceArrivalRegionId = string.Empty;
        /// <summary>
        /// 外地迁入_家庭住址_地区
        /// </summary>
        [DataMember]
        public string SecondaryResidenceArrivalRegionId
        {
            set { _secondaryResidenceArrivalRegionId = value; }
            get { return _secondaryResidenceArrivalRegionId; }
        }
        private string _secondaryResidenceRegionName = string.Empty;
        /// <summary>
        /// 外地迁入_家庭住址_地区范围名称
        /// </summary>
        [DataMember]
        public string SecondaryResidenceRegionName
        {
            set { _secondaryResidenceRegionName = value; }
            get { return _secondaryResidenceRegionName; }
        }
        private string _secondaryResidenceDetail = string.Empty;
        /// <summary>
        /// 外地迁入_家庭住址_地址明细
        /// </summary>
        [DataMember]
        public string SecondaryResidenceDetail
        {
            set { _secondaryResidenceDetail = value; }
            get { return _secondaryResidenceDetail; }
        }
        private string _secondaryWorkplaceRegionId = string.Empty;
        /// <summary>
        /// 外地迁入_工商地区
        /// </summary>
        [DataMember]
        public string SecondaryWorkplaceRegionId
        {
            set { _secondaryWorkplaceRegionId = value; }
            get { return _secondaryWorkplaceRegionId; }
        }
        private string _secondaryWorkplaceArrivalRegionId = string.Empty;
        /// <summary>
        /// 外地迁入_工商地区
        /// </summary>
        [DataMember]
        public string SecondaryWorkplaceArrivalRegionId
        {
            set { _secondaryWorkplaceArrivalRegionId = value; }
            get { return _secondaryWorkplaceArrivalRegionId; }
        }
        private string _secondaryWorkplaceRegionName = string.Empty;
        /// <summary>
        /// 外地迁入_工商地区范围名称
        /// </summary>
        [DataMember]
        public string SecondaryWorkplaceRegionName
        {
            set { _secondaryWorkplaceRegionName = value; }
            get { return _secondaryWorkplaceRegionName; }
        }
        private string _secondaryWorkplaceUnitId = string.Empty;
        /// <summary>
        /// 外地迁入_工商单位id
        /// </summary>
        [DataMember]
        public string SecondaryWorkplaceUnitId
        {
            set { _secondaryWorkplaceUnitId = value; }
            get { return _secondaryWorkplaceUnitId; }
        }
        private string _secondaryWorkplaceUnitName = string.Empty;
        /// <summary>
        /// 外地迁入_工商单位名称
        /// </summary>
        [DataMember]
        public string SecondaryWorkplaceUnitName
        {
            set { _secondaryWorkplaceUnitName = value; }
            get { return _secondaryWorkplaceUnitName; }
        }
        /// <summary>
        /// SecondaryMoveReasonId and SecondaryMoveReason pair the same way as their Primary
        /// counterparts.
        /// </summary>
        private string _secondaryMoveReasonId = string.Empty;
        /// <summary>
        /// 二孩迁移状态
        /// </summary>
        [DataMember]
        public string SecondaryMoveReasonId
        {
            set { _secondaryMoveReasonId = value; }
            get { return _secondaryMoveReasonId; }
        }
        private string _secondaryMoveReason = string.Empty;
        /// <summary>
        /// 二孩迁移状态
        /// </summary>
        [DataMember]
        public string SecondaryMoveReason
        {
            set { _secondaryMoveReason = value; }
            get { return _secondaryMoveReason; }
        }
        /// <summary>
        /// Remarks is free text with no length limit or format applied in this class.
        /// </summary>
        private string _remarks = string.Empty;
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string Remarks
        {
            set { _remarks = value; }
            get { return _remarks; }
        }
        /// <summary>
        /// Status is a byte, so it can hold only 0 to 255; assigning a larger int needs an explicit
        /// cast in the caller. It starts at DefaultValue.DefaultValueForByte, and the class assigns
        /// no meaning to any value.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte Status
        {
            set { _status = value; }
            get { return _status; }
        }
        /// <summary>
        /// UnitId is separate from RegisteringUnitId, TransferUnitId, SettlingUnitId and
        /// ClosingUnitId. Each is set on its own, and none falls back to another when empty.
        /// </summary>
        private string _unitId = string.Empty;
        /// <summary>
        /// 单位id
        /// </summary>
        [DataMember]
        public string UnitId
        {
            set { _unitId = value; }
            get { return _unitId; }
        }
        /// <summary>
        /// CreatedDate and CreatedByName are plain settable values. Nothing stamps them on
        /// construction, so a new record carries the null-date constant and an empty name until the
        /// caller fills them.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 删除日期
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            set { _createdDate = value; }
            get { return _createdDate; }
        }
        private string _createdByName = string.Empty;
        /// <summary>
        /// 删除操作员姓名
        /// </summary>
        [DataMember]
        public string CreatedByName
        {
            set { _createdByName = value; }
            get { return _createdByName; }
        }
        /// <summary>
        /// IsCancelled and the cancellation date, reason and operator do not affect any other
        /// field. A cancelled record still holds its registration, settlement and closure values as
        /// they were.
        /// </summary>
        private bool _isCancelled = false;
        /// <summary>
        /// 是否取消
        /// </summary>
        [DataMember]
        public bool IsCancelled
        {
            set { _isCancelled = value; }
            get { return _isCancelled; }
        }
        private DateTime _cancelDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 取消_时间
        /// </summary>
        [DataMember]
        public DateTime CancelDate
        {
            set { _cancelDate = value; }
            get { return _cancelDate; }
        }
        private string _cancelReason = string.Empty;
        /// <summary>
        /// 取消_原因
        /// </summary>
        [DataMember]
        public string CancelReason
        {
            set { _cancelReason = value; }
            get { return _cancelReason; }
        }
        private string _cancelOperatorName = string.Empty;
        /// <summary>
        /// 取消_操作员姓名
        /// </summary>
        [DataMember]
        public string CancelOperatorName
        {
            set { _cancelOperatorName = value; }
            get { return _cancelOperatorName; }
        }
        /// <summary>
        /// RegisteringUnitId and RegisteringUnitName are an id-and-name pair, kept in step only by
        /// the caller.
        /// </summary>
        private string _registeringUnitId = string.Empty;
        /// <summary>
        /// 责任单位ID
        /// </summary>
        [DataMember]
        public string RegisteringUnitId
        {
            set { _registeringUnitId = value; }
            get { return _registeringUnitId; }
        }
        private string _registeringUnitName = string.Empty;
        /// <summary>
        /// 责任单位名称
        /// </summary>
        [DataMember]
        public string RegisteringUnitName
        {
            set { _registeringUnitName = value; }
            get { return _registeringUnitName; }
        }
        /// <summary>
        /// No setter in this class updates last_modified, so changing any other property leaves it
        /// unchanged and callers must assign it themselves. Because [DataMember] has no Name, the
        /// serialized name is exactly "last_modified", lowercase with an underscore.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// With no Order values, DataContractSerializer writes members in alphabetical order, so
        /// moving declarations in this file does not change the XML layout.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
