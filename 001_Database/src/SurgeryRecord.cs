/*
 * Holds one flat, mutable record of identifiers, dates, counts, measurements, flags and free text,
 * grouped by name prefix into surgery, follow-up, checkup, anesthesia, recovery, eye, ear,
 * glaucoma, medication and post-op sets, and exposes every value for data-contract serialization.
 * Each value sits in a private backing field seeded with string.Empty, false or a constant from
 * DefaultValue, and a public [DataMember] property reads or replaces that field with no checks or
 * side effects. No property reads another, so values can be set in any order and no call sequence
 * is required. Serialization goes through the properties, not the fields.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Opts the class into the data-contract model: only members marked [DataMember] are written or
    /// read, which here means the public properties and none of the private fields. With no Name or
    /// Namespace given, the contract takes the class name and a namespace built from the CLR
    /// namespace Database, so renaming either changes what existing serialized data must match. No
    /// member sets Order, so members are written in ordinal name order, not file order; lower-case
    /// names such as ssdwid and last_modified come after every name that starts with a capital.
    /// </summary>
    [DataContract]
    public class SurgeryRecord
    {
        #region private

        /// <summary>
        /// Strings start as string.Empty, so a freshly constructed record returns "" from every
        /// text property instead of null. That holds only until a caller stores null, which every
        /// setter accepts, or until the serializer fills the object: it skips field initializers,
        /// so a text member absent from the incoming data stays null.
        /// </summary>
        private string _UserId = string.Empty;
        private string _ArchiveId = string.Empty;
        private string _SurgeryId = string.Empty;
        /// <summary>
        /// Date fields start at DefaultValue.DefaultValueForNullDate, so a test for an unassigned
        /// date should compare with that same constant. A deserialized record with the member
        /// absent holds default(DateTime) instead, which matches only if the constant equals that
        /// value.
        /// </summary>
        private DateTime _SurgeryDate = DefaultValue.DefaultValueForNullDate;
        private string _SurgeryUnitName = string.Empty;
        /// <summary>
        /// The lower-case spelling is shared by the property, and that spelling is the serialized
        /// member name, so changing it stops existing data from binding to this value.
        /// </summary>
        private string _ssdwid = string.Empty;
        private string _SurgeonName = string.Empty;
        /// <summary>
        /// Same naming rule as _ssdwid: the spelling is part of the serialized contract and has to
        /// stay exactly as written.
        /// </summary>
        private string _ssysid = string.Empty;
        /// <summary>
        /// Free text; the class neither limits it to a set of values nor ties it to which prefixed
        /// groups below are filled, so one record can carry eye, ear and glaucoma values at the
        /// same time.
        /// </summary>
        private string _SurgeryType = string.Empty;
        private DateTime _FollowUpDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Byte fields hold whole numbers from 0 to 255 only. Narrowing a wider number is the
        /// caller's job: an unchecked (byte)300 silently becomes 44 (300 − 256), while
        /// Convert.ToByte(300) throws OverflowException.
        /// </summary>
        private byte _FollowUpYearSpan = DefaultValue.DefaultValueForByte;
        private string _FollowUpPeriod = string.Empty;
        private byte _FollowUpDayCount = DefaultValue.DefaultValueForByte;
        private string _FollowUpConditionPosition = string.Empty;
        /// <summary>
        /// Decimal fields start at DefaultValue.DefaultValueForDecimal. Decimal keeps base-10
        /// fractions exact, so 0.1m + 0.2m is exactly 0.3m, which matters when these values are
        /// compared or summed.
        /// </summary>
        private decimal _FollowUpConditionDegree = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Boolean fields start at false, which is also the CLR default, so a constructed record
        /// and a deserialized one missing the member agree here; the string fields do not share
        /// this, and the date and numeric fields share it only if their DefaultValue constants
        /// equal the CLR defaults.
        /// </summary>
        private bool _FollowUpConditionControlled = false;
        /// <summary>
        /// Start and end are separate bytes; nothing requires start ≤ end, so start 20 with end 5
        /// is stored as given and any range check has to happen where the record is filled or read.
        /// </summary>
        private byte _FollowUpControlStart = DefaultValue.DefaultValueForByte;
        private byte _FollowUpControlEnd = DefaultValue.DefaultValueForByte;
        private string _FollowUpConditionProcedure = string.Empty;
        private string _FollowUpConditionProcedureNote = string.Empty;
        private string _FollowUpAidType = string.Empty;
        private string _FollowUpAidTarget = string.Empty;
        private bool _FollowUpAidWearing = false;
        private decimal _FollowUpAidWearingHours = DefaultValue.DefaultValueForDecimal;
        private bool _FollowUpAidWearingAdjusted = false;
        /// <summary>
        /// Note fields like this one have no length limit in the class; a long text is stored and
        /// serialized as given.
        /// </summary>
        private string _FollowUpSpecialNotes = string.Empty;
        private DateTime _CheckupRequestDate = DefaultValue.DefaultValueForNullDate;
        private string _CheckupRequestReason = string.Empty;
        private string _CheckupConditionPosition = string.Empty;
        /// <summary>
        /// Holds the checkup degree as text while _FollowUpConditionDegree is a decimal, so moving
        /// a value between them needs an explicit parse or format, and text that is not a number
        /// cannot be carried across.
        /// </summary>
        private string _CheckupConditionDegree = string.Empty;
        private bool _CheckupConditionControlled = false;
        private byte _CheckupControlStart = DefaultValue.DefaultValueForByte;
        private byte _CheckupControlEnd = DefaultValue.DefaultValueForByte;
        private string _CheckupConditionProcedure = string.Empty;
        private string _CheckupConditionNote = string.Empty;
        private string _CheckupAidType = string.Empty;
        private string _CheckupAidCondition = string.Empty;
        private string _CheckupAidConditionNote = string.Empty;
        private string _CheckupSpecialNotes = string.Empty;
        private DateTime _AnesthesiaSurgeryDate = DefaultValue.DefaultValueForNullDate;
        private string _AnesthesiaMethod = string.Empty;
        /// <summary>
        /// Byte again: a value above 255, such as a four-digit calendar number like 2024, does not
        /// fit and has to be reduced by the caller before it can be stored.
        /// </summary>
        private byte _AnesthesiaMethodYear = DefaultValue.DefaultValueForByte;
        private string _AnesthesiaSite = string.Empty;
        private string _AnesthesiaDrugType = string.Empty;
        /// <summary>
        /// Counts are bytes, so 255 is the ceiling; incrementing 255 and casting back in unchecked
        /// code gives (byte)256 = 0.
        /// </summary>
        private byte _AnesthesiaDrugCount = DefaultValue.DefaultValueForByte;
        private string _AnesthesiaSpecialNotes = string.Empty;
        private DateTime _AnesthesiaUseDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Recovery values have their own date, separate from _SurgeryDate and _AnesthesiaUseDate;
        /// the class keeps no ordering between these dates.
        /// </summary>
        private DateTime _RecoveryDate = DefaultValue.DefaultValueForNullDate;
        private string _RecoveryReason = string.Empty;
        private string _RecoveryAnesthetic = string.Empty;
        private string _RecoveryAnestheticNote = string.Empty;
        private byte _RecoveryAnestheticCount = DefaultValue.DefaultValueForByte;
        private string _RecoverySpecialNotes = string.Empty;
        private DateTime _EyeSurgeryDate = DefaultValue.DefaultValueForNullDate;
        private string _EyeAnesthesiaMethod = string.Empty;
        private string _EyeAnesthesiaDrug = string.Empty;
        /// <summary>
        /// Dose as decimal, unlike _EarRecordDrugDose, which is text; the two are not
        /// interchangeable without conversion.
        /// </summary>
        private decimal _EyeAnesthesiaDose = DefaultValue.DefaultValueForDecimal;
        private string _EyeAnesthesiaRoute = string.Empty;
        private string _EyeLesionStatus = string.Empty;
        /// <summary>
        /// Left and right values sit in separate fields with matching names; setting one side never
        /// changes the other, and a side that is not filled keeps its initial value.
        /// </summary>
        private string _EyeLeftTest = string.Empty;
        private string _EyeRightTest = string.Empty;
        private string _EyeLeftTrace = string.Empty;
        private string _EyeRightTrace = string.Empty;
        private string _EyeLeftCorrection = string.Empty;
        private string _EyeRightCorrection = string.Empty;
        private string _EyeLensType = string.Empty;
        private string _EyeSurgeryMethod = string.Empty;
        private string _EyeLeftSite = string.Empty;
        private string _EyeRightSite = string.Empty;
        /// <summary>
        /// Incision lengths are decimals with no unit fixed by the class, so a caller must use one
        /// unit consistently for left and right.
        /// </summary>
        private decimal _EyeLeftIncisionLength = DefaultValue.DefaultValueForDecimal;
        private decimal _EyeRightIncisionLength = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Trim values are bytes, so fractions are lost on conversion: an explicit (byte)2.5m
        /// truncates toward zero and stores 2.
        /// </summary>
        private byte _EyeLeftTrimValue = DefaultValue.DefaultValueForByte;
        private string _EyeLeftPostopCorrection = string.Empty;
        private string _EyeLeftPostopFollowCorrection = string.Empty;
        private string _EyeLeftIncision = string.Empty;
        private byte _EyeRightTrimValue = DefaultValue.DefaultValueForByte;
        private string _EyeRightPostopCorrection = string.Empty;
        private string _EyeRightPostopFollowCorrection = string.Empty;
        private string _EyeRightIncision = string.Empty;
        /// <summary>
        /// Frequency here is a decimal, while _GlaucomaFrequency is text; code treating both as
        /// "frequency" has to handle the two types separately.
        /// </summary>
        private decimal _EyeSurgeryFrequency = DefaultValue.DefaultValueForDecimal;
        private string _EyeSurgeryTreatment = string.Empty;
        private string _EyeAuxSurgery = string.Empty;
        private string _EyeSpecialNotes = string.Empty;
        /// <summary>
        /// Ear values carry their own date; nothing links it to _SurgeryDate or to the eye and
        /// glaucoma dates.
        /// </summary>
        private DateTime _EarSurgeryDate = DefaultValue.DefaultValueForNullDate;
        private string _EarSurgeryIndication = string.Empty;
        private string _EarAnesthesiaDrug = string.Empty;
        private string _EarAnesthesiaMethod = string.Empty;
        private string _EarSurgeryApproach = string.Empty;
        /// <summary>
        /// Left and right estimates are independent decimals; no combined or average value is
        /// derived or stored.
        /// </summary>
        private decimal _EarLeftEstimate = DefaultValue.DefaultValueForDecimal;
        private decimal _EarRightEstimate = DefaultValue.DefaultValueForDecimal;
        private string _EarLeftSite = string.Empty;
        private string _EarRightSite = string.Empty;
        private string _EarSurgeryProcedure = string.Empty;
        private string _EarSurgeryProcedureNote = string.Empty;
        private string _EarRecordDrugName = string.Empty;
        /// <summary>
        /// The recorded dose is text, so it can hold a value with units or remarks but cannot be
        /// summed or compared numerically without parsing.
        /// </summary>
        private string _EarRecordDrugDose = string.Empty;
        private DateTime _GlaucomaSurgeryDate = DefaultValue.DefaultValueForNullDate;
        private string _GlaucomaPosition = string.Empty;
        private string _GlaucomaTarget = string.Empty;
        /// <summary>
        /// Before and after pressures are stored separately and no difference is computed; a caller
        /// wanting the change subtracts them, e.g. 24.5m − 16.0m = 8.5m, exactly, since both are
        /// decimals.
        /// </summary>
        private decimal _GlaucomaPressureBefore = DefaultValue.DefaultValueForDecimal;
        private decimal _GlaucomaPressureAfter = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Lower-case name kept as is; like _ssdwid, its spelling is also its serialized member
        /// name.
        /// </summary>
        private byte _qgs_kzgj_start = DefaultValue.DefaultValueForByte;
        private byte _GlaucomaControlEnd = DefaultValue.DefaultValueForByte;
        private string _GlaucomaRecordNo = string.Empty;
        /// <summary>
        /// The only int-typed field, seeded from DefaultValue.DefaultValueForInt; it holds whole
        /// numbers from −2,147,483,648 to 2,147,483,647, with no fractional part.
        /// </summary>
        private int _GlaucomaCost = DefaultValue.DefaultValueForInt;
        private string _GlaucomaPostSite = string.Empty;
        private string _GlaucomaMaterial = string.Empty;
        /// <summary>
        /// Text, not a number, so values such as a count with words are allowed and no numeric
        /// range applies.
        /// </summary>
        private string _GlaucomaFrequency = string.Empty;
        private string _GlaucomaFrequencyTarget = string.Empty;
        private decimal _GlaucomaRate = DefaultValue.DefaultValueForDecimal;
        private string _GlaucomaSpec = string.Empty;
        /// <summary>
        /// Lower-case name kept as is; its spelling is part of the serialized contract.
        /// </summary>
        private string _qgs_ssyy = string.Empty;
        private string _GlaucomaSpecialNotes = string.Empty;
        private string _GlaucomaMedicine = string.Empty;
        /// <summary>
        /// Byte dose: whole numbers 0 to 255 only, whereas _MedicationIssueDose and _PostopDrugDose
        /// are decimals that can hold fractions.
        /// </summary>
        private byte _GlaucomaMedicineDose = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The flag and the three follow-up text fields after it are independent; setting the flag
        /// to false does not clear them, and filling them does not set it.
        /// </summary>
        private bool _GlaucomaFollowUp = false;
        private string _GlaucomaFollowUpSpec = string.Empty;
        private string _GlaucomaFollowUpCode = string.Empty;
        private string _GlaucomaFollowUpOther = string.Empty;
        /// <summary>
        /// Medication dates (start, issue, withdraw, batch, omission) are separate fields with no
        /// ordering enforced among them.
        /// </summary>
        private DateTime _MedicationDate = DefaultValue.DefaultValueForNullDate;
        private string _MedicationPlanName = string.Empty;
        private DateTime _MedicationIssueDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Issue and withdraw doses are separate decimals; nothing keeps a running balance or
        /// checks one against the other.
        /// </summary>
        private decimal _MedicationIssueDose = DefaultValue.DefaultValueForDecimal;
        private string _MedicationUsage = string.Empty;
        private string _MedicationWithdrawName = string.Empty;
        private DateTime _MedicationWithdrawDate = DefaultValue.DefaultValueForNullDate;
        private decimal _MedicationWithdrawDose = DefaultValue.DefaultValueForDecimal;
        private string _MedicationWithdrawUsage = string.Empty;
        /// <summary>
        /// Byte, so at most 255; larger values must be rejected or reduced by the caller.
        /// </summary>
        private byte _MedicationCourse = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Lower-case name kept as is; its spelling is its serialized member name.
        /// </summary>
        private string _ywlc_lygc_tesk = string.Empty;
        private DateTime _MedicationStartTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Byte day count: 0 to 255, so a span longer than 255 days cannot be stored here.
        /// </summary>
        private byte _MedicationRepeatDays = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Rate as text here, but _PostopRate and _PostopDuringRate are decimals; the types differ
        /// even though the names match.
        /// </summary>
        private string _MedicationRate = string.Empty;
        private DateTime _MedicationBatchTime = DefaultValue.DefaultValueForNullDate;
        private decimal _MedicationBatchTarget = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// _MedicationAuxOt and _MedicationAuxDirection are bytes while _MedicationAuxFt and
        /// _MedicationAuxQt are strings, so the four aux members need different handling despite
        /// the shared prefix.
        /// </summary>
        private byte _MedicationAuxOt = DefaultValue.DefaultValueForByte;
        private byte _MedicationAuxDirection = DefaultValue.DefaultValueForByte;
        private string _MedicationAuxFt = string.Empty;
        private string _MedicationAuxQt = string.Empty;
        private string _MedicationOmission = string.Empty;
        private string _MedicationOmissionReason = string.Empty;
        /// <summary>
        /// Omission has its own date independent of _MedicationDate; a blank omission text does not
        /// reset it.
        /// </summary>
        private DateTime _MedicationOmissionDate = DefaultValue.DefaultValueForNullDate;
        private string _MedicationSideEffect = string.Empty;
        private string _MedicationSideEffectOutcome = string.Empty;
        #region YWZQ
        /// <summary>
        /// Fields from here through _zqyc_fmjl_clysid are grouped in the YWZQ region; regions only
        /// fold code in the editor and change neither compilation nor serialization order.
        /// </summary>
        private DateTime _PostopDate = DefaultValue.DefaultValueForNullDate;
        private byte _PostopBaseline = DefaultValue.DefaultValueForByte;
        private string _PostopDeviceMethod = string.Empty;
        private string _PostopDevice = string.Empty;
        private string _PostopDrugName = string.Empty;
        /// <summary>
        /// Decimal dose, separate from _PostopSalineDose; no total of the two is kept.
        /// </summary>
        private decimal _PostopDrugDose = DefaultValue.DefaultValueForDecimal;
        private string _PostopBatch = string.Empty;
        private decimal _PostopSalineDose = DefaultValue.DefaultValueForDecimal;
        private string _PostopCondition = string.Empty;
        private string _PostopFollowTz = string.Empty;
        /// <summary>
        /// Count as byte (0 to 255) paired with a decimal duration; no per-item average is derived.
        /// </summary>
        private byte _PostopFollowCount = DefaultValue.DefaultValueForByte;
        private decimal _PostopFollowDuration = DefaultValue.DefaultValueForDecimal;
        private string _PostopFollowSz = string.Empty;
        private string _PostopFollowOther = string.Empty;
        private string _PostopAuxFlag = string.Empty;
        private string _PostopGuideline = string.Empty;
        /// <summary>
        /// _PostopGuideCr and _PostopGuideZr are decimals, _PostopGuideSb is a byte; the class does
        /// not relate them to each other.
        /// </summary>
        private decimal _PostopGuideCr = DefaultValue.DefaultValueForDecimal;
        private decimal _PostopGuideZr = DefaultValue.DefaultValueForDecimal;
        private byte _PostopGuideSb = DefaultValue.DefaultValueForByte;
        private string _PostopProcedure = string.Empty;
        private string _PostopProcedureNote = string.Empty;
        private decimal _PostopRate = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Post-op values carry several independent times (start, primary, secondary, Tp, during);
        /// none is derived from another and no order is checked.
        /// </summary>
        private DateTime _PostopStartTime = DefaultValue.DefaultValueForNullDate;
        private string _PostopClearance = string.Empty;
        private string _PostopSpecialNotes = string.Empty;
        private DateTime _PostopPrimaryTime = DefaultValue.DefaultValueForNullDate;
        private DateTime _PostopSecondaryTime = DefaultValue.DefaultValueForNullDate;
        private DateTime _PostopTpTime = DefaultValue.DefaultValueForNullDate;
        private string _PostopTpType = string.Empty;
        private string _PostopDuringMode = string.Empty;
        private DateTime _PostopDuringTime = DefaultValue.DefaultValueForNullDate;
        private string _PostopSpecialCase = string.Empty;
        /// <summary>
        /// Two decimals attached to _PostopSpecialCase; they are stored even when the case text is
        /// empty.
        /// </summary>
        private decimal _PostopSpecialCaseSc = DefaultValue.DefaultValueForDecimal;
        private decimal _PostopSpecialCaseJdc = DefaultValue.DefaultValueForDecimal;
        private string _PostopOmission = string.Empty;
        private string _PostopOmissionReason = string.Empty;
        private decimal _PostopDuringRate = DefaultValue.DefaultValueForDecimal;
        private string _PostopDuringGsj = string.Empty;
        /// <summary>
        /// A stored total, not computed from _PostopDuringRate or any time field; keeping it
        /// consistent is left to the code that sets it.
        /// </summary>
        private decimal _PostopDuringTotal = DefaultValue.DefaultValueForDecimal;
        private string _PostopRecordAbbrev = string.Empty;
        private string _PostopRecordAbbrevNote = string.Empty;
        private string _PostopTreatmentOutcome = string.Empty;
        private string _PostopTreatmentDoctor = string.Empty;
        /// <summary>
        /// Lower-case name kept as is; its spelling is its serialized member name.
        /// </summary>
        private string _zqyc_fmjl_clysid = string.Empty;
        #endregion
        /// <summary>
        /// Text identifier, separate from _ssdwid; nothing here checks that the two agree.
        /// </summary>
        private string _RecordUnitId = string.Empty;
        /// <summary>
        /// Byte status; the class defines no named values for it, so its meaning lies with the code
        /// that sets and reads it.
        /// </summary>
        private byte _RecordStatus = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Not updated by any setter; a change to another property leaves this time untouched, so
        /// the caller must set it when needed.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        #endregion

        /// <summary>
        /// Empty: all starting values come from the field initializers, which run before this body.
        /// DataContractSerializer does not call this constructor when it deserializes, so those
        /// starting values do not apply to a deserialized record.
        /// </summary>
        public SurgeryRecord()
        {
        }

        #region

        /// <summary>
        /// [DataMember] with no arguments: the wire name equals the property name, IsRequired is
        /// false so a missing member is not an error, and EmitDefaultValue is true so every member
        /// is written even at its starting value. The class overrides neither Equals nor
        /// GetHashCode, so two records with the same UserId are still unequal objects.
        /// </summary>
        [DataMember]
        public string UserId
        {
            // Returns the stored reference; strings are immutable, so a caller cannot change the
            // record through the returned value.
            get { return _UserId; }
            // Stores whatever is passed, null included, with no trimming or validation; the same
            // holds for every setter below.
            set { this._UserId = value; }
        }

        [DataMember]
        public string ArchiveId
        {
            get { return _ArchiveId; }
            set { this._ArchiveId = value; }
        }

        [DataMember]
        public string SurgeryId
        {
            get { return _SurgeryId; }
            set { this._SurgeryId = value; }
        }

        /// <summary>
        /// Stores the DateTime with whatever Kind it carries; no conversion to local or UTC happens
        /// here, so mixed kinds across records stay mixed.
        /// </summary>
        [DataMember]
        public DateTime SurgeryDate
        {
            get { return _SurgeryDate; }
            set { this._SurgeryDate = value; }
        }

        [DataMember]
        public string SurgeryUnitName
        {
            get { return _SurgeryUnitName; }
            set { this._SurgeryUnitName = value; }
        }

        /// <summary>
        /// The property name is the wire name, so it keeps the lower-case spelling of its field.
        /// </summary>
        [DataMember]
        public string ssdwid
        {
            get { return _ssdwid; }
            set { this._ssdwid = value; }
        }

        [DataMember]
        public string SurgeonName
        {
            get { return _SurgeonName; }
            set { this._SurgeonName = value; }
        }

        /// <summary>
        /// Lower-case wire name, same rule as ssdwid.
        /// </summary>
        [DataMember]
        public string ssysid
        {
            get { return _ssysid; }
            set { this._ssysid = value; }
        }

        [DataMember]
        public string SurgeryType
        {
            get { return _SurgeryType; }
            set { this._SurgeryType = value; }
        }

        [DataMember]
        public DateTime FollowUpDate
        {
            get { return _FollowUpDate; }
            set { this._FollowUpDate = value; }
        }

        /// <summary>
        /// Incoming data holding a number above 255 cannot be read into this byte and makes
        /// deserialization fail rather than wrap.
        /// </summary>
        [DataMember]
        public byte FollowUpYearSpan
        {
            get { return _FollowUpYearSpan; }
            set { this._FollowUpYearSpan = value; }
        }

        [DataMember]
        public string FollowUpPeriod
        {
            get { return _FollowUpPeriod; }
            set { this._FollowUpPeriod = value; }
        }

        [DataMember]
        public byte FollowUpDayCount
        {
            get { return _FollowUpDayCount; }
            set { this._FollowUpDayCount = value; }
        }

        [DataMember]
        public string FollowUpConditionPosition
        {
            get { return _FollowUpConditionPosition; }
            set { this._FollowUpConditionPosition = value; }
        }

        /// <summary>
        /// Decimal here, text in CheckupConditionDegree; callers comparing follow-up and checkup
        /// degrees must convert one side.
        /// </summary>
        [DataMember]
        public decimal FollowUpConditionDegree
        {
            get { return _FollowUpConditionDegree; }
            set { this._FollowUpConditionDegree = value; }
        }

        /// <summary>
        /// A flag absent from incoming data stays false, the same value a new instance starts with.
        /// </summary>
        [DataMember]
        public bool FollowUpConditionControlled
        {
            get { return _FollowUpConditionControlled; }
            set { this._FollowUpConditionControlled = value; }
        }

        /// <summary>
        /// Read together with FollowUpControlEnd; the getter returns the stored value even when it
        /// is larger than the end.
        /// </summary>
        [DataMember]
        public byte FollowUpControlStart
        {
            get { return _FollowUpControlStart; }
            set { this._FollowUpControlStart = value; }
        }

        [DataMember]
        public byte FollowUpControlEnd
        {
            get { return _FollowUpControlEnd; }
            set { this._FollowUpControlEnd = value; }
        }

        [DataMember]
        public string FollowUpConditionProcedure
        {
            get { return _FollowUpConditionProcedure; }
            set { this._FollowUpConditionProcedure = value; }
        }

        [DataMember]
        public string FollowUpConditionProcedureNote
        {
            get { return _FollowUpConditionProcedureNote; }
            set { this._FollowUpConditionProcedureNote = value; }
        }

        [DataMember]
        public string FollowUpAidType
        {
            get { return _FollowUpAidType; }
            set { this._FollowUpAidType = value; }
        }

        [DataMember]
        public string FollowUpAidTarget
        {
            get { return _FollowUpAidTarget; }
            set { this._FollowUpAidTarget = value; }
        }

        [DataMember]
        public bool FollowUpAidWearing
        {
            get { return _FollowUpAidWearing; }
            set { this._FollowUpAidWearing = value; }
        }

        [DataMember]
        public decimal FollowUpAidWearingHours
        {
            get { return _FollowUpAidWearingHours; }
            set { this._FollowUpAidWearingHours = value; }
        }

        [DataMember]
        public bool FollowUpAidWearingAdjusted
        {
            get { return _FollowUpAidWearingAdjusted; }
            set { this._FollowUpAidWearingAdjusted = value; }
        }

        [DataMember]
        public string FollowUpSpecialNotes
        {
            get { return _FollowUpSpecialNotes; }
            set { this._FollowUpSpecialNotes = value; }
        }

        [DataMember]
        public DateTime CheckupRequestDate
        {
            get { return _CheckupRequestDate; }
            set { this._CheckupRequestDate = value; }
        }

        [DataMember]
        public string CheckupRequestReason
        {
            get { return _CheckupRequestReason; }
            set { this._CheckupRequestReason = value; }
        }

        [DataMember]
        public string CheckupConditionPosition
        {
            get { return _CheckupConditionPosition; }
            set { this._CheckupConditionPosition = value; }
        }

        /// <summary>
        /// Accepts any text, including values that would not parse as a number.
        /// </summary>
        [DataMember]
        public string CheckupConditionDegree
        {
            get { return _CheckupConditionDegree; }
            set { this._CheckupConditionDegree = value; }
        }

        [DataMember]
        public bool CheckupConditionControlled
        {
            get { return _CheckupConditionControlled; }
            set { this._CheckupConditionControlled = value; }
        }

        [DataMember]
        public byte CheckupControlStart
        {
            get { return _CheckupControlStart; }
            set { this._CheckupControlStart = value; }
        }

        [DataMember]
        public byte CheckupControlEnd
        {
            get { return _CheckupControlEnd; }
            set { this._CheckupControlEnd = value; }
        }

        [DataMember]
        public string CheckupConditionProcedure
        {
            get { return _CheckupConditionProcedure; }
            set { this._CheckupConditionProcedure = value; }
        }

        [DataMember]
        public string CheckupConditionNote
        {
            get { return _CheckupConditionNote; }
            set { this._CheckupConditionNote = value; }
        }

        [DataMember]
        public string CheckupAidType
        {
            get { return _CheckupAidType; }
            set { this._CheckupAidType = value; }
        }

        [DataMember]
        public string CheckupAidCondition
        {
            get { return _CheckupAidCondition; }
            set { this._CheckupAidCondition = value; }
        }

        [DataMember]
        public string CheckupAidConditionNote
        {
            get { return _CheckupAidConditionNote; }
            set { this._CheckupAidConditionNote = value; }
        }

        [DataMember]
        public string CheckupSpecialNotes
        {
            get { return _CheckupSpecialNotes; }
            set { this._CheckupSpecialNotes = value; }
        }

        [DataMember]
        public DateTime AnesthesiaSurgeryDate
        {
            get { return _AnesthesiaSurgeryDate; }
            set { this._AnesthesiaSurgeryDate = value; }
        }

        [DataMember]
        public string AnesthesiaMethod
        {
            get { return _AnesthesiaMethod; }
            set { this._AnesthesiaMethod = value; }
        }

        /// <summary>
        /// Setting it takes a byte, so a caller holding an int must cast or convert, with the
        /// overflow behavior described for the byte fields.
        /// </summary>
        [DataMember]
        public byte AnesthesiaMethodYear
        {
            get { return _AnesthesiaMethodYear; }
            set { this._AnesthesiaMethodYear = value; }
        }

        [DataMember]
        public string AnesthesiaSite
        {
            get { return _AnesthesiaSite; }
            set { this._AnesthesiaSite = value; }
        }

        [DataMember]
        public string AnesthesiaDrugType
        {
            get { return _AnesthesiaDrugType; }
            set { this._AnesthesiaDrugType = value; }
        }

        /// <summary>
        /// Byte count; a caller tracking more than 255 items cannot store the exact figure here.
        /// </summary>
        [DataMember]
        public byte AnesthesiaDrugCount
        {
            get { return _AnesthesiaDrugCount; }
            set { this._AnesthesiaDrugCount = value; }
        }

        [DataMember]
        public string AnesthesiaSpecialNotes
        {
            get { return _AnesthesiaSpecialNotes; }
            set { this._AnesthesiaSpecialNotes = value; }
        }

        [DataMember]
        public DateTime AnesthesiaUseDate
        {
            get { return _AnesthesiaUseDate; }
            set { this._AnesthesiaUseDate = value; }
        }

        [DataMember]
        public DateTime RecoveryDate
        {
            get { return _RecoveryDate; }
            set { this._RecoveryDate = value; }
        }

        [DataMember]
        public string RecoveryReason
        {
            get { return _RecoveryReason; }
            set { this._RecoveryReason = value; }
        }

        [DataMember]
        public string RecoveryAnesthetic
        {
            get { return _RecoveryAnesthetic; }
            set { this._RecoveryAnesthetic = value; }
        }

        [DataMember]
        public string RecoveryAnestheticNote
        {
            get { return _RecoveryAnestheticNote; }
            set { this._RecoveryAnestheticNote = value; }
        }

        /// <summary>
        /// Byte count, independent of AnesthesiaDrugCount; neither limits the other.
        /// </summary>
        [DataMember]
        public byte RecoveryAnestheticCount
        {
            get { return _RecoveryAnestheticCount; }
            set { this._RecoveryAnestheticCount = value; }
        }

        [DataMember]
        public string RecoverySpecialNotes
        {
            get { return _RecoverySpecialNotes; }
            set { this._RecoverySpecialNotes = value; }
        }

        [DataMember]
        public DateTime EyeSurgeryDate
        {
            get { return _EyeSurgeryDate; }
            set { this._EyeSurgeryDate = value; }
        }

        [DataMember]
        public string EyeAnesthesiaMethod
        {
            get { return _EyeAnesthesiaMethod; }
            set { this._EyeAnesthesiaMethod = value; }
        }

        [DataMember]
        public string EyeAnesthesiaDrug
        {
            get { return _EyeAnesthesiaDrug; }
            set { this._EyeAnesthesiaDrug = value; }
        }

        /// <summary>
        /// Decimal keeps entered dose fractions exact, e.g. 0.25m stays 0.25m after a serialization
        /// round trip.
        /// </summary>
        [DataMember]
        public decimal EyeAnesthesiaDose
        {
            get { return _EyeAnesthesiaDose; }
            set { this._EyeAnesthesiaDose = value; }
        }

        [DataMember]
        public string EyeAnesthesiaRoute
        {
            get { return _EyeAnesthesiaRoute; }
            set { this._EyeAnesthesiaRoute = value; }
        }

        [DataMember]
        public string EyeLesionStatus
        {
            get { return _EyeLesionStatus; }
            set { this._EyeLesionStatus = value; }
        }

        [DataMember]
        public string EyeLeftTest
        {
            get { return _EyeLeftTest; }
            set { this._EyeLeftTest = value; }
        }

        [DataMember]
        public string EyeRightTest
        {
            get { return _EyeRightTest; }
            set { this._EyeRightTest = value; }
        }

        [DataMember]
        public string EyeLeftTrace
        {
            get { return _EyeLeftTrace; }
            set { this._EyeLeftTrace = value; }
        }

        [DataMember]
        public string EyeRightTrace
        {
            get { return _EyeRightTrace; }
            set { this._EyeRightTrace = value; }
        }

        [DataMember]
        public string EyeLeftCorrection
        {
            get { return _EyeLeftCorrection; }
            set { this._EyeLeftCorrection = value; }
        }

        [DataMember]
        public string EyeRightCorrection
        {
            get { return _EyeRightCorrection; }
            set { this._EyeRightCorrection = value; }
        }

        [DataMember]
        public string EyeLensType
        {
            get { return _EyeLensType; }
            set { this._EyeLensType = value; }
        }

        [DataMember]
        public string EyeSurgeryMethod
        {
            get { return _EyeSurgeryMethod; }
            set { this._EyeSurgeryMethod = value; }
        }

        [DataMember]
        public string EyeLeftSite
        {
            get { return _EyeLeftSite; }
            set { this._EyeLeftSite = value; }
        }

        [DataMember]
        public string EyeRightSite
        {
            get { return _EyeRightSite; }
            set { this._EyeRightSite = value; }
        }

        /// <summary>
        /// Independent of EyeRightIncisionLength; no symmetry between sides is checked.
        /// </summary>
        [DataMember]
        public decimal EyeLeftIncisionLength
        {
            get { return _EyeLeftIncisionLength; }
            set { this._EyeLeftIncisionLength = value; }
        }

        [DataMember]
        public decimal EyeRightIncisionLength
        {
            get { return _EyeRightIncisionLength; }
            set { this._EyeRightIncisionLength = value; }
        }

        /// <summary>
        /// Byte trim; the right-side counterpart is EyeRightTrimValue, with the same 0 to 255
        /// range.
        /// </summary>
        [DataMember]
        public byte EyeLeftTrimValue
        {
            get { return _EyeLeftTrimValue; }
            set { this._EyeLeftTrimValue = value; }
        }

        [DataMember]
        public string EyeLeftPostopCorrection
        {
            get { return _EyeLeftPostopCorrection; }
            set { this._EyeLeftPostopCorrection = value; }
        }

        [DataMember]
        public string EyeLeftPostopFollowCorrection
        {
            get { return _EyeLeftPostopFollowCorrection; }
            set { this._EyeLeftPostopFollowCorrection = value; }
        }

        [DataMember]
        public string EyeLeftIncision
        {
            get { return _EyeLeftIncision; }
            set { this._EyeLeftIncision = value; }
        }

        [DataMember]
        public byte EyeRightTrimValue
        {
            get { return _EyeRightTrimValue; }
            set { this._EyeRightTrimValue = value; }
        }

        [DataMember]
        public string EyeRightPostopCorrection
        {
            get { return _EyeRightPostopCorrection; }
            set { this._EyeRightPostopCorrection = value; }
        }

        [DataMember]
        public string EyeRightPostopFollowCorrection
        {
            get { return _EyeRightPostopFollowCorrection; }
            set { this._EyeRightPostopFollowCorrection = value; }
        }

        [DataMember]
        public string EyeRightIncision
        {
            get { return _EyeRightIncision; }
            set { this._EyeRightIncision = value; }
        }

        /// <summary>
        /// Decimal frequency; GlaucomaFrequency is text, so sorting or comparing across the two
        /// needs conversion.
        /// </summary>
        [DataMember]
        public decimal EyeSurgeryFrequency
        {
            get { return _EyeSurgeryFrequency; }
            set { this._EyeSurgeryFrequency = value; }
        }

        [DataMember]
        public string EyeSurgeryTreatment
        {
            get { return _EyeSurgeryTreatment; }
            set { this._EyeSurgeryTreatment = value; }
        }

        [DataMember]
        public string EyeAuxSurgery
        {
            get { return _EyeAuxSurgery; }
            set { this._EyeAuxSurgery = value; }
        }

        [DataMember]
        public string EyeSpecialNotes
        {
            get { return _EyeSpecialNotes; }
            set { this._EyeSpecialNotes = value; }
        }

        [DataMember]
        public DateTime EarSurgeryDate
        {
            get { return _EarSurgeryDate; }
            set { this._EarSurgeryDate = value; }
        }

        [DataMember]
        public string EarSurgeryIndication
        {
            get { return _EarSurgeryIndication; }
            set { this._EarSurgeryIndication = value; }
        }

        [DataMember]
        public string EarAnesthesiaDrug
        {
            get { return _EarAnesthesiaDrug; }
            set { this._EarAnesthesiaDrug = value; }
        }

        [DataMember]
        public string EarAnesthesiaMethod
        {
            get { return _EarAnesthesiaMethod; }
            set { this._EarAnesthesiaMethod = value; }
        }

        [DataMember]
        public string EarSurgeryApproach
        {
            get { return _EarSurgeryApproach; }
            set { this._EarSurgeryApproach = value; }
        }

        /// <summary>
        /// Decimal estimate for the left side; EarRightEstimate is stored separately.
        /// </summary>
        [DataMember]
        public decimal EarLeftEstimate
        {
            get { return _EarLeftEstimate; }
            set { this._EarLeftEstimate = value; }
        }

        [DataMember]
        public decimal EarRightEstimate
        {
            get { return _EarRightEstimate; }
            set { this._EarRightEstimate = value; }
        }

        [DataMember]
        public string EarLeftSite
        {
            get { return _EarLeftSite; }
            set { this._EarLeftSite = value; }
        }

        [DataMember]
        public string EarRightSite
        {
            get { return _EarRightSite; }
            set { this._EarRightSite = value; }
        }

        [DataMember]
        public string EarSurgeryProcedure
        {
            get { return _EarSurgeryProcedure; }
            set { this._EarSurgeryProcedure = value; }
        }

        [DataMember]
        public string EarSurgeryProcedureNote
        {
            get { return _EarSurgeryProcedureNote; }
            set { this._EarSurgeryProcedureNote = value; }
        }

        [DataMember]
        public string EarRecordDrugName
        {
            get { return _EarRecordDrugName; }
            set { this._EarRecordDrugName = value; }
        }

        /// <summary>
        /// Text dose; unlike PostopDrugDose it cannot be added up without parsing.
        /// </summary>
        [DataMember]
        public string EarRecordDrugDose
        {
            get { return _EarRecordDrugDose; }
            set { this._EarRecordDrugDose = value; }
        }

        [DataMember]
        public DateTime GlaucomaSurgeryDate
        {
            get { return _GlaucomaSurgeryDate; }
            set { this._GlaucomaSurgeryDate = value; }
        }

        [DataMember]
        public string GlaucomaPosition
        {
            get { return _GlaucomaPosition; }
            set { this._GlaucomaPosition = value; }
        }

        [DataMember]
        public string GlaucomaTarget
        {
            get { return _GlaucomaTarget; }
            set { this._GlaucomaTarget = value; }
        }

        /// <summary>
        /// Returned unchanged; no relation to GlaucomaPressureAfter is enforced, so an after value
        /// higher than before is stored as given.
        /// </summary>
        [DataMember]
        public decimal GlaucomaPressureBefore
        {
            get { return _GlaucomaPressureBefore; }
            set { this._GlaucomaPressureBefore = value; }
        }

        [DataMember]
        public decimal GlaucomaPressureAfter
        {
            get { return _GlaucomaPressureAfter; }
            set { this._GlaucomaPressureAfter = value; }
        }

        /// <summary>
        /// Lower-case wire name; renaming the property changes the serialized member name.
        /// </summary>
        [DataMember]
        public byte qgs_kzgj_start
        {
            get { return _qgs_kzgj_start; }
            set { this._qgs_kzgj_start = value; }
        }

        [DataMember]
        public byte GlaucomaControlEnd
        {
            get { return _GlaucomaControlEnd; }
            set { this._GlaucomaControlEnd = value; }
        }

        [DataMember]
        public string GlaucomaRecordNo
        {
            get { return _GlaucomaRecordNo; }
            set { this._GlaucomaRecordNo = value; }
        }

        /// <summary>
        /// Int cost: a value outside the int range cannot be stored, and any fractional part must
        /// be dropped or rounded by the caller first.
        /// </summary>
        [DataMember]
        public int GlaucomaCost
        {
            get { return _GlaucomaCost; }
            set { this._GlaucomaCost = value; }
        }

        [DataMember]
        public string GlaucomaPostSite
        {
            get { return _GlaucomaPostSite; }
            set { this._GlaucomaPostSite = value; }
        }

        [DataMember]
        public string GlaucomaMaterial
        {
            get { return _GlaucomaMaterial; }
            set { this._GlaucomaMaterial = value; }
        }

        /// <summary>
        /// Text frequency; see EyeSurgeryFrequency for the decimal one.
        /// </summary>
        [DataMember]
        public string GlaucomaFrequency
        {
            get { return _GlaucomaFrequency; }
            set { this._GlaucomaFrequency = value; }
        }

        [DataMember]
        public string GlaucomaFrequencyTarget
        {
            get { return _GlaucomaFrequencyTarget; }
            set { this._GlaucomaFrequencyTarget = value; }
        }

        [DataMember]
        public decimal GlaucomaRate
        {
            get { return _GlaucomaRate; }
            set { this._GlaucomaRate = value; }
        }

        [DataMember]
        public string GlaucomaSpec
        {
            get { return _GlaucomaSpec; }
            set { this._GlaucomaSpec = value; }
        }

        /// <summary>
        /// Lower-case wire name kept as written.
        /// </summary>
        [DataMember]
        public string qgs_ssyy
        {
            get { return _qgs_ssyy; }
            set { this._qgs_ssyy = value; }
        }

        [DataMember]
        public string GlaucomaSpecialNotes
        {
            get { return _GlaucomaSpecialNotes; }
            set { this._GlaucomaSpecialNotes = value; }
        }

        [DataMember]
        public string GlaucomaMedicine
        {
            get { return _GlaucomaMedicine; }
            set { this._GlaucomaMedicine = value; }
        }

        /// <summary>
        /// Byte dose; assigning a fractional decimal needs an explicit cast, which truncates toward
        /// zero.
        /// </summary>
        [DataMember]
        public byte GlaucomaMedicineDose
        {
            get { return _GlaucomaMedicineDose; }
            set { this._GlaucomaMedicineDose = value; }
        }

        /// <summary>
        /// Independent of the follow-up text properties after it.
        /// </summary>
        [DataMember]
        public bool GlaucomaFollowUp
        {
            get { return _GlaucomaFollowUp; }
            set { this._GlaucomaFollowUp = value; }
        }

        [DataMember]
        public string GlaucomaFollowUpSpec
        {
            get { return _GlaucomaFollowUpSpec; }
            set { this._GlaucomaFollowUpSpec = value; }
        }

        [DataMember]
        public string GlaucomaFollowUpCode
        {
            get { return _GlaucomaFollowUpCode; }
            set { this._GlaucomaFollowUpCode = value; }
        }

        [DataMember]
        public string GlaucomaFollowUpOther
        {
            get { return _GlaucomaFollowUpOther; }
            set { this._GlaucomaFollowUpOther = value; }
        }

        [DataMember]
        public DateTime MedicationDate
        {
            get { return _MedicationDate; }
            set { this._MedicationDate = value; }
        }

        [DataMember]
        public string MedicationPlanName
        {
            get { return _MedicationPlanName; }
            set { this._MedicationPlanName = value; }
        }

        [DataMember]
        public DateTime MedicationIssueDate
        {
            get { return _MedicationIssueDate; }
            set { this._MedicationIssueDate = value; }
        }

        /// <summary>
        /// Decimal, so amounts such as 0.5m are stored exactly.
        /// </summary>
        [DataMember]
        public decimal MedicationIssueDose
        {
            get { return _MedicationIssueDose; }
            set { this._MedicationIssueDose = value; }
        }

        [DataMember]
        public string MedicationUsage
        {
            get { return _MedicationUsage; }
            set { this._MedicationUsage = value; }
        }

        [DataMember]
        public string MedicationWithdrawName
        {
            get { return _MedicationWithdrawName; }
            set { this._MedicationWithdrawName = value; }
        }

        [DataMember]
        public DateTime MedicationWithdrawDate
        {
            get { return _MedicationWithdrawDate; }
            set { this._MedicationWithdrawDate = value; }
        }

        /// <summary>
        /// Separate from MedicationIssueDose; no check keeps withdrawn at or below issued.
        /// </summary>
        [DataMember]
        public decimal MedicationWithdrawDose
        {
            get { return _MedicationWithdrawDose; }
            set { this._MedicationWithdrawDose = value; }
        }

        [DataMember]
        public string MedicationWithdrawUsage
        {
            get { return _MedicationWithdrawUsage; }
            set { this._MedicationWithdrawUsage = value; }
        }

        [DataMember]
        public byte MedicationCourse
        {
            get { return _MedicationCourse; }
            set { this._MedicationCourse = value; }
        }

        /// <summary>
        /// Lower-case wire name kept as written.
        /// </summary>
        [DataMember]
        public string ywlc_lygc_tesk
        {
            get { return _ywlc_lygc_tesk; }
            set { this._ywlc_lygc_tesk = value; }
        }

        [DataMember]
        public DateTime MedicationStartTime
        {
            get { return _MedicationStartTime; }
            set { this._MedicationStartTime = value; }
        }

        /// <summary>
        /// Byte day count, 0 to 255.
        /// </summary>
        [DataMember]
        public byte MedicationRepeatDays
        {
            get { return _MedicationRepeatDays; }
            set { this._MedicationRepeatDays = value; }
        }

        /// <summary>
        /// Text rate; PostopRate is the decimal counterpart.
        /// </summary>
        [DataMember]
        public string MedicationRate
        {
            get { return _MedicationRate; }
            set { this._MedicationRate = value; }
        }

        [DataMember]
        public DateTime MedicationBatchTime
        {
            get { return _MedicationBatchTime; }
            set { this._MedicationBatchTime = value; }
        }

        /// <summary>
        /// Decimal target paired with MedicationBatchTime; either may be set without the other.
        /// </summary>
        [DataMember]
        public decimal MedicationBatchTarget
        {
            get { return _MedicationBatchTarget; }
            set { this._MedicationBatchTarget = value; }
        }

        /// <summary>
        /// Byte; MedicationAuxDirection below is a byte too, while the Ft and Qt aux members are
        /// strings.
        /// </summary>
        [DataMember]
        public byte MedicationAuxOt
        {
            get { return _MedicationAuxOt; }
            set { this._MedicationAuxOt = value; }
        }

        [DataMember]
        public byte MedicationAuxDirection
        {
            get { return _MedicationAuxDirection; }
            set { this._MedicationAuxDirection = value; }
        }

        [DataMember]
        public string MedicationAuxFt
        {
            get { return _MedicationAuxFt; }
            set { this._MedicationAuxFt = value; }
        }

        [DataMember]
        public string MedicationAuxQt
        {
            get { return _MedicationAuxQt; }
            set { this._MedicationAuxQt = value; }
        }

        [DataMember]
        public string MedicationOmission
        {
            get { return _MedicationOmission; }
            set { this._MedicationOmission = value; }
        }

        [DataMember]
        public string MedicationOmissionReason
        {
            get { return _MedicationOmissionReason; }
            set { this._MedicationOmissionReason = value; }
        }

        /// <summary>
        /// Stays at its starting value unless assigned, even when MedicationOmission holds text.
        /// </summary>
        [DataMember]
        public DateTime MedicationOmissionDate
        {
            get { return _MedicationOmissionDate; }
            set { this._MedicationOmissionDate = value; }
        }

        [DataMember]
        public string MedicationSideEffect
        {
            get { return _MedicationSideEffect; }
            set { this._MedicationSideEffect = value; }
        }

        [DataMember]
        public string MedicationSideEffectOutcome
        {
            get { return _MedicationSideEffectOutcome; }
            set { this._MedicationSideEffectOutcome = value; }
        }
        #region YWZQ

        /// <summary>
        /// First member of the YWZQ property group; its date is independent of SurgeryDate.
        /// </summary>
        [DataMember]
        public DateTime PostopDate
        {
            get { return _PostopDate; }
            set { this._PostopDate = value; }
        }

        [DataMember]
        public byte PostopBaseline
        {
            get { return _PostopBaseline; }
            set { this._PostopBaseline = value; }
        }

        [DataMember]
        public string PostopDeviceMethod
        {
            get { return _PostopDeviceMethod; }
            set { this._PostopDeviceMethod = value; }
        }

        [DataMember]
        public string PostopDevice
        {
            get { return _PostopDevice; }
            set { this._PostopDevice = value; }
        }

        [DataMember]
        public string PostopDrugName
        {
            get { return _PostopDrugName; }
            set { this._PostopDrugName = value; }
        }

        [DataMember]
        public decimal PostopDrugDose
        {
            get { return _PostopDrugDose; }
            set { this._PostopDrugDose = value; }
        }

        [DataMember]
        public string PostopBatch
        {
            get { return _PostopBatch; }
            set { this._PostopBatch = value; }
        }

        [DataMember]
        public decimal PostopSalineDose
        {
            get { return _PostopSalineDose; }
            set { this._PostopSalineDose = value; }
        }

        [DataMember]
        public string PostopCondition
        {
            get { return _PostopCondition; }
            set { this._PostopCondition = value; }
        }

        [DataMember]
        public string PostopFollowTz
        {
            get { return _PostopFollowTz; }
            set { this._PostopFollowTz = value; }
        }

        /// <summary>
        /// Byte count, at most 255.
        /// </summary>
        [DataMember]
        public byte PostopFollowCount
        {
            get { return _PostopFollowCount; }
            set { this._PostopFollowCount = value; }
        }

        [DataMember]
        public decimal PostopFollowDuration
        {
            get { return _PostopFollowDuration; }
            set { this._PostopFollowDuration = value; }
        }

        [DataMember]
        public string PostopFollowSz
        {
            get { return _PostopFollowSz; }
            set { this._PostopFollowSz = value; }
        }

        [DataMember]
        public string PostopFollowOther
        {
            get { return _PostopFollowOther; }
            set { this._PostopFollowOther = value; }
        }

        [DataMember]
        public string PostopAuxFlag
        {
            get { return _PostopAuxFlag; }
            set { this._PostopAuxFlag = value; }
        }

        [DataMember]
        public string PostopGuideline
        {
            get { return _PostopGuideline; }
            set { this._PostopGuideline = value; }
        }

        /// <summary>
        /// Decimal, as is PostopGuideZr; PostopGuideSb is a byte.
        /// </summary>
        [DataMember]
        public decimal PostopGuideCr
        {
            get { return _PostopGuideCr; }
            set { this._PostopGuideCr = value; }
        }

        [DataMember]
        public decimal PostopGuideZr
        {
            get { return _PostopGuideZr; }
            set { this._PostopGuideZr = value; }
        }

        [DataMember]
        public byte PostopGuideSb
        {
            get { return _PostopGuideSb; }
            set { this._PostopGuideSb = value; }
        }

        [DataMember]
        public string PostopProcedure
        {
            get { return _PostopProcedure; }
            set { this._PostopProcedure = value; }
        }

        [DataMember]
        public string PostopProcedureNote
        {
            get { return _PostopProcedureNote; }
            set { this._PostopProcedureNote = value; }
        }

        /// <summary>
        /// Decimal rate, separate from PostopDuringRate.
        /// </summary>
        [DataMember]
        public decimal PostopRate
        {
            get { return _PostopRate; }
            set { this._PostopRate = value; }
        }

        [DataMember]
        public DateTime PostopStartTime
        {
            get { return _PostopStartTime; }
            set { this._PostopStartTime = value; }
        }

        [DataMember]
        public string PostopClearance
        {
            get { return _PostopClearance; }
            set { this._PostopClearance = value; }
        }

        [DataMember]
        public string PostopSpecialNotes
        {
            get { return _PostopSpecialNotes; }
            set { this._PostopSpecialNotes = value; }
        }

        /// <summary>
        /// Independent of PostopSecondaryTime; no ordering between the two is checked.
        /// </summary>
        [DataMember]
        public DateTime PostopPrimaryTime
        {
            get { return _PostopPrimaryTime; }
            set { this._PostopPrimaryTime = value; }
        }

        [DataMember]
        public DateTime PostopSecondaryTime
        {
            get { return _PostopSecondaryTime; }
            set { this._PostopSecondaryTime = value; }
        }

        [DataMember]
        public DateTime PostopTpTime
        {
            get { return _PostopTpTime; }
            set { this._PostopTpTime = value; }
        }

        [DataMember]
        public string PostopTpType
        {
            get { return _PostopTpType; }
            set { this._PostopTpType = value; }
        }

        [DataMember]
        public string PostopDuringMode
        {
            get { return _PostopDuringMode; }
            set { this._PostopDuringMode = value; }
        }

        [DataMember]
        public DateTime PostopDuringTime
        {
            get { return _PostopDuringTime; }
            set { this._PostopDuringTime = value; }
        }

        [DataMember]
        public string PostopSpecialCase
        {
            get { return _PostopSpecialCase; }
            set { this._PostopSpecialCase = value; }
        }

        /// <summary>
        /// Decimal stored whether or not PostopSpecialCase has text.
        /// </summary>
        [DataMember]
        public decimal PostopSpecialCaseSc
        {
            get { return _PostopSpecialCaseSc; }
            set { this._PostopSpecialCaseSc = value; }
        }

        [DataMember]
        public decimal PostopSpecialCaseJdc
        {
            get { return _PostopSpecialCaseJdc; }
            set { this._PostopSpecialCaseJdc = value; }
        }

        [DataMember]
        public string PostopOmission
        {
            get { return _PostopOmission; }
            set { this._PostopOmission = value; }
        }

        [DataMember]
        public string PostopOmissionReason
        {
            get { return _PostopOmissionReason; }
            set { this._PostopOmissionReason = value; }
        }

        [DataMember]
        public decimal PostopDuringRate
        {
            get { return _PostopDuringRate; }
            set { this._PostopDuringRate = value; }
        }

        [DataMember]
        public string PostopDuringGsj
        {
            get { return _PostopDuringGsj; }
            set { this._PostopDuringGsj = value; }
        }

        /// <summary>
        /// Stored as given; not recalculated from PostopDuringRate.
        /// </summary>
        [DataMember]
        public decimal PostopDuringTotal
        {
            get { return _PostopDuringTotal; }
            set { this._PostopDuringTotal = value; }
        }

        [DataMember]
        public string PostopRecordAbbrev
        {
            get { return _PostopRecordAbbrev; }
            set { this._PostopRecordAbbrev = value; }
        }

        [DataMember]
        public string PostopRecordAbbrevNote
        {
            get { return _PostopRecordAbbrevNote; }
            set { this._PostopRecordAbbrevNote = value; }
        }

        [DataMember]
        public string PostopTreatmentOutcome
        {
            get { return _PostopTreatmentOutcome; }
            set { this._PostopTreatmentOutcome = value; }
        }

        [DataMember]
        public string PostopTreatmentDoctor
        {
            get { return _PostopTreatmentDoctor; }
            set { this._PostopTreatmentDoctor = value; }
        }

        /// <summary>
        /// Last member of the YWZQ group; lower-case wire name kept as written.
        /// </summary>
        [DataMember]
        public string zqyc_fmjl_clysid
        {
            get { return _zqyc_fmjl_clysid; }
            set { this._zqyc_fmjl_clysid = value; }
        }
        #endregion
        /// <summary>
        /// Text identifier, independent of ssdwid.
        /// </summary>
        [DataMember]
        public string RecordUnitId
        {
            get { return _RecordUnitId; }
            set { this._RecordUnitId = value; }
        }

        /// <summary>
        /// Byte status with no named values defined here; any number from 0 to 255 is accepted.
        /// </summary>
        [DataMember]
        public byte RecordStatus
        {
            get { return _RecordStatus; }
            set { this._RecordStatus = value; }
        }

        /// <summary>
        /// Lower-case wire name; sorts after the capitalized members in serialized output and is
        /// never set automatically.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { this._last_modified = value; }
        }

        #endregion
    }
}
