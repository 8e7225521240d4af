/*
 * Carries one postal/service record as a serializable data contract. It holds who, what and how
 * many, then the print, receipt and execution-confirmation details, each in a private field behind
 * a plain get/set [DataMember] property. The properties are independent. Setting a flag such as
 * IsPrinted or IsExecutionConfirmed fills none of the related name, ID or time fields. Every
 * setter stores its input unchanged, null included. Defaults come from string.Empty, false and the
 * eroStandComm DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using System.Data.SqlClient;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// No member sets Order or Name, so members are serialized alphabetically by ordinal
    /// comparison. The lowercase fhrid, hdrid, last_modified, lrrid and process therefore follow
    /// every capitalized name. Renaming a property renames its element.
    /// </summary>
    [DataContract]
    public class PostalRecord
    {
        /// <summary>
        /// DataContractSerializer skips this constructor and the initializers, so absent members
        /// deserialize as null, 0, false or DateTime.MinValue.
        /// </summary>
        public PostalRecord()
        { }

        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {	
            get{ return _userId;}
            set{ _userId = value;}
        }

        private string _eventId = string.Empty;
        [DataMember]
        public string EventId
        {	
            get{ return _eventId;}
            set{ _eventId = value;}
        }

        private string _batchId = string.Empty;
        [DataMember]
        public string BatchId
        {	
            get{ return _batchId;}
            set{ _batchId = value;}
        }

        private string _serviceId = string.Empty;
        [DataMember]
        public string ServiceId
        {	
            get{ return _serviceId;}
            set{ _serviceId = value;}
        }

        private string _serviceName = string.Empty;
        [DataMember]
        public string ServiceName
        {	
            get{ return _serviceName;}
            set{ _serviceName = value;}
        }

        private string _serviceCategory = string.Empty;
        [DataMember]
        public string ServiceCategory
        {	
            get{ return _serviceCategory;}
            set{ _serviceCategory = value;}
        }

        private string _serviceCode = string.Empty;
        [DataMember]
        public string ServiceCode
        {	
            get{ return _serviceCode;}
            set{ _serviceCode = value;}
        }

        /// <summary>
        /// 数量
        ///</summary>
        private int _quantity = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 数量

        ///</summary>
        [DataMember]
        public int Quantity
        {	
            // Quantity accepts any int, including zero and negatives, with no bound check here.
            get{ return _quantity;}
            set{ _quantity = value;}
        }

        /// <summary>
        /// IsFree is unrelated to Quantity in code. Marking a record free leaves Quantity as it
        /// was.
        /// </summary>
        private bool _isFree = false;
        [DataMember]
        public bool IsFree
        {	
            get{ return _isFree;}
            set{ _isFree = value;}
        }

        private string _process = string.Empty;
        [DataMember]
        public string process
        {	
            get{ return _process;}
            set{ _process = value;}
        }

        /// <summary>
        /// DateTime cannot be null, so an unset time holds the DefaultValueForNullDate constant.
        /// Code that must tell whether a time was assigned has to compare against that constant.
        /// </summary>
        private DateTime _serviceExecutionTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ServiceExecutionTime
        {	
            get{ return _serviceExecutionTime;}
            set{ _serviceExecutionTime = value;}
        }

        /// <summary>
        /// No uniqueness or ordering check is done, so two records can carry the same SequenceNo.
        /// </summary>
        private int _sequenceNo = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SequenceNo
        {	
            get{ return _sequenceNo;}
            set{ _sequenceNo = value;}
        }

        /// <summary>
        /// 添加使用人名称
        ///</summary>
        private string _entryPerson = string.Empty;
        /// <summary>
        /// 添加使用人名称

        ///</summary>
        [DataMember]
        public string EntryPerson
        {	
            get{ return _entryPerson;}
            set{ _entryPerson = value;}
        }

        /// <summary>
        /// lrrid is stored apart from EntryPerson, with no lookup between the two.
        /// </summary>
        private string _lrrid = string.Empty;
        [DataMember]
        public string lrrid
        {	
            get{ return _lrrid;}
            set{ _lrrid = value;}
        }

        /// <summary>
        /// 记录添加日期
        ///</summary>
        private DateTime _entryTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 记录添加日期

        ///</summary>
        [DataMember]
        public DateTime EntryTime
        {	
            get{ return _entryTime;}
            set{ _entryTime = value;}
        }

        /// <summary>
        /// 服务点所属单位ID
        ///</summary>
        private string _unitId = string.Empty;
        /// <summary>
        /// 服务点所属单位ID

        ///</summary>
        [DataMember]
        public string UnitId
        {	
            get{ return _unitId;}
            set{ _unitId = value;}
        }

        /// <summary>
        /// IsPrinted is not tied to PrintTime or PrinterName. Setting it true fills neither.
        /// </summary>
        private bool _isPrinted = false;
        [DataMember]
        public bool IsPrinted
        {	
            get{ return _isPrinted;}
            set{ _isPrinted = value;}
        }

        /// <summary>
        /// PrintTime is text, unlike the DateTime times in this class, so nothing parses or
        /// validates it. Sorting by it compares strings ordinally, which puts "9:05" after "10:00".
        /// </summary>
        private string _printTime = string.Empty;
        [DataMember]
        public string PrintTime
        {	
            get{ return _printTime;}
            set{ _printTime = value;}
        }

        private string _printerName = string.Empty;
        [DataMember]
        public string PrinterName
        {	
            get{ return _printerName;}
            set{ _printerName = value;}
        }

        /// <summary>
        /// 回单时间
        ///</summary>
        private DateTime _receiptTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 回单时间

        ///</summary>
        [DataMember]
        public DateTime ReceiptTime
        {	
            get{ return _receiptTime;}
            set{ _receiptTime = value;}
        }

        /// <summary>
        /// Receiver, hdrid, Returner and fhrid are four independent strings. None is derived from
        /// or checked against another.
        /// </summary>
        private string _receiver = string.Empty;
        [DataMember]
        public string Receiver
        {	
            get{ return _receiver;}
            set{ _receiver = value;}
        }

        private string _hdrid = string.Empty;
        [DataMember]
        public string hdrid
        {	
            get{ return _hdrid;}
            set{ _hdrid = value;}
        }

        private string _returner = string.Empty;
        [DataMember]
        public string Returner
        {	
            get{ return _returner;}
            set{ _returner = value;}
        }

        private string _fhrid = string.Empty;
        [DataMember]
        public string fhrid
        {	
            get{ return _fhrid;}
            set{ _fhrid = value;}
        }

        /// <summary>
        /// Like IsPrinted, this flag does not set ConfirmerName, ConfirmerId or ConfirmTime. Each
        /// must be assigned separately.
        /// </summary>
        private bool _isExecutionConfirmed = false;
        [DataMember]
        public bool IsExecutionConfirmed
        {	
            get{ return _isExecutionConfirmed;}
            set{ _isExecutionConfirmed = value;}
        }

        private string _confirmerName = string.Empty;
        [DataMember]
        public string ConfirmerName
        {	
            get{ return _confirmerName;}
            set{ _confirmerName = value;}
        }

        private string _confirmerId = string.Empty;
        [DataMember]
        public string ConfirmerId
        {	
            get{ return _confirmerId;}
            set{ _confirmerId = value;}
        }

        private DateTime _confirmTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ConfirmTime
        {	
            get{ return _confirmTime;}
            set{ _confirmTime = value;}
        }

        /// <summary>
        /// State is a raw byte that nothing here interprets. Values must fit 0–255 before
        /// assignment.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {	
            get{ return _state;}
            set{ _state = value;}
        }

        /// <summary>
        /// No setter updates last_modified. It changes only when assigned directly.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {	
            get{ return _last_modified;}
            set{ _last_modified = value;}
        }

    }
}
