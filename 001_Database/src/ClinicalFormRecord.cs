/*
 * Holds one clinical form entry as a flat data-contract object that is passed through
 * serialization. Each property is a plain getter and setter over a private backing field. None of
 * them validates, derives or couples values, so any combination can be stored. When the object is
 * built with new, the backing fields start at string.Empty, false, or a constant from
 * DefaultValue. Because each property carries DataMember, the serializer reads and writes values
 * through these accessors under the property names, and the private fields stay out of the
 * contract.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
   /// <summary>
   /// With DataContract applied, only members marked DataMember are serialized. When no Order is
   /// given, DataContractSerializer writes them in alphabetical order. On reading, it creates the
   /// object without running the constructor or any field initializer in this class.
   /// </summary>
   [DataContract]
    public class ClinicalFormRecord
    {
       /// <summary>
       /// Field initializers run before this empty body when the object is created with new, so a
       /// fresh record already holds its defaults. A deserialized record skips both steps, so a
       /// member missing from the incoming data stays at null, false, zero or default(DateTime)
       /// instead of the starting values set here.
       /// </summary>
       public ClinicalFormRecord()
		{
			   
		}
		/// <summary>
		/// Strings start as string.Empty so a new record can be concatenated, compared or measured
		/// without null checks. The setter still accepts null, so a caller or an incoming payload
		/// can leave null here.
		/// </summary>
		string _userId = string.Empty;
		/// <summary>
		/// The serialized member name is the property name. Renaming UserId breaks exchange with
		/// any peer that still uses the old name unless DataMember is given an explicit Name.
		/// </summary>
		[DataMember]
		public string UserId
		{
			get{ return _userId; } 
			set{ _userId = value; }
		}
		string _sourceId = string.Empty;
		[DataMember]
		public string SourceId
		{
			get{ return _sourceId; } 
			set{ _sourceId = value; }
		}
		string _dataName = string.Empty;
		[DataMember]
		public string DataName
		{
			get{ return _dataName; } 
			set{ _dataName = value; }
		}
		string _printTemplate = string.Empty;
		[DataMember]
		public string PrintTemplate
		{
			get{ return _printTemplate; } 
			set{ _printTemplate = value; }
		}
		string _dybid = string.Empty;
		/// <summary>
		/// This lowercase property name is used as-is as the contract member name. Data contract
		/// names are case-sensitive, so changing its casing changes what is written and expected on
		/// the wire.
		/// </summary>
		[DataMember]
		public string dybid
		{
			get{ return _dybid; } 
			set{ _dybid = value; }
		}
		string _entryId = string.Empty;
		[DataMember]
		public string EntryId
		{
			get{ return _entryId; } 
			set{ _entryId = value; }
		}
		/// <summary>
		/// Starts at DefaultValue.DefaultValueForNullDate. Code that checks whether a date was
		/// filled in should compare against that same constant. A deserialized record lacking this
		/// member holds default(DateTime) instead.
		/// </summary>
		DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime RecordDate
		{
			get{ return _recordDate; } 
			set{ _recordDate = value; }
		}
		/// <summary>
		/// A short holds whole numbers from -32768 to 32767. A caller with an int such as 40000
		/// must cast, and in an unchecked context that cast wraps to -25536. Nothing here rejects
		/// the result.
		/// </summary>
		short _dosage = DefaultValue.DefaultValueForInt16;
		[DataMember]
		public short Dosage
		{
			get{ return _dosage; } 
			set{ _dosage = value; }
		}
		/// <summary>
		/// A byte limits Age to 0 through 255 with no sign. Casting an int of 300 in an unchecked
		/// context stores 44, because the value wraps at 256.
		/// </summary>
		byte _age = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Age
		{
			get{ return _age; } 
			set{ _age = value; }
		}
		/// <summary>
		/// Age holds only the number, and the unit lives in this separate string. The class does
		/// not check that the two agree or that either one is set.
		/// </summary>
		string _ageUnit = string.Empty;
		[DataMember]
		public string AgeUnit
		{
			get{ return _ageUnit; } 
			set{ _ageUnit = value; }
		}
		/// <summary>
		/// Frequency and FrequencyName are stored independently, and setting one leaves the other
		/// unchanged. Code that changes the number has to update the name itself to keep them in
		/// step.
		/// </summary>
		byte _frequency = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Frequency
		{
			get{ return _frequency; } 
			set{ _frequency = value; }
		}
		string _frequencyName = string.Empty;
		[DataMember]
		public string FrequencyName
		{
			get{ return _frequencyName; } 
			set{ _frequencyName = value; }
		}
		string _sample = string.Empty;
		[DataMember]
		public string Sample
		{
			get{ return _sample; } 
			set{ _sample = value; }
		}
		/// <summary>
		/// Many values come as a pair of a value string and a matching Note string. The two share
		/// no code, so clearing the value does not clear its note, and the reverse holds too.
		/// </summary>
		string _sampleNote = string.Empty;
		[DataMember]
		public string SampleNote
		{
			get{ return _sampleNote; } 
			set{ _sampleNote = value; }
		}
		string _code = string.Empty;
		[DataMember]
		public string Code
		{
			get{ return _code; } 
			set{ _code = value; }
		}
		string _codeNote = string.Empty;
		[DataMember]
		public string CodeNote
		{
			get{ return _codeNote; } 
			set{ _codeNote = value; }
		}
		string _guide = string.Empty;
		[DataMember]
		public string Guide
		{
			get{ return _guide; } 
			set{ _guide = value; }
		}
		string _guideNote = string.Empty;
		[DataMember]
		public string GuideNote
		{
			get{ return _guideNote; } 
			set{ _guideNote = value; }
		}
		string _clause = string.Empty;
		[DataMember]
		public string Clause
		{
			get{ return _clause; } 
			set{ _clause = value; }
		}
		string _clauseNote = string.Empty;
		[DataMember]
		public string ClauseNote
		{
			get{ return _clauseNote; } 
			set{ _clauseNote = value; }
		}
		string _quantityDescription = string.Empty;
		[DataMember]
		public string QuantityDescription
		{
			get{ return _quantityDescription; } 
			set{ _quantityDescription = value; }
		}
		string _quantityMethod = string.Empty;
		[DataMember]
		public string QuantityMethod
		{
			get{ return _quantityMethod; } 
			set{ _quantityMethod = value; }
		}
		/// <summary>
		/// A decimal keeps base-10 digits exactly, so a value such as 0.1 survives serialization
		/// unchanged. QuantityPrimaryResult further down is a separate string and is never derived
		/// from this number.
		/// </summary>
		decimal _quantityPrimary = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal QuantityPrimary
		{
			get{ return _quantityPrimary; } 
			set{ _quantityPrimary = value; }
		}
		decimal _quantitySecondary = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal QuantitySecondary
		{
			get{ return _quantitySecondary; } 
			set{ _quantitySecondary = value; }
		}
		/// <summary>
		/// The three result flags are independent booleans that start false. Nothing stops more
		/// than one from being true at once, so code reading them must settle how combinations are
		/// treated.
		/// </summary>
		bool _resultFlagZc = false;
		[DataMember]
		public bool ResultFlagZc
		{
			get{ return _resultFlagZc; } 
			set{ _resultFlagZc = value; }
		}
		bool _resultFlagJs = false;
		[DataMember]
		public bool ResultFlagJs
		{
			get{ return _resultFlagJs; } 
			set{ _resultFlagJs = value; }
		}
		bool _resultFlagLh = false;
		[DataMember]
		public bool ResultFlagLh
		{
			get{ return _resultFlagLh; } 
			set{ _resultFlagLh = value; }
		}
		string _process = string.Empty;
		[DataMember]
		public string Process
		{
			get{ return _process; } 
			set{ _process = value; }
		}
		string _processDetail = string.Empty;
		[DataMember]
		public string ProcessDetail
		{
			get{ return _processDetail; } 
			set{ _processDetail = value; }
		}
		string _referral = string.Empty;
		[DataMember]
		public string Referral
		{
			get{ return _referral; } 
			set{ _referral = value; }
		}
		string _referralHospital = string.Empty;
		[DataMember]
		public string ReferralHospital
		{
			get{ return _referralHospital; } 
			set{ _referralHospital = value; }
		}
		string _referralTargetName = string.Empty;
		[DataMember]
		public string ReferralTargetName
		{
			get{ return _referralTargetName; } 
			set{ _referralTargetName = value; }
		}
		string _referralTargetDept = string.Empty;
		[DataMember]
		public string ReferralTargetDept
		{
			get{ return _referralTargetDept; } 
			set{ _referralTargetDept = value; }
		}
		string _diagnosis = string.Empty;
		[DataMember]
		public string Diagnosis
		{
			get{ return _diagnosis; } 
			set{ _diagnosis = value; }
		}
		string _diagnosisDetail = string.Empty;
		[DataMember]
		public string DiagnosisDetail
		{
			get{ return _diagnosisDetail; } 
			set{ _diagnosisDetail = value; }
		}
		string _infoCollectionMethod = string.Empty;
		[DataMember]
		public string InfoCollectionMethod
		{
			get{ return _infoCollectionMethod; } 
			set{ _infoCollectionMethod = value; }
		}
		string _examResult = string.Empty;
		[DataMember]
		public string ExamResult
		{
			get{ return _examResult; } 
			set{ _examResult = value; }
		}
		string _examPhysician = string.Empty;
		[DataMember]
		public string ExamPhysician
		{
			get{ return _examPhysician; } 
			set{ _examPhysician = value; }
		}
		/// <summary>
		/// This is a plain bool with no link to Status below. Setting one has no effect on the
		/// other.
		/// </summary>
		bool _serviceFlag = false;
		[DataMember]
		public bool ServiceFlag
		{
			get{ return _serviceFlag; } 
			set{ _serviceFlag = value; }
		}
		/// <summary>
		/// A raw byte with no enum attached in this class, so any of the 256 values from 0 to 255
		/// is accepted. The meaning of each number depends entirely on the code that writes and
		/// reads it.
		/// </summary>
		byte _status = DefaultValue.DefaultValueForByte;
		[DataMember]
		public byte Status
		{
			get{ return _status; } 
			set{ _status = value; }
		}
		string _unitId = string.Empty;
		[DataMember]
		public string UnitId
		{
			get{ return _unitId; } 
			set{ _unitId = value; }
		}
		/// <summary>
		/// The audit dates and names below are not filled in by the class. Whoever saves or edits
		/// the record must set them, or they keep their starting values when the record is
		/// serialized.
		/// </summary>
		DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime CreatedDate
		{
			get{ return _createdDate; } 
			set{ _createdDate = value; }
		}
		string _createdByName = string.Empty;
		[DataMember]
		public string CreatedByName
		{
			get{ return _createdByName; } 
			set{ _createdByName = value; }
		}
		DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime UpdatedDate
		{
			get{ return _updatedDate; } 
			set{ _updatedDate = value; }
		}
		string _updatedByName = string.Empty;
		[DataMember]
		public string UpdatedByName
		{
			get{ return _updatedByName; } 
			set{ _updatedByName = value; }
		}
		/// <summary>
		/// The generated date, id and name are three separate members. Setting one does not stamp
		/// the others, so they stay consistent only if callers assign them together.
		/// </summary>
		DateTime _generatedDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime GeneratedDate
		{
			get{ return _generatedDate; } 
			set{ _generatedDate = value; }
		}
		string _generatedById = string.Empty;
		[DataMember]
		public string GeneratedById
		{
			get{ return _generatedById; } 
			set{ _generatedById = value; }
		}
		string _generatedByName = string.Empty;
		[DataMember]
		public string GeneratedByName
		{
			get{ return _generatedByName; } 
			set{ _generatedByName = value; }
		}
		/// <summary>
		/// Two machine ids are kept in separate fields, and the class never copies one into the
		/// other.
		/// </summary>
		string _createdMachineId = string.Empty;
		[DataMember]
		public string CreatedMachineId
		{
			get{ return _createdMachineId; } 
			set{ _createdMachineId = value; }
		}
		string _machineId = string.Empty;
		[DataMember]
		public string MachineId
		{
			get{ return _machineId; } 
			set{ _machineId = value; }
		}
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The underscore name is the serialized member name, so any peer or mapping that matches
		/// by name must use it exactly. Like the other dates, it is not updated by setter calls
		/// elsewhere in the object.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get{ return _last_modified; } 
			set{ _last_modified = value; }
		}
		string _workCost = string.Empty;
		[DataMember]
		public string WorkCost
		{
			get{ return _workCost; } 
			set{ _workCost = value; }
		}
		string _workCostNote = string.Empty;
		[DataMember]
		public string WorkCostNote
		{
			get{ return _workCostNote; } 
			set{ _workCostNote = value; }
		}
		string _specimenType = string.Empty;
		[DataMember]
		public string SpecimenType
		{
			get{ return _specimenType; } 
			set{ _specimenType = value; }
		}
		string _specimenTypeNote = string.Empty;
		[DataMember]
		public string SpecimenTypeNote
		{
			get{ return _specimenTypeNote; } 
			set{ _specimenTypeNote = value; }
		}
		string _samplingMethod = string.Empty;
		[DataMember]
		public string SamplingMethod
		{
			get{ return _samplingMethod; } 
			set{ _samplingMethod = value; }
		}
		string _samplingMethodNote = string.Empty;
		[DataMember]
		public string SamplingMethodNote
		{
			get{ return _samplingMethodNote; } 
			set{ _samplingMethodNote = value; }
		}
		string _acquisitionSource = string.Empty;
		[DataMember]
		public string AcquisitionSource
		{
			get{ return _acquisitionSource; } 
			set{ _acquisitionSource = value; }
		}
		string _acquisitionSourceNote = string.Empty;
		[DataMember]
		public string AcquisitionSourceNote
		{
			get{ return _acquisitionSourceNote; } 
			set{ _acquisitionSourceNote = value; }
		}
		string _operationType = string.Empty;
		[DataMember]
		public string OperationType
		{
			get{ return _operationType; } 
			set{ _operationType = value; }
		}
		string _operationTypeNote = string.Empty;
		[DataMember]
		public string OperationTypeNote
		{
			get{ return _operationTypeNote; } 
			set{ _operationTypeNote = value; }
		}
		string _medicineName = string.Empty;
		[DataMember]
		public string MedicineName
		{
			get{ return _medicineName; } 
			set{ _medicineName = value; }
		}
		string _medicineNote = string.Empty;
		[DataMember]
		public string MedicineNote
		{
			get{ return _medicineNote; } 
			set{ _medicineNote = value; }
		}
		string _instrument = string.Empty;
		[DataMember]
		public string Instrument
		{
			get{ return _instrument; } 
			set{ _instrument = value; }
		}
		string _instrumentNote = string.Empty;
		[DataMember]
		public string InstrumentNote
		{
			get{ return _instrumentNote; } 
			set{ _instrumentNote = value; }
		}
		string _diagnosisOther = string.Empty;
		[DataMember]
		public string DiagnosisOther
		{
			get{ return _diagnosisOther; } 
			set{ _diagnosisOther = value; }
		}
		string _remark = string.Empty;
		[DataMember]
		public string Remark
		{
			get{ return _remark; } 
			set{ _remark = value; }
		}
		/// <summary>
		/// This flag is not tied to the referral fields around it. Setting it to false leaves
		/// ReferralPhysician, ReferralDate and the referral ids as they were.
		/// </summary>
		bool _isReferred = false;
		[DataMember]
		public bool IsReferred
		{
			get{ return _isReferred; } 
			set{ _isReferred = value; }
		}
		string _referralPhysician = string.Empty;
		[DataMember]
		public string ReferralPhysician
		{
			get{ return _referralPhysician; } 
			set{ _referralPhysician = value; }
		}
		/// <summary>
		/// Shares the DefaultValueForNullDate starting value with the other dates. A referral
		/// record that never had a date set serializes that constant, not an empty value.
		/// </summary>
		DateTime _referralDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ReferralDate
		{
			get{ return _referralDate; } 
			set{ _referralDate = value; }
		}
		string _referralTargetId = string.Empty;
		[DataMember]
		public string ReferralTargetId
		{
			get{ return _referralTargetId; } 
			set{ _referralTargetId = value; }
		}
		/// <summary>
		/// The parent id is a free string with no lookup or check here. An empty string is the
		/// starting value, so code that follows a referral chain must stop on empty or null.
		/// </summary>
		string _referralParentId = string.Empty;
		[DataMember]
		public string ReferralParentId
		{
			get{ return _referralParentId; } 
			set{ _referralParentId = value; }
		}
		/// <summary>
		/// Cancelling is spread over three members: this flag, CancelDate and CancelledBy. Setting
		/// the flag does not stamp the date or the name, so callers must assign all three together
		/// to keep them consistent.
		/// </summary>
		bool _isReferralCancelled = false;
		[DataMember]
		public bool IsReferralCancelled
		{
			get{ return _isReferralCancelled; } 
			set{ _isReferralCancelled = value; }
		}
		DateTime _cancelDate = DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime CancelDate
		{
			get{ return _cancelDate; } 
			set{ _cancelDate = value; }
		}
		string _cancelledBy = string.Empty;
		[DataMember]
		public string CancelledBy
		{
			get{ return _cancelledBy; } 
			set{ _cancelledBy = value; }
		}
		string _statusNote = string.Empty;
		[DataMember]
		public string StatusNote
		{
			get{ return _statusNote; } 
			set{ _statusNote = value; }
		}
		/// <summary>
		/// From here most items come as Primary and Secondary variants, each with its own Note.
		/// Every variant has its own backing field, so filling the secondary never copies or clears
		/// the primary.
		/// </summary>
		string _sampleSecondary = string.Empty;
		[DataMember]
		public string SampleSecondary
		{
			get{ return _sampleSecondary; } 
			set{ _sampleSecondary = value; }
		}
		string _sampleSecondaryNote = string.Empty;
		[DataMember]
		public string SampleSecondaryNote
		{
			get{ return _sampleSecondaryNote; } 
			set{ _sampleSecondaryNote = value; }
		}
		string _codeSecondary = string.Empty;
		[DataMember]
		public string CodeSecondary
		{
			get{ return _codeSecondary; } 
			set{ _codeSecondary = value; }
		}
		string _codeSecondaryNote = string.Empty;
		[DataMember]
		public string CodeSecondaryNote
		{
			get{ return _codeSecondaryNote; } 
			set{ _codeSecondaryNote = value; }
		}
		string _guideSecondary = string.Empty;
		[DataMember]
		public string GuideSecondary
		{
			get{ return _guideSecondary; } 
			set{ _guideSecondary = value; }
		}
		string _guideSecondaryNote = string.Empty;
		[DataMember]
		public string GuideSecondaryNote
		{
			get{ return _guideSecondaryNote; } 
			set{ _guideSecondaryNote = value; }
		}
		string _clauseSecondary = string.Empty;
		[DataMember]
		public string ClauseSecondary
		{
			get{ return _clauseSecondary; } 
			set{ _clauseSecondary = value; }
		}
		string _clauseSecondaryNote = string.Empty;
		[DataMember]
		public string ClauseSecondaryNote
		{
			get{ return _clauseSecondaryNote; } 
			set{ _clauseSecondaryNote = value; }
		}
		string _instrumentPrimary = string.Empty;
		[DataMember]
		public string InstrumentPrimary
		{
			get{ return _instrumentPrimary; } 
			set{ _instrumentPrimary = value; }
		}
		string _instrumentPrimaryNote = string.Empty;
		[DataMember]
		public string InstrumentPrimaryNote
		{
			get{ return _instrumentPrimaryNote; } 
			set{ _instrumentPrimaryNote = value; }
		}
		string _instrumentSecondary = string.Empty;
		[DataMember]
		public string InstrumentSecondary
		{
			get{ return _instrumentSecondary; } 
			set{ _instrumentSecondary = value; }
		}
		string _instrumentSecondaryNote = string.Empty;
		[DataMember]
		public string InstrumentSecondaryNote
		{
			get{ return _instrumentSecondaryNote; } 
			set{ _instrumentSecondaryNote = value; }
		}
		string _reagentPrimary = string.Empty;
		[DataMember]
		public string ReagentPrimary
		{
			get{ return _reagentPrimary; } 
			set{ _reagentPrimary = value; }
		}
		string _reagentPrimaryNote = string.Empty;
		[DataMember]
		public string ReagentPrimaryNote
		{
			get{ return _reagentPrimaryNote; } 
			set{ _reagentPrimaryNote = value; }
		}
		string _reagentSecondary = string.Empty;
		[DataMember]
		public string ReagentSecondary
		{
			get{ return _reagentSecondary; } 
			set{ _reagentSecondary = value; }
		}
		string _reagentSecondaryNote = string.Empty;
		[DataMember]
		public string ReagentSecondaryNote
		{
			get{ return _reagentSecondaryNote; } 
			set{ _reagentSecondaryNote = value; }
		}
		string _workCostSecondary = string.Empty;
		[DataMember]
		public string WorkCostSecondary
		{
			get{ return _workCostSecondary; } 
			set{ _workCostSecondary = value; }
		}
		string _workCostSecondaryNote = string.Empty;
		[DataMember]
		public string WorkCostSecondaryNote
		{
			get{ return _workCostSecondaryNote; } 
			set{ _workCostSecondaryNote = value; }
		}
		/// <summary>
		/// The print referral values are strings with no format enforced. Whatever text is set is
		/// serialized exactly as given.
		/// </summary>
		string _printReferralPrimary = string.Empty;
		[DataMember]
		public string PrintReferralPrimary
		{
			get{ return _printReferralPrimary; } 
			set{ _printReferralPrimary = value; }
		}
		string _printReferralPrimaryNote = string.Empty;
		[DataMember]
		public string PrintReferralPrimaryNote
		{
			get{ return _printReferralPrimaryNote; } 
			set{ _printReferralPrimaryNote = value; }
		}
		string _printReferralSecondary = string.Empty;
		[DataMember]
		public string PrintReferralSecondary
		{
			get{ return _printReferralSecondary; } 
			set{ _printReferralSecondary = value; }
		}
		string _printReferralSecondaryNote = string.Empty;
		[DataMember]
		public string PrintReferralSecondaryNote
		{
			get{ return _printReferralSecondaryNote; } 
			set{ _printReferralSecondaryNote = value; }
		}
		string _reportMethodPrimary = string.Empty;
		[DataMember]
		public string ReportMethodPrimary
		{
			get{ return _reportMethodPrimary; } 
			set{ _reportMethodPrimary = value; }
		}
		string _reportMethodPrimaryNote = string.Empty;
		[DataMember]
		public string ReportMethodPrimaryNote
		{
			get{ return _reportMethodPrimaryNote; } 
			set{ _reportMethodPrimaryNote = value; }
		}
		string _reportMethodSecondary = string.Empty;
		[DataMember]
		public string ReportMethodSecondary
		{
			get{ return _reportMethodSecondary; } 
			set{ _reportMethodSecondary = value; }
		}
		string _reportMethodSecondaryNote = string.Empty;
		[DataMember]
		public string ReportMethodSecondaryNote
		{
			get{ return _reportMethodSecondaryNote; } 
			set{ _reportMethodSecondaryNote = value; }
		}
		string _resultPrimary = string.Empty;
		[DataMember]
		public string ResultPrimary
		{
			get{ return _resultPrimary; } 
			set{ _resultPrimary = value; }
		}
		string _resultPrimaryNote = string.Empty;
		[DataMember]
		public string ResultPrimaryNote
		{
			get{ return _resultPrimaryNote; } 
			set{ _resultPrimaryNote = value; }
		}
		string _resultSecondary = string.Empty;
		[DataMember]
		public string ResultSecondary
		{
			get{ return _resultSecondary; } 
			set{ _resultSecondary = value; }
		}
		string _resultSecondaryNote = string.Empty;
		[DataMember]
		public string ResultSecondaryNote
		{
			get{ return _resultSecondaryNote; } 
			set{ _resultSecondaryNote = value; }
		}
		string _productionPrimary = string.Empty;
		[DataMember]
		public string ProductionPrimary
		{
			get{ return _productionPrimary; } 
			set{ _productionPrimary = value; }
		}
		string _productionPrimaryNote = string.Empty;
		[DataMember]
		public string ProductionPrimaryNote
		{
			get{ return _productionPrimaryNote; } 
			set{ _productionPrimaryNote = value; }
		}
		/// <summary>
		/// Each production total is split into a sign string and a decimal, such as
		/// ProductionPrimarySumSign with ProductionPrimarySum. The class never combines them, so a
		/// reader needs both to rebuild the figure. The decimal can also be negative on its own,
		/// and nothing reconciles that with the sign string.
		/// </summary>
		string _productionPrimarySumSign = string.Empty;
		[DataMember]
		public string ProductionPrimarySumSign
		{
			get{ return _productionPrimarySumSign; } 
			set{ _productionPrimarySumSign = value; }
		}
		/// <summary>
		/// Starts at DefaultValue.DefaultValueForDecimal. After deserialization without this member
		/// it is default(decimal), which is 0, so the two paths can yield different starting
		/// values.
		/// </summary>
		decimal _productionPrimarySum = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ProductionPrimarySum
		{
			get{ return _productionPrimarySum; } 
			set{ _productionPrimarySum = value; }
		}
		string _productionPrimaryCountSign = string.Empty;
		[DataMember]
		public string ProductionPrimaryCountSign
		{
			get{ return _productionPrimaryCountSign; } 
			set{ _productionPrimaryCountSign = value; }
		}
		decimal _productionPrimaryCount = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ProductionPrimaryCount
		{
			get{ return _productionPrimaryCount; } 
			set{ _productionPrimaryCount = value; }
		}
		string _productionPrimaryAmountSign = string.Empty;
		[DataMember]
		public string ProductionPrimaryAmountSign
		{
			get{ return _productionPrimaryAmountSign; } 
			set{ _productionPrimaryAmountSign = value; }
		}
		decimal _productionPrimaryAmount = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ProductionPrimaryAmount
		{
			get{ return _productionPrimaryAmount; } 
			set{ _productionPrimaryAmount = value; }
		}
		/// <summary>
		/// The secondary production block mirrors the primary one member for member. Its six fields
		/// are separate, and no total across the two blocks is kept.
		/// </summary>
		string _productionSecondary = string.Empty;
		[DataMember]
		public string ProductionSecondary
		{
			get{ return _productionSecondary; } 
			set{ _productionSecondary = value; }
		}
		string _productionSecondaryNote = string.Empty;
		[DataMember]
		public string ProductionSecondaryNote
		{
			get{ return _productionSecondaryNote; } 
			set{ _productionSecondaryNote = value; }
		}
		string _productionSecondarySumSign = string.Empty;
		[DataMember]
		public string ProductionSecondarySumSign
		{
			get{ return _productionSecondarySumSign; } 
			set{ _productionSecondarySumSign = value; }
		}
		decimal _productionSecondarySum = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ProductionSecondarySum
		{
			get{ return _productionSecondarySum; } 
			set{ _productionSecondarySum = value; }
		}
		string _productionSecondaryCountSign = string.Empty;
		[DataMember]
		public string ProductionSecondaryCountSign
		{
			get{ return _productionSecondaryCountSign; } 
			set{ _productionSecondaryCountSign = value; }
		}
		decimal _productionSecondaryCount = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ProductionSecondaryCount
		{
			get{ return _productionSecondaryCount; } 
			set{ _productionSecondaryCount = value; }
		}
		string _productionSecondaryAmountSign = string.Empty;
		[DataMember]
		public string ProductionSecondaryAmountSign
		{
			get{ return _productionSecondaryAmountSign; } 
			set{ _productionSecondaryAmountSign = value; }
		}
		decimal _productionSecondaryAmount = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ProductionSecondaryAmount
		{
			get{ return _productionSecondaryAmount; } 
			set{ _productionSecondaryAmount = value; }
		}
		/// <summary>
		/// The insurance items repeat the value-plus-Note pattern. Every one starts as string.Empty
		/// and takes any text, including null.
		/// </summary>
		string _insuranceCarePrimary = string.Empty;
		[DataMember]
		public string InsuranceCarePrimary
		{
			get{ return _insuranceCarePrimary; } 
			set{ _insuranceCarePrimary = value; }
		}
		string _insuranceCarePrimaryNote = string.Empty;
		[DataMember]
		public string InsuranceCarePrimaryNote
		{
			get{ return _insuranceCarePrimaryNote; } 
			set{ _insuranceCarePrimaryNote = value; }
		}
		string _insuranceIcu = string.Empty;
		[DataMember]
		public string InsuranceIcu
		{
			get{ return _insuranceIcu; } 
			set{ _insuranceIcu = value; }
		}
		string _insuranceIcuNote = string.Empty;
		[DataMember]
		public string InsuranceIcuNote
		{
			get{ return _insuranceIcuNote; } 
			set{ _insuranceIcuNote = value; }
		}
		string _insuranceMedicalRecords = string.Empty;
		[DataMember]
		public string InsuranceMedicalRecords
		{
			get{ return _insuranceMedicalRecords; } 
			set{ _insuranceMedicalRecords = value; }
		}
		string _insuranceMedicalRecordsNote = string.Empty;
		[DataMember]
		public string InsuranceMedicalRecordsNote
		{
			get{ return _insuranceMedicalRecordsNote; } 
			set{ _insuranceMedicalRecordsNote = value; }
		}
		string _insuranceAdmission = string.Empty;
		[DataMember]
		public string InsuranceAdmission
		{
			get{ return _insuranceAdmission; } 
			set{ _insuranceAdmission = value; }
		}
		string _insuranceAdmissionNote = string.Empty;
		[DataMember]
		public string InsuranceAdmissionNote
		{
			get{ return _insuranceAdmissionNote; } 
			set{ _insuranceAdmissionNote = value; }
		}
		string _insuranceTreatment = string.Empty;
		[DataMember]
		public string InsuranceTreatment
		{
			get{ return _insuranceTreatment; } 
			set{ _insuranceTreatment = value; }
		}
		string _insuranceTreatmentNote = string.Empty;
		[DataMember]
		public string InsuranceTreatmentNote
		{
			get{ return _insuranceTreatmentNote; } 
			set{ _insuranceTreatmentNote = value; }
		}
		string _insuranceStatus = string.Empty;
		[DataMember]
		public string InsuranceStatus
		{
			get{ return _insuranceStatus; } 
			set{ _insuranceStatus = value; }
		}
		string _insuranceStatusNote = string.Empty;
		[DataMember]
		public string InsuranceStatusNote
		{
			get{ return _insuranceStatusNote; } 
			set{ _insuranceStatusNote = value; }
		}
		/// <summary>
		/// Guidance and tips are unbounded strings. No length limit exists in this class, so any
		/// limit must come from the code that stores or prints them.
		/// </summary>
		string _healthGuidance = string.Empty;
		[DataMember]
		public string HealthGuidance
		{
			get{ return _healthGuidance; } 
			set{ _healthGuidance = value; }
		}
		string _nursingGuidance = string.Empty;
		[DataMember]
		public string NursingGuidance
		{
			get{ return _nursingGuidance; } 
			set{ _nursingGuidance = value; }
		}
		string _examTips = string.Empty;
		[DataMember]
		public string ExamTips
		{
			get{ return _examTips; } 
			set{ _examTips = value; }
		}
		/// <summary>
		/// This is a string, not a DateTime, so no parsing or range check happens. It also does not
		/// start at the DefaultValue date sentinel used by the real date fields.
		/// </summary>
		string _abnormalTime = string.Empty;
		[DataMember]
		public string AbnormalTime
		{
			get{ return _abnormalTime; } 
			set{ _abnormalTime = value; }
		}
		string _referralOpinion = string.Empty;
		[DataMember]
		public string ReferralOpinion
		{
			get{ return _referralOpinion; } 
			set{ _referralOpinion = value; }
		}
		string _reportDescription = string.Empty;
		[DataMember]
		public string ReportDescription
		{
			get{ return _reportDescription; } 
			set{ _reportDescription = value; }
		}
		/// <summary>
		/// The string result sits beside the decimal QuantityPrimary but is not computed from it.
		/// Setting QuantityPrimary to 12.5 leaves this string unchanged, so the two can disagree.
		/// </summary>
		string _quantityPrimaryResult = string.Empty;
		[DataMember]
		public string QuantityPrimaryResult
		{
			get{ return _quantityPrimaryResult; } 
			set{ _quantityPrimaryResult = value; }
		}
		string _quantityPrimaryNote = string.Empty;
		[DataMember]
		public string QuantityPrimaryNote
		{
			get{ return _quantityPrimaryNote; } 
			set{ _quantityPrimaryNote = value; }
		}
		/// <summary>
		/// The secondary quantity string is separate from the decimal QuantitySecondary in the same
		/// way as the primary pair above.
		/// </summary>
		string _quantitySecondaryResult = string.Empty;
		[DataMember]
		public string QuantitySecondaryResult
		{
			get{ return _quantitySecondaryResult; } 
			set{ _quantitySecondaryResult = value; }
		}
		string _quantitySecondaryNote = string.Empty;
		[DataMember]
		public string QuantitySecondaryNote
		{
			get{ return _quantitySecondaryNote; } 
			set{ _quantitySecondaryNote = value; }
		}
		/// <summary>
		/// ProductionRecord and ProductionDetail are strings held beside the numeric production
		/// fields. Nothing fills them from the sums, counts or amounts.
		/// </summary>
		string _productionRecord = string.Empty;
		[DataMember]
		public string ProductionRecord
		{
			get{ return _productionRecord; } 
			set{ _productionRecord = value; }
		}
		/// <summary>
		/// The series values are decimals that start from DefaultValueForDecimal. Like the other
		/// decimals, they are not summed or checked against the production amounts.
		/// </summary>
		decimal _productionSeriesPrimary = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ProductionSeriesPrimary
		{
			get{ return _productionSeriesPrimary; } 
			set{ _productionSeriesPrimary = value; }
		}
		decimal _productionSeriesSecondary = DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ProductionSeriesSecondary
		{
			get{ return _productionSeriesSecondary; } 
			set{ _productionSeriesSecondary = value; }
		}
		string _productionDetail = string.Empty;
		[DataMember]
		public string ProductionDetail
		{
			get{ return _productionDetail; } 
			set{ _productionDetail = value; }
		}
		/// <summary>
		/// ReferralOrganization and ReferralDepartment are stored apart from ReferralHospital and
		/// ReferralTargetDept earlier in the class. No member keeps the two sets in step.
		/// </summary>
		string _referralOrganization = string.Empty;
		[DataMember]
		public string ReferralOrganization
		{
			get{ return _referralOrganization; } 
			set{ _referralOrganization = value; }
		}
		/// <summary>
		/// As the last DataMember in declaration order, it still serializes in alphabetical
		/// position under DataContractSerializer. Adding members here does not put them last in the
		/// output unless an Order is set.
		/// </summary>
		string _referralDepartment = string.Empty;
		[DataMember]
		public string ReferralDepartment
		{
			get{ return _referralDepartment; } 
			set{ _referralDepartment = value; }
		}
    }
}
