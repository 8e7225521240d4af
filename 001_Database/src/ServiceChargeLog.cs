/*
 * Holds one service charge record as a data contract. Each private field has a default, and one
 * public DataMember property reads and writes it unchanged, so the class performs no validation or
 * calculation. It keeps the same first seven and final three members as the other log classes. It
 * adds AppointmentDate after last_modified, and that position has no effect on the serialized
 * form.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract takes its name from the class and the CLR namespace Database, so renaming or
    /// moving the class changes the contract.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class ServiceChargeLog
    {
        /// <summary>
        /// These defaults apply only when the object is created with new. DataContractSerializer
        /// skips initialisers, so absent members deserialize as null, false, zero or
        /// DateTime.MinValue.
        /// </summary>
        private string _recordId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _recordRemark = string.Empty;
        private string _userId = string.Empty;
        private string _eventId = string.Empty;
        private string _reportName = string.Empty;
        private string _dybid = string.Empty;
        private DateTime _chargeDate = DefaultValue.DefaultValueForNullDate;
        private string _chargeMethod = string.Empty;
        private string _chargeNote = string.Empty;
        private string _chargeReason = string.Empty;
        private string _chargeReasonId = string.Empty;
        private string _chargedBy = string.Empty;
        private string _sfysid = string.Empty;
        private bool _receiptRequested = false;
        private string _remarkNote = string.Empty;
        private string _unitId = string.Empty;
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
       

        /// <summary>
        /// Property names are the exact, case-sensitive wire names, so status, dybid and sfysid
        /// stay lower case. Because no DataMember sets Order, members are written alphabetically,
        /// and declaring a new property at the end does not make it last on the wire.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string RecordId
        {
            get{return _recordId;}
            set {_recordId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string OperatorId
        {
            get{return _operatorId;}
            set {_operatorId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string OperatorName
        {
            get{return _operatorName;}
            set {_operatorName = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime RecordDate
        {
            get{return _recordDate;}
            set {_recordDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string status
        {
            get{return _status;}
            set {_status = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RecordRemark
        {
            get{return _recordRemark;}
            set {_recordRemark = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UserId
        {
            get{return _userId;}
            set {_userId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string EventId
        {
            get{return _eventId;}
            set {_eventId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ReportName
        {
            get{return _reportName;}
            set {_reportName = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string dybid
        {
            get{return _dybid;}
            set {_dybid = value;}
        }
        /// <summary>
        /// ChargeDate is independent of RecordDate and AppointmentDate. Nothing copies one into
        /// another or checks their order.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime ChargeDate
        {
            get{return _chargeDate;}
            set {_chargeDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ChargeMethod
        {
            get{return _chargeMethod;}
            set {_chargeMethod = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ChargeNote
        {
            get{return _chargeNote;}
            set {_chargeNote = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ChargeReason
        {
            get{return _chargeReason;}
            set {_chargeReason = value;}
        }
        /// <summary>
        /// ChargeReasonId and ChargeReason are stored separately, so changing the id does not
        /// update the text.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ChargeReasonId
        {
            get{return _chargeReasonId;}
            set {_chargeReasonId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ChargedBy
        {
            get{return _chargedBy;}
            set {_chargedBy = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string sfysid
        {
            get{return _sfysid;}
            set {_sfysid = value;}
        }
        /// <summary>
        /// ReceiptRequested defaults to false for new objects, and is also false when the member is
        /// missing from deserialized data.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool ReceiptRequested
        {
            get{return _receiptRequested;}
            set {_receiptRequested = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RemarkNote
        {
            get{return _remarkNote;}
            set {_remarkNote = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            get{return _unitId;}
            set {_unitId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public byte State
        {
            get{return _state;}
            set {_state = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            get{return _last_modified;}
            set {_last_modified = value;}
        }
        /// <summary>
        /// AppointmentDate starts at DefaultValue.DefaultValueForNullDate like the other dates.
        /// Because members are written alphabetically, it is serialized near the front, not last.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime AppointmentDate
        {
            get{return _appointmentDate;}
            set {_appointmentDate = value;}
        }
    }
}
