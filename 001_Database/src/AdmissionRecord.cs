/*
 * Holds one admission's data as a serializable set of values: identifiers, admission vitals, six
 * risk-assessment groups, report fields, test results, discharge details and record bookkeeping.
 * Every property is a plain get/set over a private backing field, with no validation, conversion
 * or cross-field logic. Nothing keeps related values consistent, such as Discharged with
 * DischargeDate or a risk score with its level, so callers own those rules. Fields start at
 * string.Empty, false, or a shared constant from DefaultValue, so an unset value can be recognized
 * by comparing against the same constant.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: only members marked [DataMember] are written or
    /// read. No Name or Namespace is given, so the contract name defaults to the class name and the
    /// namespace is derived from the CLR namespace Database. Renaming the class or moving it to
    /// another namespace changes the contract that other parties see.
    /// </summary>
    [DataContract]
    public class AdmissionRecord
    {
        /// <summary>
        /// The constructor does nothing; the defaults come from the field initializers.
        /// DataContractSerializer does not run constructors or field initializers when it
        /// deserializes. A member missing from incoming data therefore keeps the CLR default (null
        /// string, false, zero, DateTime.MinValue), not the initializer value.
        /// </summary>
        public AdmissionRecord() { }

        /// <summary>
        /// The [DataMember] at the end of this line binds to the next declaration, the UserId
        /// property, not to _userId, so the private field is not serialized under its own name. The
        /// same layout repeats for every member below. Keep the attribute attached to its property
        /// when reformatting or reordering declarations, or that member silently drops out of the
        /// contract.
        /// </summary>
        private string _userId = string.Empty; [DataMember]
        public string UserId
        {
            get
            {
                return this._userId;
            }
            // The setter stores whatever it is given, null included; nothing trims, checks or
            // normalizes it. The same holds for every setter in this class.
            set
            {
                this._userId = value;
            }
        }

		/// <summary>
		/// CaseId is a free string with no format check. An empty string is the unset default, so
		/// code that looks up a record by case must treat empty as "no case".
		/// </summary>
		private string _caseId = string.Empty; [DataMember]
		public string CaseId
		{
			get
			{
				return this._caseId;
			}
			set
			{
				this._caseId = value;
			}
		}

        private string _registrationId = string.Empty; [DataMember]
        public string RegistrationId
        {
            get
            {
                return this._registrationId;
            }
            set
            {
                this._registrationId = value;
            }
        }

        private string _medicalCardNo = string.Empty; [DataMember]
        public string MedicalCardNo
        {
            get
            {
                return this._medicalCardNo;
            }
            set
            {
                this._medicalCardNo = value;
            }
        }

        /// <summary>
        /// The lowercase property name becomes the serialized member name, so any party matching
        /// members by name depends on this exact casing. The same applies to dybid, ryksid,
        /// ry_bcid, sbsc_scdwid, the sbsc_ test fields, process, cy_djksid and last_modified.
        /// </summary>
        private string _patientid = string.Empty; [DataMember]
        public string patientid
        {
            get
            {
                return this._patientid;
            }
            set
            {
                this._patientid = value;
            }
        }

        private string _archiveId = string.Empty; [DataMember]
        public string ArchiveId
        {
            get
            {
                return this._archiveId;
            }
            set
            {
                this._archiveId = value;
            }
        }

        private string _printForm = string.Empty; [DataMember]
        public string PrintForm
        {
            get
            {
                return this._printForm;
            }
            set
            {
                this._printForm = value;
            }
        }

		private string _dybid = string.Empty; [DataMember]
		public string dybid
		{
			get
			{
				return this._dybid;
			}
			set
			{
				this._dybid = value;
			}
		}

		private string _patientSource = string.Empty; [DataMember]
		public string PatientSource
		{
			get
			{
				return this._patientSource;
			}
			set
			{
				this._patientSource = value;
			}
		}

		/// <summary>
		/// Dates are non-nullable DateTime values that start at
		/// DefaultValue.DefaultValueForNullDate. "No date" is that constant, not null, so readers
		/// must compare against the same constant. ReferralDate, ReportDate, FirstPageDate,
		/// DischargeDate and last_modified follow the same rule.
		/// </summary>
		private DateTime _admissionDate = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime AdmissionDate
		{
			get
			{
				return this._admissionDate;
			}
			set
			{
				this._admissionDate = value;
			}
		}

		private string _admissionMode = string.Empty; [DataMember]
		public string AdmissionMode
		{
			get
			{
				return this._admissionMode;
			}
			set
			{
				this._admissionMode = value;
			}
		}

		/// <summary>
		/// The measurement has no unit or range enforced and starts at
		/// DefaultValue.DefaultValueForDecimal. A real value equal to that constant reads the same
		/// as an unset one. The other vitals below share this default.
		/// </summary>
		private decimal _bodyHeight = DefaultValue.DefaultValueForDecimal; [DataMember]
		public decimal BodyHeight
		{
			get
			{
				return this._bodyHeight;
			}
			set
			{
				this._bodyHeight = value;
			}
		}

		private decimal _bodyWeight = DefaultValue.DefaultValueForDecimal; [DataMember]
		public decimal BodyWeight
		{
			get
			{
				return this._bodyWeight;
			}
			set
			{
				this._bodyWeight = value;
			}
		}

		/// <summary>
		/// Systolic and diastolic values are stored independently, with no check between them. For
		/// example, 120 and 80 are accepted, and so are 80 and 120.
		/// </summary>
		private decimal _systolicBp = DefaultValue.DefaultValueForDecimal; [DataMember]
		public decimal SystolicBp
		{
			get
			{
				return this._systolicBp;
			}
			set
			{
				this._systolicBp = value;
			}
		}

		private decimal _diastolicBp = DefaultValue.DefaultValueForDecimal; [DataMember]
		public decimal DiastolicBp
		{
			get
			{
				return this._diastolicBp;
			}
			set
			{
				this._diastolicBp = value;
			}
		}

		private decimal _heartRate = DefaultValue.DefaultValueForDecimal; [DataMember]
		public decimal HeartRate
		{
			get
			{
				return this._heartRate;
			}
			set
			{
				this._heartRate = value;
			}
		}

		private decimal _bodyTemperature = DefaultValue.DefaultValueForDecimal; [DataMember]
		public decimal BodyTemperature
		{
			get
			{
				return this._bodyTemperature;
			}
			set
			{
				this._bodyTemperature = value;
			}
		}

        private string _admissionDiagnosis = string.Empty; [DataMember]
        public string AdmissionDiagnosis
        {
            get
            {
                return this._admissionDiagnosis;
            }
            set
            {
                this._admissionDiagnosis = value;
            }
        }

		private string _admissionDeptName = string.Empty; [DataMember]
		public string AdmissionDeptName
		{
			get
			{
				return this._admissionDeptName;
			}
			set
			{
				this._admissionDeptName = value;
			}
		}

		private string _ryksid = string.Empty; [DataMember]
		public string ryksid
		{
			get
			{
				return this._ryksid;
			}
			set
			{
				this._ryksid = value;
			}
		}

		private string _hospitalNo = string.Empty; [DataMember]
		public string HospitalNo
		{
			get
			{
				return this._hospitalNo;
			}
			set
			{
				this._hospitalNo = value;
			}
		}

		private string _ry_bcid = string.Empty; [DataMember]
		public string ry_bcid
		{
			get
			{
				return this._ry_bcid;
			}
			set
			{
				this._ry_bcid = value;
			}
		}

		private string _roomNo = string.Empty; [DataMember]
		public string RoomNo
		{
			get
			{
				return this._roomNo;
			}
			set
			{
				this._roomNo = value;
			}
		}

		private string _bedNumber = string.Empty; [DataMember]
		public string BedNumber
		{
			get
			{
				return this._bedNumber;
			}
			set
			{
				this._bedNumber = value;
			}
		}

		private string _illnessLevel = string.Empty; [DataMember]
		public string IllnessLevel
		{
			get
			{
				return this._illnessLevel;
			}
			set
			{
				this._illnessLevel = value;
			}
		}

		private string _diagnosisId = string.Empty; [DataMember]
		public string DiagnosisId
		{
			get
			{
				return this._diagnosisId;
			}
			set
			{
				this._diagnosisId = value;
			}
		}

		private string _triageArea = string.Empty; [DataMember]
		public string TriageArea
		{
			get
			{
				return this._triageArea;
			}
			set
			{
				this._triageArea = value;
			}
		}

		/// <summary>
		/// Each risk group (fall-from-height, fall, pressure sore, catheter, tube, VTE) is a
		/// Checked flag, an int score and a string level held separately. Setting a score neither
		/// sets Checked nor derives the level. For example, FallRiskScore 3 with FallRiskChecked
		/// false and an empty FallRiskLevel is a representable state.
		/// </summary>
		private Boolean _fallFromHeightRiskChecked = false; [DataMember]
		public Boolean FallFromHeightRiskChecked
		{
			get
			{
				return this._fallFromHeightRiskChecked;
			}
			set
			{
				this._fallFromHeightRiskChecked = value;
			}
		}

		/// <summary>
		/// Scores start at DefaultValue.DefaultValueForInt rather than a literal. An unscored group
		/// can be told apart from a real score only while that constant lies outside the scoring
		/// scale in use.
		/// </summary>
		private int _fallFromHeightRiskScore = DefaultValue.DefaultValueForInt; [DataMember]
		public int FallFromHeightRiskScore
		{
			get
			{
				return this._fallFromHeightRiskScore;
			}
			set
			{
				this._fallFromHeightRiskScore = value;
			}
		}

		private string _fallFromHeightRiskLevel = string.Empty; [DataMember]
		public string FallFromHeightRiskLevel
		{
			get
			{
				return this._fallFromHeightRiskLevel;
			}
			set
			{
				this._fallFromHeightRiskLevel = value;
			}
		}

		private Boolean _fallRiskChecked = false; [DataMember]
		public Boolean FallRiskChecked
		{
			get
			{
				return this._fallRiskChecked;
			}
			set
			{
				this._fallRiskChecked = value;
			}
		}

		private int _fallRiskScore = DefaultValue.DefaultValueForInt; [DataMember]
		public int FallRiskScore
		{
			get
			{
				return this._fallRiskScore;
			}
			set
			{
				this._fallRiskScore = value;
			}
		}

		private string _fallRiskLevel = string.Empty; [DataMember]
		public string FallRiskLevel
		{
			get
			{
				return this._fallRiskLevel;
			}
			set
			{
				this._fallRiskLevel = value;
			}
		}

		private Boolean _pressureSoreRiskChecked = false; [DataMember]
		public Boolean PressureSoreRiskChecked
		{
			get
			{
				return this._pressureSoreRiskChecked;
			}
			set
			{
				this._pressureSoreRiskChecked = value;
			}
		}

		private int _pressureSoreRiskScore = DefaultValue.DefaultValueForInt; [DataMember]
		public int PressureSoreRiskScore
		{
			get
			{
				return this._pressureSoreRiskScore;
			}
			set
			{
				this._pressureSoreRiskScore = value;
			}
		}

		private string _pressureSoreRiskLevel = string.Empty; [DataMember]
		public string PressureSoreRiskLevel
		{
			get
			{
				return this._pressureSoreRiskLevel;
			}
			set
			{
				this._pressureSoreRiskLevel = value;
			}
		}

		/// <summary>
		/// This flag sits beside PressureSoreRiskLevel with no link between them. Writers must set
		/// both together for the two to agree.
		/// </summary>
		private Boolean _pressureSoreHighRisk = false; [DataMember]
		public Boolean PressureSoreHighRisk
		{
			get
			{
				return this._pressureSoreHighRisk;
			}
			set
			{
				this._pressureSoreHighRisk = value;
			}
		}

		private Boolean _catheterRiskChecked = false; [DataMember]
		public Boolean CatheterRiskChecked
		{
			get
			{
				return this._catheterRiskChecked;
			}
			set
			{
				this._catheterRiskChecked = value;
			}
		}

		private int _catheterRiskScore = DefaultValue.DefaultValueForInt; [DataMember]
		public int CatheterRiskScore
		{
			get
			{
				return this._catheterRiskScore;
			}
			set
			{
				this._catheterRiskScore = value;
			}
		}

		private string _catheterRiskLevel = string.Empty; [DataMember]
		public string CatheterRiskLevel
		{
			get
			{
				return this._catheterRiskLevel;
			}
			set
			{
				this._catheterRiskLevel = value;
			}
		}

		private Boolean _tubeRiskChecked = false; [DataMember]
		public Boolean TubeRiskChecked
		{
			get
			{
				return this._tubeRiskChecked;
			}
			set
			{
				this._tubeRiskChecked = value;
			}
		}

		private int _tubeRiskScore = DefaultValue.DefaultValueForInt; [DataMember]
		public int TubeRiskScore
		{
			get
			{
				return this._tubeRiskScore;
			}
			set
			{
				this._tubeRiskScore = value;
			}
		}

		private string _tubeRiskLevel = string.Empty; [DataMember]
		public string TubeRiskLevel
		{
			get
			{
				return this._tubeRiskLevel;
			}
			set
			{
				this._tubeRiskLevel = value;
			}
		}

		private Boolean _vteRiskChecked = false; [DataMember]
		public Boolean VteRiskChecked
		{
			get
			{
				return this._vteRiskChecked;
			}
			set
			{
				this._vteRiskChecked = value;
			}
		}

		private int _vteRiskScore = DefaultValue.DefaultValueForInt; [DataMember]
		public int VteRiskScore
		{
			get
			{
				return this._vteRiskScore;
			}
			set
			{
				this._vteRiskScore = value;
			}
		}

		private string _vteRiskLevel = string.Empty; [DataMember]
		public string VteRiskLevel
		{
			get
			{
				return this._vteRiskLevel;
			}
			set
			{
				this._vteRiskLevel = value;
			}
		}

		/// <summary>
		/// NursingAssessed, AssessmentId and NursingLevel are independent. Setting the flag does
		/// not require an id, and an id does not set the flag.
		/// </summary>
		private Boolean _nursingAssessed = false; [DataMember]
		public Boolean NursingAssessed
		{
			get
			{
				return this._nursingAssessed;
			}
			set
			{
				this._nursingAssessed = value;
			}
		}

		private string _assessmentId = string.Empty; [DataMember]
		public string AssessmentId
		{
			get
			{
				return this._assessmentId;
			}
			set
			{
				this._assessmentId = value;
			}
		}

		private string _nursingLevel = string.Empty; [DataMember]
		public string NursingLevel
		{
			get
			{
				return this._nursingLevel;
			}
			set
			{
				this._nursingLevel = value;
			}
		}

		/// <summary>
		/// Names and their ids are separate strings, here and for the nurse and discharge doctor.
		/// Changing one does not update the other, so both must be written from the same source.
		/// </summary>
		private string _attendingPhysician = string.Empty; [DataMember]
		public string AttendingPhysician
		{
			get
			{
				return this._attendingPhysician;
			}
			set
			{
				this._attendingPhysician = value;
			}
		}

		private string _attendingPhysicianId = string.Empty; [DataMember]
		public string AttendingPhysicianId
		{
			get
			{
				return this._attendingPhysicianId;
			}
			set
			{
				this._attendingPhysicianId = value;
			}
		}

		private string _responsibleNurse = string.Empty; [DataMember]
		public string ResponsibleNurse
		{
			get
			{
				return this._responsibleNurse;
			}
			set
			{
				this._responsibleNurse = value;
			}
		}

		private string _responsibleNurseId = string.Empty; [DataMember]
		public string ResponsibleNurseId
		{
			get
			{
				return this._responsibleNurseId;
			}
			set
			{
				this._responsibleNurseId = value;
			}
		}

		private DateTime _referralDate = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime ReferralDate
		{
			get
			{
				return this._referralDate;
			}
			set
			{
				this._referralDate = value;
			}
		}

		/// <summary>
		/// The report group (flag, disease text, int code, submitter, date, sbsc_scdwid, unit name)
		/// is stored without linkage. ReportedDiseaseCode starts at the int constant, not at a code
		/// value.
		/// </summary>
		private Boolean _reportedToCdc = false; [DataMember]
		public Boolean ReportedToCdc
		{
			get
			{
				return this._reportedToCdc;
			}
			set
			{
				this._reportedToCdc = value;
			}
		}

		private string _reportedDisease = string.Empty; [DataMember]
		public string ReportedDisease
		{
			get
			{
				return this._reportedDisease;
			}
			set
			{
				this._reportedDisease = value;
			}
		}

		private int _reportedDiseaseCode = DefaultValue.DefaultValueForInt; [DataMember]
		public int ReportedDiseaseCode
		{
			get
			{
				return this._reportedDiseaseCode;
			}
			set
			{
				this._reportedDiseaseCode = value;
			}
		}

		private string _reportSubmitter = string.Empty; [DataMember]
		public string ReportSubmitter
		{
			get
			{
				return this._reportSubmitter;
			}
			set
			{
				this._reportSubmitter = value;
			}
		}

		private DateTime _reportDate = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime ReportDate
		{
			get
			{
				return this._reportDate;
			}
			set
			{
				this._reportDate = value;
			}
		}

		private string _sbsc_scdwid = string.Empty; [DataMember]
		public string sbsc_scdwid
		{
			get
			{
				return this._sbsc_scdwid;
			}
			set
			{
				this._sbsc_scdwid = value;
			}
		}

		private string _reportingUnitName = string.Empty; [DataMember]
		public string ReportingUnitName
		{
			get
			{
				return this._reportingUnitName;
			}
			set
			{
				this._reportingUnitName = value;
			}
		}

		/// <summary>
		/// Each test result string is paired with a validity flag. HivValid and SyphilisValid each
		/// cover one result. A single HepatitisValid follows the five strings from sbsc_hbsag
		/// through HbcAb, so one flag governs all five.
		/// </summary>
		private string _hivResult = string.Empty; [DataMember]
		public string HivResult
		{
			get
			{
				return this._hivResult;
			}
			set
			{
				this._hivResult = value;
			}
		}

		private Boolean _hivValid = false; [DataMember]
		public Boolean HivValid
		{
			get
			{
				return this._hivValid;
			}
			set
			{
				this._hivValid = value;
			}
		}

		private string _syphilisResult = string.Empty; [DataMember]
		public string SyphilisResult
		{
			get
			{
				return this._syphilisResult;
			}
			set
			{
				this._syphilisResult = value;
			}
		}

		private Boolean _syphilisValid = false; [DataMember]
		public Boolean SyphilisValid
		{
			get
			{
				return this._syphilisValid;
			}
			set
			{
				this._syphilisValid = value;
			}
		}

		private string _sbsc_hbsag = string.Empty; [DataMember]
		public string sbsc_hbsag
		{
			get
			{
				return this._sbsc_hbsag;
			}
			set
			{
				this._sbsc_hbsag = value;
			}
		}

		private string _hbsAb = string.Empty; [DataMember]
		public string HbsAb
		{
			get
			{
				return this._hbsAb;
			}
			set
			{
				this._hbsAb = value;
			}
		}

		private string _sbsc_hbeag = string.Empty; [DataMember]
		public string sbsc_hbeag
		{
			get
			{
				return this._sbsc_hbeag;
			}
			set
			{
				this._sbsc_hbeag = value;
			}
		}

		private string _sbsc_hbeab = string.Empty; [DataMember]
		public string sbsc_hbeab
		{
			get
			{
				return this._sbsc_hbeab;
			}
			set
			{
				this._sbsc_hbeab = value;
			}
		}

		private string _hbcAb = string.Empty; [DataMember]
		public string HbcAb
		{
			get
			{
				return this._hbcAb;
			}
			set
			{
				this._hbcAb = value;
			}
		}

		private Boolean _hepatitisValid = false; [DataMember]
		public Boolean HepatitisValid
		{
			get
			{
				return this._hepatitisValid;
			}
			set
			{
				this._hepatitisValid = value;
			}
		}

		/// <summary>
		/// process is a free string whose allowed values are not defined in this class.
		/// </summary>
		private string _process = string.Empty; [DataMember]
		public string process
		{
			get
			{
				return this._process;
			}
			set
			{
				this._process = value;
			}
		}

		private Boolean _firstPageRegistered = false; [DataMember]
		public Boolean FirstPageRegistered
		{
			get
			{
				return this._firstPageRegistered;
			}
			set
			{
				this._firstPageRegistered = value;
			}
		}

		private DateTime _firstPageDate = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime FirstPageDate
		{
			get
			{
				return this._firstPageDate;
			}
			set
			{
				this._firstPageDate = value;
			}
		}

		/// <summary>
		/// Discharged and DischargeDate are independent. A record can hold Discharged true with
		/// DischargeDate still at the null-date constant, or the reverse.
		/// </summary>
		private Boolean _discharged = false; [DataMember]
		public Boolean Discharged
		{
			get
			{
				return this._discharged;
			}
			set
			{
				this._discharged = value;
			}
		}

		private DateTime _dischargeDate = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime DischargeDate
		{
			get
			{
				return this._dischargeDate;
			}
			set
			{
				this._dischargeDate = value;
			}
		}

		private string _treatmentOutcome = string.Empty; [DataMember]
		public string TreatmentOutcome
		{
			get
			{
				return this._treatmentOutcome;
			}
			set
			{
				this._treatmentOutcome = value;
			}
		}

		private string _dischargeDiagnosis = string.Empty; [DataMember]
		public string DischargeDiagnosis
		{
			get
			{
				return this._dischargeDiagnosis;
			}
			set
			{
				this._dischargeDiagnosis = value;
			}
		}

		private string _dischargeOrders = string.Empty; [DataMember]
		public string DischargeOrders
		{
			get
			{
				return this._dischargeOrders;
			}
			set
			{
				this._dischargeOrders = value;
			}
		}

		/// <summary>
		/// The discharge department fields are separate from AdmissionDeptName and ryksid. A
		/// transfer is only visible if a writer fills both sets.
		/// </summary>
		private string _dischargeDeptName = string.Empty; [DataMember]
		public string DischargeDeptName
		{
			get
			{
				return this._dischargeDeptName;
			}
			set
			{
				this._dischargeDeptName = value;
			}
		}

		private string _cy_djksid = string.Empty; [DataMember]
		public string cy_djksid
		{
			get
			{
				return this._cy_djksid;
			}
			set
			{
				this._cy_djksid = value;
			}
		}

		private string _dischargeDoctor = string.Empty; [DataMember]
		public string DischargeDoctor
		{
			get
			{
				return this._dischargeDoctor;
			}
			set
			{
				this._dischargeDoctor = value;
			}
		}

		private string _dischargeDoctorId = string.Empty; [DataMember]
		public string DischargeDoctorId
		{
			get
			{
				return this._dischargeDoctorId;
			}
			set
			{
				this._dischargeDoctorId = value;
			}
		}

		private string _remarks = string.Empty; [DataMember]
		public string Remarks
		{
			get
			{
				return this._remarks;
			}
			set
			{
				this._remarks = value;
			}
		}

        /// <summary>
        /// UnitId is a plain string with an empty default, and nothing here scopes or checks it.
        /// </summary>
        private string _unitId = string.Empty; [DataMember]
        public string UnitId
        {
            get
            {
                return this._unitId;
            }
            set
            {
                this._unitId = value;
            }
        }

		/// <summary>
		/// Status is a byte, so it holds 0 to 255. Assigning an int needs an explicit cast: in an
		/// unchecked context (byte)256 stores 0, while a checked context throws OverflowException.
		/// The meaning of each value is not defined in this class.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte; [DataMember]
		public byte Status
		{
			get
			{
				return this._status;
			}
			set
			{
				this._status = value;
			}
		}

		/// <summary>
		/// No setter in this class touches last_modified. Whoever saves the record must set it, or
		/// it keeps its loaded or default value.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; [DataMember]
		public DateTime last_modified
		{
			get
			{
				return this._last_modified;
			}
			set
			{
				this._last_modified = value;
			}
		}

    }
}
