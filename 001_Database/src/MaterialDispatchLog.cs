/*
 * Holds one dispatch log record as a plain data-contract object. Each value sits in a private
 * field with an initializer and is exposed through a get/set property marked [DataMember], so
 * DataContractSerializer carries every property and nothing else. No property validates, converts
 * or links to another, so any combination of values can be stored and sent, including null
 * strings.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
    [DataContract()]
    public class MaterialDispatchLog {
        /// <summary>
        /// Only an instance built through this constructor starts with empty strings and the
        /// DefaultValue dates and byte. DataContractSerializer runs neither constructors nor field
        /// initializers when it reads an object, so a member absent from incoming data comes back
        /// as null, DateTime.MinValue or zero instead.
        /// </summary>
        public MaterialDispatchLog(){
        }
        string _logId = string.Empty;
        [DataMember()]
        public string LogId{
            get { return _logId; }
            set {  _logId=value; }
        }

        string _operatorId = string.Empty;
        [DataMember()]
        public string OperatorId{
            get { return _operatorId; }
            set {  _operatorId=value; }
        }

        string _operatorName = string.Empty;
        [DataMember()]
        public string OperatorName{
            get { return _operatorName; }
            set {  _operatorName=value; }
        }

        /// <summary>
        /// An unset date holds DefaultValue.DefaultValueForNullDate rather than a literal, so a
        /// test for "no date" must compare against that same constant.
        /// </summary>
        DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime LogDate{
            get { return _logDate; }
            set {  _logDate=value; }
        }

        string _status = string.Empty;
        /// <summary>
        /// The [DataMember] gives no Name, so the serialized element is spelled exactly "status"
        /// with a lowercase s. Renaming the property changes the contract that the receiving side
        /// sees.
        /// </summary>
        [DataMember()]
        public string status{
            get { return _status; }
            set {  _status=value; }
        }

        string _logRemark = string.Empty;
        [DataMember()]
        public string LogRemark{
            get { return _logRemark; }
            set {  _logRemark=value; }
        }

        string _userId = string.Empty;
        [DataMember()]
        public string UserId{
            get { return _userId; }
            set {  _userId=value; }
        }

        string _receiptId = string.Empty;
        [DataMember()]
        public string ReceiptId{
            get { return _receiptId; }
            set {  _receiptId=value; }
        }

        string _dispatchId = string.Empty;
        [DataMember()]
        public string DispatchId{
            get { return _dispatchId; }
            set {  _dispatchId=value; }
        }

        string _receiptMethod = string.Empty;
        [DataMember()]
        public string ReceiptMethod{
            get { return _receiptMethod; }
            set {  _receiptMethod=value; }
        }

        string _sfrid = string.Empty;
        [DataMember()]
        public string sfrid{
            get { return _sfrid; }
            set {  _sfrid=value; }
        }

        string _receiverName = string.Empty;
        [DataMember()]
        public string ReceiverName{
            get { return _receiverName; }
            set {  _receiverName=value; }
        }

        DateTime _receiptDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime ReceiptDate{
            get { return _receiptDate; }
            set {  _receiptDate=value; }
        }

        string _receiptNote = string.Empty;
        [DataMember()]
        public string ReceiptNote{
            get { return _receiptNote; }
            set {  _receiptNote=value; }
        }

        string _unitId = string.Empty;
        [DataMember()]
        public string UnitId{
            get { return _unitId; }
            set {  _unitId=value; }
        }

        /// <summary>
        /// State is a byte, so its values run from 0 to 255 and an int must be cast when assigned.
        /// </summary>
        byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()]
        public byte State{
            get { return _state; }
            set {  _state=value; }
        }

        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime last_modified{
            get { return _last_modified; }
            set {  _last_modified=value; }
        }

    }
}
