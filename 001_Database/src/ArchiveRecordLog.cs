/*
 * Holds one log entry about an archive record as a plain serializable data object, with one
 * private field and one get/set property per value and no behaviour of its own. Callers fill it by
 * assignment, and a data contract serializer reads and writes it through the properties marked
 * [DataMember]. The entry carries the log header and a register section. It also carries transfer,
 * settle, borrow and cancel sections, plus two parallel blocks of region and work details for a
 * child and a spouse. No member reads or changes another, so keeping the sections consistent is up
 * to the code that fills them.
 */
using System;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Json;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: only the members marked [DataMember] are written,
    /// and here those are the public properties, never the private fields. With no Name given, each
    /// wire name is the property name, so renaming a property changes the serialized format and
    /// breaks data written under the old name.
    /// </summary>
    [DataContract]
    public class ArchiveRecordLog
    {
        /// <summary>
        /// The string fields start as string.Empty rather than null, but only for objects built
        /// with the constructor. A data contract serializer creates instances without running field
        /// initializers or constructors. A member missing from the input therefore comes back as
        /// null (or false, or default(DateTime)) rather than these defaults.
        /// </summary>
        private string _logId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        /// <summary>
        /// Every DateTime field starts at DefaultValue.DefaultValueForNullDate, which stands for
        /// "no date set". Code that tests for an unset date should compare against that same member
        /// rather than assume a particular DateTime value.
        /// </summary>
        private DateTime _date = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _logRemark = string.Empty;
        private string _userId = string.Empty;
        private string _eventId = string.Empty;
        private string _entryId = string.Empty;
        private string _category = string.Empty;
        private string _categoryName = string.Empty;
        private string _reason = string.Empty;
        private DateTime _registerDate = DefaultValue.DefaultValueForNullDate;
        private string _registerOfficer = string.Empty;
        private string _registerReason = string.Empty;
        private string _transferUnitId = string.Empty;
        private string _transferUnitName = string.Empty;
        /// <summary>
        /// The settle flag and the SettleDate, SettleUnitId, SettleUnitName and SettleOfficer
        /// values are stored independently, as are IsBorrowed and the Borrow* values below. Setting
        /// IsSettled to false does not clear SettleDate, and setting a date does not raise the
        /// flag, so a reader can see any combination of them.
        /// </summary>
        private bool _isSettled = false;
        private DateTime _settleDate = DefaultValue.DefaultValueForNullDate;
        private string _settleUnitId = string.Empty;
        private string _settleUnitName = string.Empty;
        private string _settleOfficer = string.Empty;
        private bool _isBorrowed = false;
        private DateTime _borrowDate = DefaultValue.DefaultValueForNullDate;
        private string _borrowUnitId = string.Empty;
        private string _borrowUnitName = string.Empty;
        private string _borrowReason = string.Empty;
        private string _borrowOfficer = string.Empty;
        /// <summary>
        /// A plain flag with no link to any other member; it defaults to false and changes only
        /// when assigned.
        /// </summary>
        private bool _isExternal = false;
        /// <summary>
        /// The child block has three areas, Hukou, Family and Work. Each area stores a RegionId, an
        /// ArrivalRegionId and a RegionName; Hukou and Family add a Detail text, and Work adds a
        /// unit id and name instead. Names are stored next to their ids rather than looked up, so
        /// changing an id leaves the old name in place until it is assigned too.
        /// </summary>
        private string _childHukouRegionId = string.Empty;
        private string _childHukouArrivalRegionId = string.Empty;
        private string _childHukouRegionName = string.Empty;
        private string _childHukouDetail = string.Empty;
        private string _childFamilyRegionId = string.Empty;
        private string _childFamilyArrivalRegionId = string.Empty;
        private string _childFamilyRegionName = string.Empty;
        private string _childFamilyDetail = string.Empty;
        private string _childWorkRegionId = string.Empty;
        private string _childWorkArrivalRegionId = string.Empty;
        private string _childWorkRegionName = string.Empty;
        private string _childWorkUnitId = string.Empty;
        private string _childWorkUnitName = string.Empty;
        /// <summary>
        /// The graduation reason is kept both as an id and as text, and the two are not tied
        /// together by this class.
        /// </summary>
        private string _childGraduationReasonId = string.Empty;
        private string _childGraduationReason = string.Empty;
        /// <summary>
        /// The spouse block repeats the child block field for field, with the same defaults. The
        /// two are separate fields with no shared type, so a member added to one block does not
        /// appear in the other.
        /// </summary>
        private string _spouseHukouRegionId = string.Empty;
        private string _spouseHukouArrivalRegionId = string.Empty;
        private string _spouseHukouRegionName = string.Empty;
        private string _spouseHukouDetail = string.Empty;
        private string _spouseFamilyRegionId = string.Empty;
        private string _spouseFamilyArrivalRegionId = string.Empty;
        private string _spouseFamilyRegionName = string.Empty;
        private string _spouseFamilyDetail = string.Empty;
        private string _spouseWorkRegionId = string.Empty;
        private string _spouseWorkArrivalRegionId = string.Empty;
        private string _spouseWorkRegionName = string.Empty;
        private string _spouseWorkUnitId = string.Empty;
        private string _spouseWorkUnitName = string.Empty;
        private string _spouseGraduationReasonId = string.Empty;
        private string _spouseGraduationReason = string.Empty;
        private string _remark = string.Empty;
        /// <summary>
        /// State starts at DefaultValue.DefaultValueForByte. Being a byte, it accepts any value
        /// from 0 to 255 with no range check here.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        private DateTime _createDate = DefaultValue.DefaultValueForNullDate;
        private string _creatorName = string.Empty;
        private bool _isCancelled = false;
        private DateTime _cancelDate = DefaultValue.DefaultValueForNullDate;
        private string _cancelReason = string.Empty;
        private string _cancelOperatorName = string.Empty;
        private string _registerUnitId = string.Empty;
        private string _registerUnitName = string.Empty;

        /// <summary>
        /// The constructor is empty because all defaults come from the field initializers.
        /// Deserialization does not call it.
        /// </summary>
        public ArchiveRecordLog()
        {
        }

        /// <summary>
        /// Each property passes straight through to its field with no validation or conversion.
        /// Assigning null is accepted, so a null string can reach serialization even though the
        /// field started as empty.
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }
        /// <summary>
        /// Dates are stored exactly as assigned, with no time-zone conversion, rounding or check
        /// against the "no date" default.
        /// </summary>
        [DataMember]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }
        [DataMember]
        public string Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }
        [DataMember]
        public string EntryId
        {
            get { return _entryId; }
            set { _entryId = value; }
        }
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }
        [DataMember]
        public string CategoryName
        {
            get { return _categoryName; }
            set { _categoryName = value; }
        }
        [DataMember]
        public string Reason
        {
            get { return _reason; }
            set { _reason = value; }
        }
        /// <summary>
        /// RegisterDate, RegisterOfficer and RegisterReason belong with RegisterUnitId and
        /// RegisterUnitName near the end of the class. Their position in the source has no effect
        /// on how they are grouped or ordered when serialized.
        /// </summary>
        [DataMember]
        public DateTime RegisterDate
        {
            get { return _registerDate; }
            set { _registerDate = value; }
        }
        [DataMember]
        public string RegisterOfficer
        {
            get { return _registerOfficer; }
            set { _registerOfficer = value; }
        }
        [DataMember]
        public string RegisterReason
        {
            get { return _registerReason; }
            set { _registerReason = value; }
        }
        [DataMember]
        public string TransferUnitId
        {
            get { return _transferUnitId; }
            set { _transferUnitId = value; }
        }
        [DataMember]
        public string TransferUnitName
        {
            get { return _transferUnitName; }
            set { _transferUnitName = value; }
        }
        [DataMember]
        public bool IsSettled
        {
            get { return _isSettled; }
            set { _isSettled = value; }
        }
        [DataMember]
        public DateTime SettleDate
        {
            get { return _settleDate; }
            set { _settleDate = value; }
        }
        [DataMember]
        public string SettleUnitId
        {
            get { return _settleUnitId; }
            set { _settleUnitId = value; }
        }
        [DataMember]
        public string SettleUnitName
        {
            get { return _settleUnitName; }
            set { _settleUnitName = value; }
        }
        [DataMember]
        public string SettleOfficer
        {
            get { return _settleOfficer; }
            set { _settleOfficer = value; }
        }
        [DataMember]
        public bool IsBorrowed
        {
            get { return _isBorrowed; }
            set { _isBorrowed = value; }
        }
        [DataMember]
        public DateTime BorrowDate
        {
            get { return _borrowDate; }
            set { _borrowDate = value; }
        }
        [DataMember]
        public string BorrowUnitId
        {
            get { return _borrowUnitId; }
            set { _borrowUnitId = value; }
        }
        [DataMember]
        public string BorrowUnitName
        {
            get { return _borrowUnitName; }
            set { _borrowUnitName = value; }
        }
        [DataMember]
        public string BorrowReason
        {
            get { return _borrowReason; }
            set { _borrowReason = value; }
        }
        [DataMember]
        public string BorrowOfficer
        {
            get { return _borrowOfficer; }
            set { _borrowOfficer = value; }
        }
        [DataMember]
        public bool IsExternal
        {
            get { return _isExternal; }
            set { _isExternal = value; }
        }
        [DataMember]
        public string ChildHukouRegionId
        {
            get { return _childHukouRegionId; }
            set { _childHukouRegionId = value; }
        }
        [DataMember]
        public string ChildHukouArrivalRegionId
        {
            get { return _childHukouArrivalRegionId; }
            set { _childHukouArrivalRegionId = value; }
        }
        [DataMember]
        public string ChildHukouRegionName
        {
            get { return _childHukouRegionName; }
            set { _childHukouRegionName = value; }
        }
        [DataMember]
        public string ChildHukouDetail
        {
            get { return _childHukouDetail; }
            set { _childHukouDetail = value; }
        }
        [DataMember]
        public string ChildFamilyRegionId
        {
            get { return _childFamilyRegionId; }
            set { _childFamilyRegionId = value; }
        }
        [DataMember]
        public string ChildFamilyArrivalRegionId
        {
            get { return _childFamilyArrivalRegionId; }
            set { _childFamilyArrivalRegionId = value; }
        }
        [DataMember]
        public string ChildFamilyRegionName
        {
            get { return _childFamilyRegionName; }
            set { _childFamilyRegionName = value; }
        }
        [DataMember]
        public string ChildFamilyDetail
        {
            get { return _childFamilyDetail; }
            set { _childFamilyDetail = value; }
        }
        [DataMember]
        public string ChildWorkRegionId
        {
            get { return _childWorkRegionId; }
            set { _childWorkRegionId = value; }
        }
        [DataMember]
        public string ChildWorkArrivalRegionId
        {
            get { return _childWorkArrivalRegionId; }
            set { _childWorkArrivalRegionId = value; }
        }
        [DataMember]
        public string ChildWorkRegionName
        {
            get { return _childWorkRegionName; }
            set { _childWorkRegionName = value; }
        }
        [DataMember]
        public string ChildWorkUnitId
        {
            get { return _childWorkUnitId; }
            set { _childWorkUnitId = value; }
        }
        [DataMember]
        public string ChildWorkUnitName
        {
            get { return _childWorkUnitName; }
            set { _childWorkUnitName = value; }
        }
        [DataMember]
        public string ChildGraduationReasonId
        {
            get { return _childGraduationReasonId; }
            set { _childGraduationReasonId = value; }
        }
        [DataMember]
        public string ChildGraduationReason
        {
            get { return _childGraduationReason; }
            set { _childGraduationReason = value; }
        }
        [DataMember]
        public string SpouseHukouRegionId
        {
            get { return _spouseHukouRegionId; }
            set { _spouseHukouRegionId = value; }
        }
        [DataMember]
        public string SpouseHukouArrivalRegionId
        {
            get { return _spouseHukouArrivalRegionId; }
            set { _spouseHukouArrivalRegionId = value; }
        }
        [DataMember]
        public string SpouseHukouRegionName
        {
            get { return _spouseHukouRegionName; }
            set { _spouseHukouRegionName = value; }
        }
        [DataMember]
        public string SpouseHukouDetail
        {
            get { return _spouseHukouDetail; }
            set { _spouseHukouDetail = value; }
        }
        [DataMember]
        public string SpouseFamilyRegionId
        {
            get { return _spouseFamilyRegionId; }
            set { _spouseFamilyRegionId = value; }
        }
        [DataMember]
        public string SpouseFamilyArrivalRegionId
        {
            get { return _spouseFamilyArrivalRegionId; }
            set { _spouseFamilyArrivalRegionId = value; }
        }
        [DataMember]
        public string SpouseFamilyRegionName
        {
            get { return _spouseFamilyRegionName; }
            set { _spouseFamilyRegionName = value; }
        }
        [DataMember]
        public string SpouseFamilyDetail
        {
            get { return _spouseFamilyDetail; }
            set { _spouseFamilyDetail = value; }
        }
        [DataMember]
        public string SpouseWorkRegionId
        {
            get { return _spouseWorkRegionId; }
            set { _spouseWorkRegionId = value; }
        }
        [DataMember]
        public string SpouseWorkArrivalRegionId
        {
            get { return _spouseWorkArrivalRegionId; }
            set { _spouseWorkArrivalRegionId = value; }
        }
        [DataMember]
        public string SpouseWorkRegionName
        {
            get { return _spouseWorkRegionName; }
            set { _spouseWorkRegionName = value; }
        }
        [DataMember]
        public string SpouseWorkUnitId
        {
            get { return _spouseWorkUnitId; }
            set { _spouseWorkUnitId = value; }
        }
        [DataMember]
        public string SpouseWorkUnitName
        {
            get { return _spouseWorkUnitName; }
            set { _spouseWorkUnitName = value; }
        }
        [DataMember]
        public string SpouseGraduationReasonId
        {
            get { return _spouseGraduationReasonId; }
            set { _spouseGraduationReasonId = value; }
        }
        [DataMember]
        public string SpouseGraduationReason
        {
            get { return _spouseGraduationReason; }
            set { _spouseGraduationReason = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        /// <summary>
        /// As a byte, State serializes as a plain number, so readers of the serialized data see the
        /// raw 0–255 value.
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember]
        public DateTime CreateDate
        {
            get { return _createDate; }
            set { _createDate = value; }
        }
        [DataMember]
        public string CreatorName
        {
            get { return _creatorName; }
            set { _creatorName = value; }
        }
        /// <summary>
        /// IsCancelled and the cancel members after it follow the same rule as the settle and
        /// borrow groups. After IsCancelled = true, CancelDate still reads
        /// DefaultValue.DefaultValueForNullDate and CancelReason still reads empty until they are
        /// assigned.
        /// </summary>
        [DataMember]
        public bool IsCancelled
        {
            get { return _isCancelled; }
            set { _isCancelled = value; }
        }
        [DataMember]
        public DateTime CancelDate
        {
            get { return _cancelDate; }
            set { _cancelDate = value; }
        }
        [DataMember]
        public string CancelReason
        {
            get { return _cancelReason; }
            set { _cancelReason = value; }
        }
        [DataMember]
        public string CancelOperatorName
        {
            get { return _cancelOperatorName; }
            set { _cancelOperatorName = value; }
        }
        /// <summary>
        /// Without an Order on [DataMember], a data contract serializer writes members
        /// alphabetically, not in this declaration order. These two therefore land among the other
        /// R-named members rather than last.
        /// </summary>
        [DataMember]
        public string RegisterUnitId
        {
            get { return _registerUnitId; }
            set { _registerUnitId = value; }
        }
        [DataMember]
        public string RegisterUnitName
        {
            get { return _registerUnitName; }
            set { _registerUnitName = value; }
        }
    }
}
