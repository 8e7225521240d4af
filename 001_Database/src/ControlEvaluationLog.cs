/*
 * Carries one flat record of string, byte, int, decimal and DateTime values as a data contract,
 * with no behavior beyond storing what is assigned and returning it. Each [DataMember] property
 * wraps a private field that starts at string.Empty or a DefaultValue constant, and every setter
 * accepts any value, null included, without checks. The first seven members and the closing
 * UnitId, State and last_modified members repeat in the other log classes of this namespace with
 * no shared base type, so a change to one of them must be repeated in each class.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{

    [DataContract]
    public class ControlEvaluationLog
    {
        /// <summary>
        /// The constructor body is empty, and the field initializers supply the starting values
        /// only when code calls new. DataContractSerializer creates instances without running
        /// constructors or initializers, so a member missing from incoming data comes out as null,
        /// 0 or DateTime.MinValue instead of these defaults.
        /// </summary>
        public ControlEvaluationLog()
        {
        }


        private string _recordId = string.Empty;
        /// <summary>
        /// With no Name argument, the property name becomes the serialized member name, so renaming
        /// any property here changes the contract and stops matching peers that still use the old
        /// name.
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }


        private string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }


        private string _operatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }


        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _recordDate; }
            set { _recordDate = value; }
        }


        /// <summary>
        /// The lowercase name is the wire name. Members without an Order are written in ordinal
        /// alphabetical order, so last_modified and then status come after every capitalized
        /// member, wherever they are declared.
        /// </summary>
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }


        private string _recordRemark = string.Empty;
        [DataMember]
        public string RecordRemark
        {
            get { return _recordRemark; }
            set { _recordRemark = value; }
        }


        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }


        private string _assessmentId = string.Empty;
        [DataMember]
        public string AssessmentId
        {
            get { return _assessmentId; }
            set { _assessmentId = value; }
        }


        private string _warehouseId = string.Empty;
        [DataMember]
        public string WarehouseId
        {
            get { return _warehouseId; }
            set { _warehouseId = value; }
        }


        private string _groupId = string.Empty;
        [DataMember]
        public string GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }


        /// <summary>
        /// A byte holds 0 to 255, so callers that hold an int must cast. In C#'s default unchecked
        /// context, (byte)300 stores 44, while a checked cast throws OverflowException.
        /// </summary>
        private byte _yieldClass = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte YieldClass
        {
            get { return _yieldClass; }
            set { _yieldClass = value; }
        }


        private byte _countClass = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte CountClass
        {
            get { return _countClass; }
            set { _countClass = value; }
        }


        /// <summary>
        /// LeftValue is kept as a string and SecondLeftValue as a byte. The class does no parsing
        /// or conversion between the two.
        /// </summary>
        private string _leftValue = string.Empty;
        [DataMember]
        public string LeftValue
        {
            get { return _leftValue; }
            set { _leftValue = value; }
        }


        private byte _secondLeftValue = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte SecondLeftValue
        {
            get { return _secondLeftValue; }
            set { _secondLeftValue = value; }
        }


        private string _sealingMethod = string.Empty;
        [DataMember]
        public string SealingMethod
        {
            get { return _sealingMethod; }
            set { _sealingMethod = value; }
        }


        /// <summary>
        /// Count is a signed int with no range check, so negative values are stored as given.
        /// </summary>
        private int _count = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Count
        {
            get { return _count; }
            set { _count = value; }
        }


        private string _controlState = string.Empty;
        [DataMember]
        public string ControlState
        {
            get { return _controlState; }
            set { _controlState = value; }
        }


        /// <summary>
        /// A decimal keeps base-10 digits exactly, so a value such as 0.1 round-trips without the
        /// binary rounding that a double would add.
        /// </summary>
        private decimal _controlStateValue = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal ControlStateValue
        {
            get { return _controlStateValue; }
            set { _controlStateValue = value; }
        }


        private string _formula = string.Empty;
        [DataMember]
        public string Formula
        {
            get { return _formula; }
            set { _formula = value; }
        }


        private string _title = string.Empty;
        [DataMember]
        public string Title
        {
            get { return _title; }
            set { _title = value; }
        }


        private DateTime _titleTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime TitleTime
        {
            get { return _titleTime; }
            set { _titleTime = value; }
        }


        private string _lossType = string.Empty;
        [DataMember]
        public string LossType
        {
            get { return _lossType; }
            set { _lossType = value; }
        }


        /// <summary>
        /// LossAmount and RefundCost are strings, while MoveRangeLength and ControlStateValue are
        /// decimals. Only the decimal members can be used in arithmetic without parsing by the
        /// caller.
        /// </summary>
        private string _lossAmount = string.Empty;
        [DataMember]
        public string LossAmount
        {
            get { return _lossAmount; }
            set { _lossAmount = value; }
        }


        private string _moveType = string.Empty;
        [DataMember]
        public string MoveType
        {
            get { return _moveType; }
            set { _moveType = value; }
        }


        private string _moveRange = string.Empty;
        [DataMember]
        public string MoveRange
        {
            get { return _moveRange; }
            set { _moveRange = value; }
        }


        private decimal _moveRangeLength = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal MoveRangeLength
        {
            get { return _moveRangeLength; }
            set { _moveRangeLength = value; }
        }


        private string _defaultItem = string.Empty;
        [DataMember]
        public string DefaultItem
        {
            get { return _defaultItem; }
            set { _defaultItem = value; }
        }


        private string _refundCost = string.Empty;
        [DataMember]
        public string RefundCost
        {
            get { return _refundCost; }
            set { _refundCost = value; }
        }


        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }


        /// <summary>
        /// State is a byte with no named values in this class. What each number means is settled by
        /// the code that sets and reads it.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }


        /// <summary>
        /// RecordDate, TitleTime and last_modified are independent, and no setter updates another
        /// member. Any timestamp upkeep falls to the caller.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
