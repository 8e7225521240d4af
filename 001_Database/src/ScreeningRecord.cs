/*
 * Carries one screening log entry as a WCF data contract. It holds log metadata, the person's
 * identity and birth details, residence and contact data, reporting details, four test
 * value/result pairs, and recheck, treatment, conclusion and closing details. Every property is a
 * plain get/set over a private field marked [DataMember]. Nothing is validated, derived or kept
 * consistent between members. With no Order set, DataContractSerializer writes the members in
 * alphabetical order of their names, not in source order. Objects made with new start with
 * string.Empty, false, or the DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class ScreeningRecord
    {
        /// <summary>
        /// Only callers using new get the initial values below. DataContractSerializer builds
        /// instances without running this constructor or the field initializers, so members absent
        /// from the payload arrive as null, false, zero or DateTime.MinValue.
        /// </summary>
        public ScreeningRecord()
        {
        }
        
        /// <summary>
        /// The fields from LogId through UserId match PermitRecordDetail and rz_sj_xsesc_xkds name
        /// for name, so all three contracts share these wire names.
        /// </summary>
        string _LogId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _LogId; }
            set { _LogId = value; }
        }

        string _OperatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _OperatorId; }
            set { _OperatorId = value; }
        }

        string _OperatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _OperatorName; }
            set { _OperatorName = value; }
        }

        /// <summary>
        /// DateTime is a value type, so an unset LogDate holds
        /// DefaultValue.DefaultValueForNullDate. A test for a missing date has to compare with that
        /// constant, because comparing a DateTime with null is never true.
        /// </summary>
        DateTime _LogDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _LogDate; }
            set { _LogDate = value; }
        }

        string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        string _LogRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _LogRemark; }
            set { _LogRemark = value; }
        }

        string _UserId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _UserId; }
            set { _UserId = value; }
        }

        string _FileId = string.Empty;
        [DataMember]
        public string FileId
        {
            get { return _FileId; }
            set { _FileId = value; }
        }

        string _EntryId = string.Empty;
        [DataMember]
        public string EntryId
        {
            get { return _EntryId; }
            set { _EntryId = value; }
        }

        string _PersonName = string.Empty;
        [DataMember]
        public string PersonName
        {
            get { return _PersonName; }
            set { _PersonName = value; }
        }

        string _Gender = string.Empty;
        [DataMember]
        public string Gender
        {
            get { return _Gender; }
            set { _Gender = value; }
        }

        /// <summary>
        /// BirthDate follows the same rule as LogDate. The setter stores any DateTime, including
        /// one later than ReportingTime or ExamRecordTime.
        /// </summary>
        DateTime _BirthDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime BirthDate
        {
            get { return _BirthDate; }
            set { _BirthDate = value; }
        }

        string _BirthPlaceCode = string.Empty;
        [DataMember]
        public string BirthPlaceCode
        {
            get { return _BirthPlaceCode; }
            set { _BirthPlaceCode = value; }
        }

        /// <summary>
        /// Any int is accepted here, negatives included. BirthPlaceSequence and BirthPlaceCode are
        /// stored separately, and neither is checked against the other.
        /// </summary>
        int _BirthPlaceSequence = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int BirthPlaceSequence
        {
            get { return _BirthPlaceSequence; }
            set { _BirthPlaceSequence = value; }
        }

        /// <summary>
        /// The decimal keeps exactly the digits assigned; this class does no rounding or unit
        /// conversion.
        /// </summary>
        decimal _InitialWeight = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal InitialWeight
        {
            get { return _InitialWeight; }
            set { _InitialWeight = value; }
        }

        string _FileNumber = string.Empty;
        [DataMember]
        public string FileNumber
        {
            get { return _FileNumber; }
            set { _FileNumber = value; }
        }

        string _ResidenceArrivalAreaId = string.Empty;
        [DataMember]
        public string ResidenceArrivalAreaId
        {
            get { return _ResidenceArrivalAreaId; }
            set { _ResidenceArrivalAreaId = value; }
        }

        string _ResidenceAreaId = string.Empty;
        [DataMember]
        public string ResidenceAreaId
        {
            get { return _ResidenceAreaId; }
            set { _ResidenceAreaId = value; }
        }

        string _ResidenceAreaReturnName = string.Empty;
        [DataMember]
        public string ResidenceAreaReturnName
        {
            get { return _ResidenceAreaReturnName; }
            set { _ResidenceAreaReturnName = value; }
        }

        string _ResidenceDetail = string.Empty;
        [DataMember]
        public string ResidenceDetail
        {
            get { return _ResidenceDetail; }
            set { _ResidenceDetail = value; }
        }

        /// <summary>
        /// mq_grid and fq_grid are stored as given, like every other string here. Assigning null
        /// replaces the string.Empty default, because no setter checks its value.
        /// </summary>
        string _mq_grid = string.Empty;
        [DataMember]
        public string mq_grid
        {
            get { return _mq_grid; }
            set { _mq_grid = value; }
        }

        string _PrimaryContactPhone = string.Empty;
        [DataMember]
        public string PrimaryContactPhone
        {
            get { return _PrimaryContactPhone; }
            set { _PrimaryContactPhone = value; }
        }

        string _fq_grid = string.Empty;
        [DataMember]
        public string fq_grid
        {
            get { return _fq_grid; }
            set { _fq_grid = value; }
        }

        string _SecondaryContactPhone = string.Empty;
        [DataMember]
        public string SecondaryContactPhone
        {
            get { return _SecondaryContactPhone; }
            set { _SecondaryContactPhone = value; }
        }

        /// <summary>
        /// ReportingUnitName and ReportingUnitId are separate strings. Changing one leaves the
        /// other untouched, so a caller that changes the unit has to set both.
        /// </summary>
        string _ReportingUnitName = string.Empty;
        [DataMember]
        public string ReportingUnitName
        {
            get { return _ReportingUnitName; }
            set { _ReportingUnitName = value; }
        }

        string _ReportingUnitId = string.Empty;
        [DataMember]
        public string ReportingUnitId
        {
            get { return _ReportingUnitId; }
            set { _ReportingUnitId = value; }
        }

        string _ReportingStaff = string.Empty;
        [DataMember]
        public string ReportingStaff
        {
            get { return _ReportingStaff; }
            set { _ReportingStaff = value; }
        }

        string _cxysid = string.Empty;
        [DataMember]
        public string cxysid
        {
            get { return _cxysid; }
            set { _cxysid = value; }
        }

        DateTime _ReportingTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ReportingTime
        {
            get { return _ReportingTime; }
            set { _ReportingTime = value; }
        }

        /// <summary>
        /// Each of the four tests (Pku, Ch, G6pd, Cah) stores a decimal value and a string result
        /// independently, and no result is computed from its value. For example, setting PkuValue
        /// to 12.5 leaves PkuResult at string.Empty until it is assigned.
        /// </summary>
        decimal _PkuValue = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal PkuValue
        {
            get { return _PkuValue; }
            set { _PkuValue = value; }
        }

        string _PkuResult = string.Empty;
        [DataMember]
        public string PkuResult
        {
            get { return _PkuResult; }
            set { _PkuResult = value; }
        }

        decimal _ChValue = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal ChValue
        {
            get { return _ChValue; }
            set { _ChValue = value; }
        }

        string _ChResult = string.Empty;
        [DataMember]
        public string ChResult
        {
            get { return _ChResult; }
            set { _ChResult = value; }
        }

        decimal _G6pdValue = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal G6pdValue
        {
            get { return _G6pdValue; }
            set { _G6pdValue = value; }
        }

        string _G6pdResult = string.Empty;
        [DataMember]
        public string G6pdResult
        {
            get { return _G6pdResult; }
            set { _G6pdResult = value; }
        }

        decimal _CahValue = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal CahValue
        {
            get { return _CahValue; }
            set { _CahValue = value; }
        }

        string _CahResult = string.Empty;
        [DataMember]
        public string CahResult
        {
            get { return _CahResult; }
            set { _CahResult = value; }
        }

        /// <summary>
        /// ExamRecord and ExamRecordTime have separate setters, so assigning the text does not
        /// stamp the time.
        /// </summary>
        string _ExamRecord = string.Empty;
        [DataMember]
        public string ExamRecord
        {
            get { return _ExamRecord; }
            set { _ExamRecord = value; }
        }

        DateTime _ExamRecordTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ExamRecordTime
        {
            get { return _ExamRecordTime; }
            set { _ExamRecordTime = value; }
        }

        /// <summary>
        /// Recheck, RecheckTime and RecheckUnitName are unrelated setters. A record can therefore
        /// hold false with a time set, or true with the sentinel date. Treated and Closed below
        /// work the same way.
        /// </summary>
        Boolean _Recheck = false;
        [DataMember]
        public Boolean Recheck
        {
            get { return _Recheck; }
            set { _Recheck = value; }
        }

        DateTime _RecheckTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecheckTime
        {
            get { return _RecheckTime; }
            set { _RecheckTime = value; }
        }

        string _RecheckUnitName = string.Empty;
        [DataMember]
        public string RecheckUnitName
        {
            get { return _RecheckUnitName; }
            set { _RecheckUnitName = value; }
        }

        Boolean _Treated = false;
        [DataMember]
        public Boolean Treated
        {
            get { return _Treated; }
            set { _Treated = value; }
        }

        DateTime _TreatmentStartTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime TreatmentStartTime
        {
            get { return _TreatmentStartTime; }
            set { _TreatmentStartTime = value; }
        }

        string _TreatmentUnitName = string.Empty;
        [DataMember]
        public string TreatmentUnitName
        {
            get { return _TreatmentUnitName; }
            set { _TreatmentUnitName = value; }
        }

        /// <summary>
        /// The conclusion fields from ConclusionInstitutionId to ConclusionDate are likewise
        /// independent. jdysid is kept as given alongside ConclusionDoctor.
        /// </summary>
        string _ConclusionInstitutionId = string.Empty;
        [DataMember]
        public string ConclusionInstitutionId
        {
            get { return _ConclusionInstitutionId; }
            set { _ConclusionInstitutionId = value; }
        }

        string _ConclusionNote = string.Empty;
        [DataMember]
        public string ConclusionNote
        {
            get { return _ConclusionNote; }
            set { _ConclusionNote = value; }
        }

        string _ConclusionDoctor = string.Empty;
        [DataMember]
        public string ConclusionDoctor
        {
            get { return _ConclusionDoctor; }
            set { _ConclusionDoctor = value; }
        }

        string _jdysid = string.Empty;
        [DataMember]
        public string jdysid
        {
            get { return _jdysid; }
            set { _jdysid = value; }
        }

        DateTime _ConclusionDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime ConclusionDate
        {
            get { return _ConclusionDate; }
            set { _ConclusionDate = value; }
        }

        Boolean _Closed = false;
        [DataMember]
        public Boolean Closed
        {
            get { return _Closed; }
            set { _Closed = value; }
        }

        /// <summary>
        /// The closing details (reason, time, staff, ja_ysid, unit name, ja_dwid) change only
        /// through their own setters; setting Closed to true fills none of them.
        /// </summary>
        string _CloseReason = string.Empty;
        [DataMember]
        public string CloseReason
        {
            get { return _CloseReason; }
            set { _CloseReason = value; }
        }

        DateTime _CloseTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CloseTime
        {
            get { return _CloseTime; }
            set { _CloseTime = value; }
        }

        string _CloseStaff = string.Empty;
        [DataMember]
        public string CloseStaff
        {
            get { return _CloseStaff; }
            set { _CloseStaff = value; }
        }

        string _ja_ysid = string.Empty;
        [DataMember]
        public string ja_ysid
        {
            get { return _ja_ysid; }
            set { _ja_ysid = value; }
        }

        string _CloseUnitName = string.Empty;
        [DataMember]
        public string CloseUnitName
        {
            get { return _CloseUnitName; }
            set { _CloseUnitName = value; }
        }

        string _ja_dwid = string.Empty;
        [DataMember]
        public string ja_dwid
        {
            get { return _ja_dwid; }
            set { _ja_dwid = value; }
        }

        /// <summary>
        /// UnitId, State and last_modified end all three contracts in this document with the same
        /// names and types.
        /// </summary>
        string _UnitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _UnitId; }
            set { _UnitId = value; }
        }

        /// <summary>
        /// As a byte, State ranges from 0 to 255, and any of those values is stored.
        /// </summary>
        byte _State = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _State; }
            set { _State = value; }
        }

        /// <summary>
        /// No setter in this class stamps last_modified. It changes only when assigned directly, so
        /// editing other properties leaves its previous value in place.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
