/*
 * Carries one flat record mixing identifiers, free text, decimal quantities and two DateTime
 * values as a data contract. Its properties only store and return values, with no validation and
 * no derived members. Several related members, such as LeftValue and LeftPosition, RightValue and
 * RightPosition, and StartDetail and StartCondition, are separate strings that the class never
 * links, so consistency between them rests on callers. Its first seven and last three members
 * match the other log classes here, which have no shared base type, so edits to those common
 * members must be repeated in each class.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{

    [DataContract]
    public class SalesEvaluationLog
    {

        /// <summary>
        /// The empty constructor matters only for new. DataContractSerializer skips it and the
        /// field initializers, so omitted members come back as null, 0 or DateTime.MinValue.
        /// </summary>
        public SalesEvaluationLog()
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


        private string _elementId = string.Empty;
        [DataMember]
        public string ElementId
        {
            get { return _elementId; }
            set { _elementId = value; }
        }


        /// <summary>
        /// Weight, Target and ReturnValue are independent decimals. Nothing here computes one from
        /// the others, so changing Weight leaves ReturnValue as it was.
        /// </summary>
        private decimal _weight = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Weight
        {
            get { return _weight; }
            set { _weight = value; }
        }


        private decimal _target = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal Target
        {
            get { return _target; }
            set { _target = value; }
        }


        private decimal _returnValue = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal ReturnValue
        {
            get { return _returnValue; }
            set { _returnValue = value; }
        }


        private string _kiln = string.Empty;
        [DataMember]
        public string Kiln
        {
            get { return _kiln; }
            set { _kiln = value; }
        }


        /// <summary>
        /// KilnTime and RecordDate are separate DateTime members, and neither is set from the other
        /// or from the clock.
        /// </summary>
        private DateTime _kilnTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime KilnTime
        {
            get { return _kilnTime; }
            set { _kilnTime = value; }
        }


        private string _disposalMethod = string.Empty;
        [DataMember]
        public string DisposalMethod
        {
            get { return _disposalMethod; }
            set { _disposalMethod = value; }
        }


        /// <summary>
        /// kn_liang is a lowercase wire name. Under ordinal ordering of members without an Order,
        /// the lowercase members are written after all capitalized ones in the sequence kn_liang,
        /// last_modified, status, xsefs.
        /// </summary>
        private decimal _kn_liang = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal kn_liang
        {
            get { return _kn_liang; }
            set { _kn_liang = value; }
        }


        private string _returnCondition = string.Empty;
        [DataMember]
        public string ReturnCondition
        {
            get { return _returnCondition; }
            set { _returnCondition = value; }
        }


        private string _fixedLoad = string.Empty;
        [DataMember]
        public string FixedLoad
        {
            get { return _fixedLoad; }
            set { _fixedLoad = value; }
        }


        /// <summary>
        /// Cost and FixedLoad are strings, while Weight, Target and kn_liang are decimals.
        /// Arithmetic on Cost needs the caller to parse it first.
        /// </summary>
        private string _cost = string.Empty;
        [DataMember]
        public string Cost
        {
            get { return _cost; }
            set { _cost = value; }
        }


        /// <summary>
        /// xsefs is stored as given, and as the last name in ordinal order it is written after
        /// every other member.
        /// </summary>
        private string _xsefs = string.Empty;
        [DataMember]
        public string xsefs
        {
            get { return _xsefs; }
            set { _xsefs = value; }
        }


        private string _rating = string.Empty;
        [DataMember]
        public string Rating
        {
            get { return _rating; }
            set { _rating = value; }
        }


        private string _secondaryCondition = string.Empty;
        [DataMember]
        public string SecondaryCondition
        {
            get { return _secondaryCondition; }
            set { _secondaryCondition = value; }
        }


        private string _other = string.Empty;
        [DataMember]
        public string Other
        {
            get { return _other; }
            set { _other = value; }
        }


        private string _examResult = string.Empty;
        [DataMember]
        public string ExamResult
        {
            get { return _examResult; }
            set { _examResult = value; }
        }


        private string _responsible = string.Empty;
        [DataMember]
        public string Responsible
        {
            get { return _responsible; }
            set { _responsible = value; }
        }


        /// <summary>
        /// LeftValue, LeftPosition, RightValue and RightPosition are four unrelated strings to the
        /// class. Updating one side never updates the other.
        /// </summary>
        private string _leftValue = string.Empty;
        [DataMember]
        public string LeftValue
        {
            get { return _leftValue; }
            set { _leftValue = value; }
        }


        private string _leftPosition = string.Empty;
        [DataMember]
        public string LeftPosition
        {
            get { return _leftPosition; }
            set { _leftPosition = value; }
        }


        private string _rightValue = string.Empty;
        [DataMember]
        public string RightValue
        {
            get { return _rightValue; }
            set { _rightValue = value; }
        }


        private string _rightPosition = string.Empty;
        [DataMember]
        public string RightPosition
        {
            get { return _rightPosition; }
            set { _rightPosition = value; }
        }


        private string _startDetail = string.Empty;
        [DataMember]
        public string StartDetail
        {
            get { return _startDetail; }
            set { _startDetail = value; }
        }


        private string _startCondition = string.Empty;
        [DataMember]
        public string StartCondition
        {
            get { return _startCondition; }
            set { _startCondition = value; }
        }


        /// <summary>
        /// ReturnCode is a string, held apart from the decimal ReturnValue. Neither is derived from
        /// the other.
        /// </summary>
        private string _returnCode = string.Empty;
        [DataMember]
        public string ReturnCode
        {
            get { return _returnCode; }
            set { _returnCode = value; }
        }


        private string _remarkDescription = string.Empty;
        [DataMember]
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
        /// State is a byte, so values above 255 cannot be stored, and an unchecked cast from a
        /// larger int wraps, for example (byte)260 gives 4.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }


        /// <summary>
        /// last_modified changes only on direct assignment. The other setters leave it untouched.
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
