/*
 * Carries one flat record of string, int, decimal, byte and DateTime values as a data contract,
 * storing each assigned value with no validation or logic. Its leading record members and its
 * closing UnitId, State and last_modified members match those of the other log classes here, which
 * share no base type, so edits to those common members must be made in every class. Three members
 * are marked IsRequired = false explicitly. That is the DataMember default, so on deserialization
 * they behave exactly like the unmarked members.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{

    [DataContract]
    public class ProductEvaluationLog
    {

        /// <summary>
        /// The empty constructor runs only for new. DataContractSerializer skips constructors and
        /// field initializers, so omitted members arrive as null, 0 or DateTime.MinValue rather
        /// than string.Empty or the DefaultValue constants.
        /// </summary>
        public ProductEvaluationLog()
        {
        }


        private string _recordId = string.Empty;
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


        private string _supervisedFacility = string.Empty;
        [DataMember]
        public string SupervisedFacility
        {
            get { return _supervisedFacility; }
            set { _supervisedFacility = value; }
        }


        /// <summary>
        /// Level is a plain int with no range check, so any value, negatives included, is stored.
        /// </summary>
        private int _level = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Level
        {
            get { return _level; }
            set { _level = value; }
        }


        /// <summary>
        /// ReplaceAmount is a decimal, so an amount such as 0.1 is held exactly rather than
        /// approximated as a double would be.
        /// </summary>
        private decimal _replaceAmount = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal ReplaceAmount
        {
            get { return _replaceAmount; }
            set { _replaceAmount = value; }
        }


        private string _batch = string.Empty;
        [DataMember]
        public string Batch
        {
            get { return _batch; }
            set { _batch = value; }
        }


        private string _responsible = string.Empty;
        /// <summary>
        /// IsRequired = false lets a payload omit Responsible without error. Switching it to true
        /// would make deserialization throw SerializationException for any message that lacks this
        /// member.
        /// </summary>
        [DataMember(IsRequired = false)]
        public string Responsible
        {
            get { return _responsible; }
            set { _responsible = value; }
        }


        private string _extractionCondition = string.Empty;
        [DataMember]
        public string ExtractionCondition
        {
            get { return _extractionCondition; }
            set { _extractionCondition = value; }
        }


        private string _pieceNo = string.Empty;
        [DataMember]
        public string PieceNo
        {
            get { return _pieceNo; }
            set { _pieceNo = value; }
        }


        /// <summary>
        /// The lowercase name pn_liang is the wire name. Under ordinal ordering of members without
        /// an Order, it is written after all capitalized members, in the sequence el_liang,
        /// last_modified, pn_liang, status.
        /// </summary>
        private decimal _pn_liang = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal pn_liang
        {
            get { return _pn_liang; }
            set { _pn_liang = value; }
        }


        /// <summary>
        /// RefundRecord and RefundStatus are free text. Nothing here limits them to a set of values
        /// or keeps the two consistent with each other.
        /// </summary>
        private string _refundRecord = string.Empty;
        [DataMember]
        public string RefundRecord
        {
            get { return _refundRecord; }
            set { _refundRecord = value; }
        }


        private string _refundStatus = string.Empty;
        [DataMember]
        public string RefundStatus
        {
            get { return _refundStatus; }
            set { _refundStatus = value; }
        }


        private string _element = string.Empty;
        [DataMember]
        public string Element
        {
            get { return _element; }
            set { _element = value; }
        }


        /// <summary>
        /// el_liang is a string, while pn_liang is a decimal. The class converts neither, so the
        /// two cannot be swapped without the caller parsing or formatting.
        /// </summary>
        private string _el_liang = string.Empty;
        [DataMember]
        public string el_liang
        {
            get { return _el_liang; }
            set { _el_liang = value; }
        }


        private string _activityCondition = string.Empty;
        [DataMember(IsRequired = false)]
        public string ActivityCondition
        {
            get { return _activityCondition; }
            set { _activityCondition = value; }
        }


        private string _settlementCondition = string.Empty;
        [DataMember]
        public string SettlementCondition
        {
            get { return _settlementCondition; }
            set { _settlementCondition = value; }
        }


        private string _remarkDescription = string.Empty;
        [DataMember(IsRequired = false)]
        public string RemarkDescription
        {
            get { return _remarkDescription; }
            set { _remarkDescription = value; }
        }


        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }


        /// <summary>
        /// State is a byte, limited to 0 to 255, and has no named values in this class.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }


        /// <summary>
        /// last_modified changes only when it is assigned. No other setter in the class touches it.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    } // class
} // namespace
