/*
 * Holds one operation log entry as a plain data contract for serialization. Each private field
 * starts at an empty string, at false, or at a value taken from DefaultValue, and each is exposed
 * through a matching public get/set property marked as a data member. No property checks or
 * changes its value, so whatever a caller or deserializer assigns is stored as it is, including
 * null strings. The class has no behaviour of its own: other code fills it and reads it.
 */
using System;
using eroStandComm;


namespace Database
{
    /// <summary>
    /// DataContractSerializer writes only members that carry DataMember, so the public properties
    /// below form the contract and the private fields do not. No Name is given, so each property's
    /// own name is the element name, and renaming a property changes the serialized form.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class OperationLogRecord
    {

  /// <summary>
  /// These initializers run only when the object is built with new. DataContractSerializer creates
  /// instances without running constructors or field initializers, so a member missing from
  /// incoming data comes back as null, false, zero or DateTime.MinValue rather than the values set
  /// here.
  /// </summary>
  private string _logId = string.Empty;
  private string _operatorId = string.Empty;
  private string _operatorName = string.Empty;
  /// <summary>
  /// Dates start at DefaultValue.DefaultValueForNullDate rather than at DateTime's own default.
  /// Code that tests whether a date was set should compare against that value, and the same holds
  /// for ReviewDate, ClosedDate, CancelDate and last_modified.
  /// </summary>
  private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
  private string _status = string.Empty;
  private string _logRemark = string.Empty;
  private string _userId = string.Empty;
  private string _targetId = string.Empty;
  private string _caseNumber = string.Empty;
  private string _itemId = string.Empty;
  private string _cardNumber = string.Empty;
  /// <summary>
  /// Quantity and Age start at DefaultValue.DefaultValueForInt, so a check for an unset value
  /// should compare against that constant rather than assume 0.
  /// </summary>
  private int _quantity = DefaultValue.DefaultValueForInt;
  private int _age = DefaultValue.DefaultValueForInt;
  private string _ageText = string.Empty;
  private string _usedPerson = string.Empty;
  /// <summary>
  /// DaySum and SubmitAmount are decimal, which keeps decimal fractions such as 0.1 exact where a
  /// double would round them.
  /// </summary>
  private decimal _daySum = DefaultValue.DefaultValueForDecimal;
  private decimal _submitAmount = DefaultValue.DefaultValueForDecimal;
  private string _submitVoucher = string.Empty;
  /// <summary>
  /// SmsNoticeSent and SmsNoticeWarned are separate flags, and setting one does not change the
  /// other.
  /// </summary>
  private bool _smsNoticeSent = false;
  private bool _smsNoticeWarned = false;
  private DateTime _reviewDate = DefaultValue.DefaultValueForNullDate;
  private string _reviewStaff = string.Empty;
  private string _reviewReasonId = string.Empty;
  private string _reviewReason = string.Empty;
  private bool _closed = false;
  private DateTime _closedDate = DefaultValue.DefaultValueForNullDate;
  private string _closedReason = string.Empty;
  private string _closedUnit = string.Empty;
  private string _closedStaff = string.Empty;
  private bool _cancelled = false;
  private DateTime _cancelDate = DefaultValue.DefaultValueForNullDate;
  private string _cancelReason = string.Empty;
  /// <summary>
  /// State is a byte, so it holds only 0 to 255. An int assigned to it needs an explicit cast, and
  /// an unchecked cast of 256 stores 0.
  /// </summary>
  private byte _state = DefaultValue.DefaultValueForByte;
  private string _unitId = string.Empty;
  private string _periodId = string.Empty;
  private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
  private bool _reviewed = false;
  private bool _verified = false;

  /// <summary>
  /// The parameterless constructor adds nothing beyond the field initializers above, and callers
  /// fill the record through the property setters afterwards.
  /// </summary>
  public OperationLogRecord() { }

        [System.Runtime.Serialization.DataMember]
        public string LogId
        {
            set { _logId = value;}
            get {return _logId;}
        }
        [System.Runtime.Serialization.DataMember]
        public string OperatorId
        {
            set { _operatorId = value;}
            get {return _operatorId;}
        }
        [System.Runtime.Serialization.DataMember]
        public string OperatorName
        {
            set { _operatorName = value;}
            get {return _operatorName;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime LogDate
        {
            set { _logDate = value;}
            get {return _logDate;}
        }
        /// <summary>
        /// This property and last_modified differ in casing from the rest. Because DataMember takes
        /// the property name, renaming either one changes the serialized element name and every
        /// member reference in other code.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string status
        {
            set { _status = value;}
            get {return _status;}
        }
        [System.Runtime.Serialization.DataMember]
        public string LogRemark
        {
            set { _logRemark = value;}
            get {return _logRemark;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UserId
        {
            set { _userId = value;}
            get {return _userId;}
        }
        [System.Runtime.Serialization.DataMember]
        public string TargetId
        {
            set { _targetId = value;}
            get {return _targetId;}
        }
        [System.Runtime.Serialization.DataMember]
        public string CaseNumber
        {
            set { _caseNumber = value;}
            get {return _caseNumber;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ItemId
        {
            set { _itemId = value;}
            get {return _itemId;}
        }
        [System.Runtime.Serialization.DataMember]
        public string CardNumber
        {
            set { _cardNumber = value;}
            get {return _cardNumber;}
        }
        [System.Runtime.Serialization.DataMember]
        public int Quantity
        {
            set { _quantity = value;}
            get {return _quantity;}
        }
        [System.Runtime.Serialization.DataMember]
        public int Age
        {
            set { _age = value;}
            get {return _age;}
        }
        [System.Runtime.Serialization.DataMember]
        public string AgeText
        {
            set { _ageText = value;}
            get {return _ageText;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UsedPerson
        {
            set { _usedPerson = value;}
            get {return _usedPerson;}
        }
        [System.Runtime.Serialization.DataMember]
        public decimal DaySum
        {
            set { _daySum = value;}
            get {return _daySum;}
        }
        [System.Runtime.Serialization.DataMember]
        public decimal SubmitAmount
        {
            set { _submitAmount = value;}
            get {return _submitAmount;}
        }
        [System.Runtime.Serialization.DataMember]
        public string SubmitVoucher
        {
            set { _submitVoucher = value;}
            get {return _submitVoucher;}
        }
        [System.Runtime.Serialization.DataMember]
        public bool SmsNoticeSent
        {
            set { _smsNoticeSent = value;}
            get {return _smsNoticeSent;}
        }
        [System.Runtime.Serialization.DataMember]
        public bool SmsNoticeWarned
        {
            set { _smsNoticeWarned = value;}
            get {return _smsNoticeWarned;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime ReviewDate
        {
            set { _reviewDate = value;}
            get {return _reviewDate;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ReviewStaff
        {
            set { _reviewStaff = value;}
            get {return _reviewStaff;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ReviewReasonId
        {
            set { _reviewReasonId = value;}
            get {return _reviewReasonId;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ReviewReason
        {
            set { _reviewReason = value;}
            get {return _reviewReason;}
        }
        /// <summary>
        /// Closed is stored apart from ClosedDate, ClosedReason, ClosedUnit and ClosedStaff.
        /// Setting it to true leaves those at their initial values until a caller sets them as
        /// well.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool Closed
        {
            set { _closed = value;}
            get {return _closed;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime ClosedDate
        {
            set { _closedDate = value;}
            get {return _closedDate;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ClosedReason
        {
            set { _closedReason = value;}
            get {return _closedReason;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ClosedUnit
        {
            set { _closedUnit = value;}
            get {return _closedUnit;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ClosedStaff
        {
            set { _closedStaff = value;}
            get {return _closedStaff;}
        }
        /// <summary>
        /// As with Closed, setting Cancelled does not fill CancelDate or CancelReason. A record can
        /// also have Closed and Cancelled both true, since nothing here rules out one when the
        /// other is set.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool Cancelled
        {
            set { _cancelled = value;}
            get {return _cancelled;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime CancelDate
        {
            set { _cancelDate = value;}
            get {return _cancelDate;}
        }
        [System.Runtime.Serialization.DataMember]
        public string CancelReason
        {
            set { _cancelReason = value;}
            get {return _cancelReason;}
        }
        [System.Runtime.Serialization.DataMember]
        public byte State
        {
            set { _state = value;}
            get {return _state;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            set { _unitId = value;}
            get {return _unitId;}
        }
        [System.Runtime.Serialization.DataMember]
        public string PeriodId
        {
            set { _periodId = value;}
            get {return _periodId;}
        }
        /// <summary>
        /// No setter in this class updates last_modified, so changing another property leaves it at
        /// its old value unless the caller sets it too.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value;}
            get {return _last_modified;}
        }
        /// <summary>
        /// Reviewed and Verified are held apart from ReviewDate, ReviewStaff, ReviewReasonId and
        /// ReviewReason, so a true Reviewed does not mean those fields are set.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool Reviewed
        {
            set { _reviewed = value;}
            get {return _reviewed;}
        }
        [System.Runtime.Serialization.DataMember]
        public bool Verified
        {
            set { _verified = value;}
            get {return _verified;}
        }

    } // end class

} // end namespace.
