/*
 * Defines five plain data-contract records for clinical log entries: a medical-order log, a
 * prescription header with its drug lines, and a lab-test header with its result lines. Each class
 * is only private fields behind public get/set properties. There is no logic, validation, shared
 * state or required call order, so an instance can be filled in any sequence. The classes hold no
 * references to one another. Header and line records relate only through equal string values in
 * keys such as OrderId, VisitId, PrescriptionId and TestId, and nothing here checks them. Only the
 * properties marked as data members are serialized.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 医嘱临床用
    /// </summary>
    #region MedicalOrderLog
    /// <summary>
    /// MedicalOrderLog,主表
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class MedicalOrderLog
    {
        /// <summary>
        /// The constructor is empty, so all starting values come from the field initializers. These
        /// run for instances created with new. DataContractSerializer builds objects without
        /// calling constructors or initializers, so a member absent from the incoming payload stays
        /// at default(T), not at the values shown here: null for strings, DateTime.MinValue for
        /// dates, 0 for numbers and false for bools.
        /// </summary>
        public MedicalOrderLog()
        {

        }

        /// <summary>
        /// LogId, OperatorId, OperatorName, LogDate, status, LogRemark and UserId open all five
        /// classes with the same names and types. Code handling this shared header can therefore
        /// read them alike, though no base class or interface ties them together.
        /// </summary>
        string _logId = string.Empty;
        /// <summary>
        /// The attribute sits on the property, not the field, so the contract member is named
        /// LogId; renaming the property changes the serialized name and stops it matching data
        /// written under the old name.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }


        string _operatorId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }


        string _operatorName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }


        /// <summary>
        /// A DateTime cannot be null, so an unset date holds the DefaultValue constant instead. To
        /// tell whether LogDate was ever assigned on a newly constructed object, compare it with
        /// DefaultValue.DefaultValueForNullDate rather than with default(DateTime).
        /// </summary>
        DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }


        /// <summary>
        /// The lowercase property name is the contract member name exactly as written; XML names
        /// are case-sensitive, so renaming it to Status would stop it pairing with existing data
        /// that uses status.
        /// </summary>
        string _status = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            // The setter stores whatever it is given, including null, so the string.Empty start
            // value no longer holds once a caller has assigned.
            get { return _status; }
            set { _status = value; }
        }


        string _logRemark = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }

        string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        string _eventId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }

        string _visitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string VisitId
        {
            get { return _visitId; }
            set { _visitId = value; }
        }

        /// <summary>
        /// OrderId, like VisitId and EventId, is a plain string key; linking this entry to other
        /// records depends on callers storing matching text, and nothing here checks its format or
        /// existence.
        /// </summary>
        string _orderId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OrderId
        {
            get { return _orderId; }
            set { _orderId = value; }
        }

        string _orderName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OrderName
        {
            get { return _orderName; }
            set { _orderName = value; }
        }

        string _orderCategory = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OrderCategory
        {
            get { return _orderCategory; }
            set { _orderCategory = value; }
        }

        string _orderNumber = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OrderNumber
        {
            get { return _orderNumber; }
            set { _orderNumber = value; }
        }

        /// <summary>
        /// Quantity is held as an int, unlike DrugQuantity in PrescriptionItemLog, which is text.
        /// Its start value comes from DefaultValue.DefaultValueForInt, so an assigned value equal
        /// to that constant cannot be told apart from an unassigned one.
        /// </summary>
        int _quantity = DefaultValue.DefaultValueForInt;
        [System.Runtime.Serialization.DataMember()]
        public int Quantity
        {
            get { return _quantity; }
            set { _quantity = value; }
        }
        /// <summary>
        /// IsFree starts false; because DataMember leaves EmitDefaultValue on, false is still
        /// written out, so a reader sees the same output for an explicit false and a never-set
        /// flag.
        /// </summary>
        bool _isFree = false;
        [System.Runtime.Serialization.DataMember()]
        public bool IsFree
        {
            get { return _isFree; }
            set { _isFree = value; }
        }

        /// <summary>
        /// process keeps its lowercase member name; as with status, the exact spelling is part of
        /// the contract.
        /// </summary>
        string _process = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string process
        {
            get { return _process; }
            set { _process = value; }
        }

        /// <summary>
        /// OrderExecutedTime, OrderReceivedTime, EnteredTime and ConfirmedTime each keep their own
        /// value. The class does not check their order, so a received time later than the executed
        /// time is stored as given.
        /// </summary>
        DateTime _orderExecutedTime = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime OrderExecutedTime
        {
            get { return _orderExecutedTime; }
            set { _orderExecutedTime = value; }
        }



        /// <summary>
        /// SequenceNo is an int with no bounds applied by the setter; negative or duplicate values
        /// are stored unchanged.
        /// </summary>
        int _sequenceNo = DefaultValue.DefaultValueForInt;
        [System.Runtime.Serialization.DataMember()]
        public int SequenceNo
        {
            get { return _sequenceNo; }
            set { _sequenceNo = value; }
        }



        string _enteredBy = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string EnteredBy
        {
            get { return _enteredBy; }
            set { _enteredBy = value; }
        }

        /// <summary>
        /// lrrid is carried as an opaque string beside EnteredBy; the class does not relate the two
        /// values.
        /// </summary>
        string _lrrid = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string lrrid
        {
            get { return _lrrid; }
            set { _lrrid = value; }
        }

        DateTime _enteredTime = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime EnteredTime
        {
            get { return _enteredTime; }
            set { _enteredTime = value; }
        }

        string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// IsPrinted, PrintTime and PrintedBy are set independently. Marking IsPrinted true leaves
        /// PrintTime and PrintedBy as they were, so readers should not assume the others are
        /// filled.
        /// </summary>
        bool _isPrinted = false;
        [System.Runtime.Serialization.DataMember()]
        public bool IsPrinted
        {
            get { return _isPrinted; }
            set { _isPrinted = value; }
        }

        /// <summary>
        /// PrintTime is a string while the other times in this class are DateTime, so it is never
        /// parsed here. Its format is whatever the caller stores, and it starts as string.Empty
        /// rather than the date constant.
        /// </summary>
        string _printTime = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string PrintTime
        {
            get { return _printTime; }
            set { _printTime = value; }
        }

        string _printedBy = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string PrintedBy
        {
            get { return _printedBy; }
            set { _printedBy = value; }
        }

        DateTime _orderReceivedTime = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime OrderReceivedTime
        {
            get { return _orderReceivedTime; }
            set { _orderReceivedTime = value; }
        }

        string _receivedBy = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ReceivedBy
        {
            get { return _receivedBy; }
            set { _receivedBy = value; }
        }

        /// <summary>
        /// hdrid and fhrid are opaque strings stored beside ReceivedBy and ReturnedBy; nothing here
        /// derives or checks them.
        /// </summary>
        string _hdrid = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string hdrid
        {
            get { return _hdrid; }
            set { _hdrid = value; }
        }

        string _returnedBy = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ReturnedBy
        {
            get { return _returnedBy; }
            set { _returnedBy = value; }
        }

        string _fhrid = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string fhrid
        {
            get { return _fhrid; }
            set { _fhrid = value; }
        }

        /// <summary>
        /// IsExecutionConfirmed is independent of ConfirmedBy, ConfirmedById and ConfirmedTime. A
        /// true flag with an empty ConfirmedById, or with ConfirmedTime still at the date constant,
        /// is accepted as is.
        /// </summary>
        bool _isExecutionConfirmed = false;
        [System.Runtime.Serialization.DataMember()]
        public bool IsExecutionConfirmed
        {
            get { return _isExecutionConfirmed; }
            set { _isExecutionConfirmed = value; }
        }

        string _confirmedBy = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ConfirmedBy
        {
            get { return _confirmedBy; }
            set { _confirmedBy = value; }
        }

        string _confirmedById = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ConfirmedById
        {
            get { return _confirmedById; }
            set { _confirmedById = value; }
        }

        DateTime _confirmedTime = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime ConfirmedTime
        {
            get { return _confirmedTime; }
            set { _confirmedTime = value; }
        }

        /// <summary>
        /// State is a byte, so it holds 0 to 255. Assigning from an int needs a cast: an
        /// out-of-range value wraps in an unchecked context (300 becomes 44) and throws
        /// OverflowException in a checked one.
        /// </summary>
        byte _state = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember()]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }

        /// <summary>
        /// last_modified is not touched by any other setter, so it changes only when a caller
        /// assigns it; editing other properties does not refresh it.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }
	#endregion

    /// <summary>医嘱临床用
    /// </summary>
    #region PrescriptionOrderLog
    /// <summary>
    /// PrescriptionOrderLog,主表
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class PrescriptionOrderLog
    {
        /// <summary>
        /// As in MedicalOrderLog, the empty constructor relies on field initializers, and
        /// deserialization through DataContractSerializer does not run them.
        /// </summary>
        public PrescriptionOrderLog()
        {

        }

        /// <summary>
        /// Like LabTestOrderLog, this header has no EventId, while MedicalOrderLog and the two line
        /// classes do. Code that reads EventId across all log types must handle the two header
        /// classes separately.
        /// </summary>
        string _logId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }


        string _operatorId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }


        string _operatorName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }


        DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }


        string _status = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }


        string _logRemark = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }

        string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        /// <summary>
        /// PrescriptionId is also a member of PrescriptionItemLog. Drug lines belong to this header
        /// only by carrying the same string, so changing it on one side leaves the other unchanged.
        /// </summary>
        string _prescriptionId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string PrescriptionId
        {
            get { return _prescriptionId; }
            set { _prescriptionId = value; }
        }

        string _visitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string VisitId
        {
            get { return _visitId; }
            set { _visitId = value; }
        }

        string _orderId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OrderId
        {
            get { return _orderId; }
            set { _orderId = value; }
        }

        string _prescriptionNumber = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string PrescriptionNumber
        {
            get { return _prescriptionNumber; }
            set { _prescriptionNumber = value; }
        }

        /// <summary>
        /// DeptId and DeptName are stored separately, so no name is looked up from the id here; the
        /// two can disagree if callers set only one.
        /// </summary>
        string _deptId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string DeptId
        {
            get { return _deptId; }
            set { _deptId = value; }
        }

        string _deptName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string DeptName
        {
            get { return _deptName; }
            set { _deptName = value; }
        }

        /// <summary>
        /// PrescribedTime starts at the DefaultValue date constant; on a constructed object,
        /// compare against that constant to see whether it has been set.
        /// </summary>
        DateTime _prescribedTime = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime PrescribedTime
        {
            get { return _prescribedTime; }
            set { _prescribedTime = value; }
        }

        /// <summary>
        /// cfysid, fyysid and shysid are opaque strings kept beside Prescriber,
        /// DispensingPharmacist and ReviewDoctor respectively; each pair is set independently and
        /// never cross-checked.
        /// </summary>
        string _cfysid = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string cfysid
        {
            get { return _cfysid; }
            set { _cfysid = value; }
        }

        string _prescriber = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string Prescriber
        {
            get { return _prescriber; }
            set { _prescriber = value; }
        }

        /// <summary>
        /// ChiefComplaint, Diagnosis and Notes are free text; the setters apply no length limit or
        /// format.
        /// </summary>
        string _chiefComplaint = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ChiefComplaint
        {
            get { return _chiefComplaint; }
            set { _chiefComplaint = value; }
        }

        string _diagnosis = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string Diagnosis
        {
            get { return _diagnosis; }
            set { _diagnosis = value; }
        }

        string _dispensingPharmacist = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string DispensingPharmacist
        {
            get { return _dispensingPharmacist; }
            set { _dispensingPharmacist = value; }
        }

        string _fyysid = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string fyysid
        {
            get { return _fyysid; }
            set { _fyysid = value; }
        }

        string _reviewDoctor = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ReviewDoctor
        {
            get { return _reviewDoctor; }
            set { _reviewDoctor = value; }
        }

        string _shysid = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string shysid
        {
            get { return _shysid; }
            set { _shysid = value; }
        }

        string _notes = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string Notes
        {
            get { return _notes; }
            set { _notes = value; }
        }

        string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// As in the other classes, State is a byte from 0 to 255, and last_modified below changes
        /// only by explicit assignment.
        /// </summary>
        byte _state = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember()]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }

        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }
    #endregion

    /// <summary>
	/// PrescriptionItemLog,明细表
	/// 医嘱临床用
	/// </summary>
	#region PrescriptionItemLog
	/// <summary>
	/// PrescriptionItemLog,明细表
	/// </summary>
	[System.Runtime.Serialization.DataContract()]
    public class PrescriptionItemLog
    {
		/// <summary>
		/// Each line record is created on its own and is never added to a collection on a header
		/// object, because the header class holds none.
		/// </summary>
		public PrescriptionItemLog()
		{
			
		}
		
		string _logId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }


        string _operatorId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        

        string _operatorName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }
        

        DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }
        

        string _status = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        

        string _logRemark = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }
        
        string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        
        /// <summary>
        /// EventId appears on this line record although PrescriptionOrderLog has none, so its value
        /// cannot come from the header object.
        /// </summary>
        string _eventId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }
        
        string _prescriptionId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string PrescriptionId
        {
            get { return _prescriptionId; }
            set { _prescriptionId = value; }
        }
        
        string _visitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string VisitId
        {
            get { return _visitId; }
            set { _visitId = value; }
        }
        
        /// <summary>
        /// VisitId and OrderId repeat values that also appear on PrescriptionOrderLog. Nothing
        /// keeps the copies in step, so a line can carry a VisitId different from its header's.
        /// </summary>
        string _orderId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OrderId
        {
            get { return _orderId; }
            set { _orderId = value; }
        }
        
        /// <summary>
        /// DrugName, DrugType, DrugSpec and DosageForm are plain text; no lookup into any drug list
        /// happens here.
        /// </summary>
        string _drugName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string DrugName
        {
            get { return _drugName; }
            set { _drugName = value; }
        }
        
        string _drugType = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string DrugType
        {
            get { return _drugType; }
            set { _drugType = value; }
        }
        
        string _drugSpec = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string DrugSpec
        {
            get { return _drugSpec; }
            set { _drugSpec = value; }
        }
        
        string _dosageForm = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string DosageForm
        {
            get { return _dosageForm; }
            set { _dosageForm = value; }
        }
        
        /// <summary>
        /// DrugQuantity is a string, so quantities such as "2" or "0.5" are stored as text. Summing
        /// or comparing them needs parsing by the caller, which must also handle empty or
        /// non-numeric values. The unit lives in DrugQuantityUnit, so "0.5" with "g" is two
        /// separate fields.
        /// </summary>
        string _drugQuantity = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string DrugQuantity
        {
            get { return _drugQuantity; }
            set { _drugQuantity = value; }
        }
        
        string _drugQuantityUnit = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string DrugQuantityUnit
        {
            get { return _drugQuantityUnit; }
            set { _drugQuantityUnit = value; }
        }
        
        /// <summary>
        /// MedicationReason and Notes are free text with no format rules applied.
        /// </summary>
        string _medicationReason = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string MedicationReason
        {
            get { return _medicationReason; }
            set { _medicationReason = value; }
        }
        
        string _notes = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string Notes
        {
            get { return _notes; }
            set { _notes = value; }
        }
        
        string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        
        /// <summary>
        /// State and last_modified behave as in MedicalOrderLog: a byte from 0 to 255 and a
        /// timestamp set only by callers.
        /// </summary>
        byte _state = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember()]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    
    }
	#endregion

	
/// <summary>
	/// 检查检验主表
	/// 医嘱临床用
	/// </summary>
	#region LabTestOrderLog
	/// <summary>
	/// LabTestOrderLog,主表
	/// </summary>
	[System.Runtime.Serialization.DataContract()]
    public class LabTestOrderLog
    {
		/// <summary>
		/// The constructor is empty, so all starting values come from the field initializers below.
		/// </summary>
		public LabTestOrderLog()
		{
			
		}
		
		/// <summary>
		/// Carries the shared header fields but, like PrescriptionOrderLog, has no EventId.
		/// </summary>
		string _logId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }


        string _operatorId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        

        string _operatorName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }
        

        DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }
        

        string _status = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        

        string _logRemark = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }
        
        string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        
        /// <summary>
        /// TestId is also a member of LabTestItemLog; result lines belong to this test only by
        /// holding the same string.
        /// </summary>
        string _testId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string TestId
        {
            get { return _testId; }
            set { _testId = value; }
        }
        
        string _orderId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OrderId
        {
            get { return _orderId; }
            set { _orderId = value; }
        }
        
        string _visitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string VisitId
        {
            get { return _visitId; }
            set { _visitId = value; }
        }
        
        /// <summary>
        /// zxysid and shysid are opaque strings stored beside Executor and Reviewer. shysid has the
        /// same name as the member in PrescriptionOrderLog, but each class keeps its own value.
        /// </summary>
        string _zxysid = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string zxysid
        {
            get { return _zxysid; }
            set { _zxysid = value; }
        }
        
        string _executor = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string Executor
        {
            get { return _executor; }
            set { _executor = value; }
        }
        
        /// <summary>
        /// ExecutedTime and ReviewTime start at the DefaultValue date constant and are not checked
        /// against each other, so a review time earlier than the execution time is accepted.
        /// </summary>
        DateTime _executedTime = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime ExecutedTime
        {
            get { return _executedTime; }
            set { _executedTime = value; }
        }
        
        string _shysid = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string shysid
        {
            get { return _shysid; }
            set { _shysid = value; }
        }
        
        string _reviewer = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string Reviewer
        {
            get { return _reviewer; }
            set { _reviewer = value; }
        }
        
        DateTime _reviewTime = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime ReviewTime
        {
            get { return _reviewTime; }
            set { _reviewTime = value; }
        }
        
        /// <summary>
        /// TestResult and ResultType are separate strings; nothing here interprets TestResult
        /// according to ResultType.
        /// </summary>
        string _testResult = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string TestResult
        {
            get { return _testResult; }
            set { _testResult = value; }
        }
        
        string _resultType = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ResultType
        {
            get { return _resultType; }
            set { _resultType = value; }
        }
        
        string _instrumentName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string InstrumentName
        {
            get { return _instrumentName; }
            set { _instrumentName = value; }
        }
        
        string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        
        byte _state = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember()]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    
    }
	#endregion

	
/// <summary>
	/// LabTestItemLog,明细表
	/// 医嘱临床用
	/// </summary>
	#region LabTestItemLog
	/// <summary>
	/// LabTestItemLog,明细表
	/// </summary>
	[System.Runtime.Serialization.DataContract()]
    public class LabTestItemLog
    {
		/// <summary>
		/// The constructor is empty, and a line record stays unlinked until a caller sets TestId
		/// and OrderId to match a LabTestOrderLog.
		/// </summary>
		public LabTestItemLog()
		{
			
		}
		
		string _logId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }


        string _operatorId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        

        string _operatorName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }
        

        DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }
        

        string _status = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        

        string _logRemark = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }
        
        string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        
        /// <summary>
        /// EventId is present here although LabTestOrderLog has none.
        /// </summary>
        string _eventId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }
        
        string _testId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string TestId
        {
            get { return _testId; }
            set { _testId = value; }
        }
        
        string _visitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string VisitId
        {
            get { return _visitId; }
            set { _visitId = value; }
        }
        
        string _orderId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string OrderId
        {
            get { return _orderId; }
            set { _orderId = value; }
        }
        
        /// <summary>
        /// ItemName, ReferenceRange, ItemResult, ItemUnit, Evaluation and CheckFlag are independent
        /// strings. Setting ItemResult does not derive Evaluation or CheckFlag from ReferenceRange,
        /// so a result of "12" against a range of "3.5-5.5" keeps whatever flag the caller stored.
        /// </summary>
        string _itemName = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ItemName
        {
            get { return _itemName; }
            set { _itemName = value; }
        }
        
        string _referenceRange = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ReferenceRange
        {
            get { return _referenceRange; }
            set { _referenceRange = value; }
        }
        
        string _itemResult = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ItemResult
        {
            get { return _itemResult; }
            set { _itemResult = value; }
        }
        
        string _evaluation = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string Evaluation
        {
            get { return _evaluation; }
            set { _evaluation = value; }
        }
        
        string _itemUnit = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string ItemUnit
        {
            get { return _itemUnit; }
            set { _itemUnit = value; }
        }
        
        string _checkFlag = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string CheckFlag
        {
            get { return _checkFlag; }
            set { _checkFlag = value; }
        }
        
        string _remark = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        
        /// <summary>
        /// SequenceNo is an unchecked int; duplicates or gaps across the lines of one test are
        /// stored as given.
        /// </summary>
        int _sequenceNo = DefaultValue.DefaultValueForInt;
        [System.Runtime.Serialization.DataMember()]
        public int SequenceNo
        {
            get { return _sequenceNo; }
            set { _sequenceNo = value; }
        }
        
        /// <summary>
        /// State is declared before UnitId here, unlike in the other classes. Without an Order on
        /// the attribute, DataContractSerializer writes members alphabetically, so this source
        /// order does not change the serialized layout.
        /// </summary>
        byte _state = DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember()]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        
        string _unitId = string.Empty;
        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        
        /// <summary>
        /// last_modified, like the other dates, starts at the DefaultValue date constant and
        /// changes only by explicit assignment.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [System.Runtime.Serialization.DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    
    }
	#endregion
}
