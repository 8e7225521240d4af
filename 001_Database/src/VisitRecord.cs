/*
 * Defines a serializable data contract for one visit row. It holds the visit's identifiers, card
 * and serial numbers, date, type, hospital, doctor and department, the complaint and history text,
 * diagnosis details, two risk flags and a state byte. Every value sits in a private field behind a
 * pass-through get/set [DataMember] property. No property reads or updates another, so consistency
 * between, for example, a doctor name and its id is left to callers. The wire element names come
 * from each member's Name or, where none is given, from the property name itself.
 */
namespace Database {
    using Microsoft.VisualBasic;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.Serialization;

    /// <summary>
    /// The explicit contract Name and the Namespace shared with the other three contracts fix the
    /// wire type, independent of the class name.
    /// </summary>
    [DataContract(Name = "rz_sj_fybj_jzjl", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class VisitRecord {
        /// <summary>
        /// Initializers give strings string.Empty on construction only. Deserializing through
        /// DataContractSerializer skips them, so any member absent from a payload is null, 0, false
        /// or DateTime.MinValue.
        /// </summary>
        private string _logId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _logRemark = string.Empty;
        private string _userId = string.Empty;
        private string _visitId = string.Empty;
        private string _patientid = string.Empty;
        private string _registrationId = string.Empty;
        private string _personId = string.Empty;
        private string _moduleId = string.Empty;
        private string _archiveId = string.Empty;
        private string _printTable = string.Empty;
        private string _dybid = string.Empty;
        private string _visitCardNo = string.Empty;
        private string _visitSerialNo = string.Empty;
        /// <summary>
        /// VisitDate and DiagnosisTime start at DefaultValueForNullDate when constructed but at
        /// DateTime.MinValue when missing from a deserialized payload. An "unset" check must handle
        /// both.
        /// </summary>
        private DateTime _visitDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _visitType = string.Empty;
        private string _visitHospital = string.Empty;
        private string _visitHospitalId = string.Empty;
        private string _visitDoctor = string.Empty;
        private string _jzysid = string.Empty;
        private string _visitDeptName = string.Empty;
        private string _visitDeptId = string.Empty;
        private string _chiefComplaint = string.Empty;
        private string _medicalHistory = string.Empty;
        private string _primaryDiagnosis = string.Empty;
        private string _diagnosisRecord = string.Empty;
        private DateTime _diagnosisTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _diagnosingDoctorId = string.Empty;
        private string _diagnosingDoctor = string.Empty;
        private string _diagnosingDeptName = string.Empty;
        private string _diagnosingDeptId = string.Empty;
        /// <summary>
        /// Both risk flags start false, the same as the CLR default, so an absent flag and an
        /// explicit false look identical after deserialization.
        /// </summary>
        private bool _isHighRisk = false;
        private bool _isRiskAssessed = false;
        private string _process = string.Empty;
        private string _unitId = string.Empty;
        private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Setters accept any value, null included, without validation. With no Order on any
        /// member, elements go out alphabetically by wire name, and DataContractSerializer ignores
        /// any that arrive out of that order.
        /// </summary>
        [DataMember(Name = "rzid")]
        public string LogId {
            get {
                return this._logId;
            }
            set {
                this._logId = value;
            }
        }

        [DataMember(Name = "czyid")]
        public string OperatorId {
            get {
                return this._operatorId;
            }
            set {
                this._operatorId = value;
            }
        }

        [DataMember(Name = "czyxm")]
        public string OperatorName {
            get {
                return this._operatorName;
            }
            set {
                this._operatorName = value;
            }
        }

        [DataMember(Name = "rq")]
        public DateTime RecordDate {
            get {
                return this._recordDate;
            }
            set {
                this._recordDate = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so its wire element is the lowercase property name, matched
        /// case-sensitively.
        /// </summary>
        [DataMember]
        public string status {
            get {
                return this._status;
            }
            set {
                this._status = value;
            }
        }

        [DataMember(Name = "rzbz")]
        public string LogRemark {
            get {
                return this._logRemark;
            }
            set {
                this._logRemark = value;
            }
        }

        [DataMember(Name = "yhid")]
        public string UserId {
            get {
                return this._userId;
            }
            set {
                this._userId = value;
            }
        }

        /// <summary>
        /// The wire name jzid is the one VisitLabReport.VisitId uses, which lets reports point at
        /// this row by value. Nothing here enforces uniqueness.
        /// </summary>
        [DataMember(Name = "jzid")]
        public string VisitId {
            get {
                return this._visitId;
            }
            set {
                this._visitId = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so the wire element is the property name. It is stored apart
        /// from PersonId and RegistrationId, and nothing ties them together.
        /// </summary>
        [DataMember]
        public string patientid {
            get {
                return this._patientid;
            }
            set {
                this._patientid = value;
            }
        }

        [DataMember(Name = "ghid")]
        public string RegistrationId {
            get {
                return this._registrationId;
            }
            set {
                this._registrationId = value;
            }
        }

        /// <summary>
        /// The wire name grid is shared with PersonalInfoArchive and VisitLabReport.
        /// </summary>
        [DataMember(Name = "grid")]
        public string PersonId {
            get {
                return this._personId;
            }
            set {
                this._personId = value;
            }
        }

        [DataMember(Name = "mkid")]
        public string ModuleId {
            get {
                return this._moduleId;
            }
            set {
                this._moduleId = value;
            }
        }

        [DataMember(Name = "daid")]
        public string ArchiveId {
            get {
                return this._archiveId;
            }
            set {
                this._archiveId = value;
            }
        }

        [DataMember(Name = "dyb")]
        public string PrintTable {
            get {
                return this._printTable;
            }
            set {
                this._printTable = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so its wire element is the property name. It pairs by name with
        /// PrintTable, as in HealthServiceRecord, but the two are set independently.
        /// </summary>
        [DataMember]
        public string dybid {
            get {
                return this._dybid;
            }
            set {
                this._dybid = value;
            }
        }

        [DataMember(Name = "jzkh")]
        public string VisitCardNo {
            get {
                return this._visitCardNo;
            }
            set {
                this._visitCardNo = value;
            }
        }

        [DataMember(Name = "jzdh")]
        public string VisitSerialNo {
            get {
                return this._visitSerialNo;
            }
            set {
                this._visitSerialNo = value;
            }
        }

        /// <summary>
        /// DataContractSerializer writes this value in ISO 8601 form with its Kind preserved, so a
        /// Local date carries the sender's offset while an Unspecified one carries none.
        /// </summary>
        [DataMember(Name = "jzrq")]
        public DateTime VisitDate {
            get {
                return this._visitDate;
            }
            set {
                this._visitDate = value;
            }
        }

        [DataMember(Name = "jzlb")]
        public string VisitType {
            get {
                return this._visitType;
            }
            set {
                this._visitType = value;
            }
        }

        [DataMember(Name = "jzyy")]
        public string VisitHospital {
            get {
                return this._visitHospital;
            }
            set {
                this._visitHospital = value;
            }
        }

        [DataMember(Name = "jzyyid")]
        public string VisitHospitalId {
            get {
                return this._visitHospitalId;
            }
            set {
                this._visitHospitalId = value;
            }
        }

        [DataMember(Name = "jzys")]
        public string VisitDoctor {
            get {
                return this._visitDoctor;
            }
            set {
                this._visitDoctor = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so its wire element is the property name. It is not derived from
        /// VisitDoctor, so the name and this value can disagree.
        /// </summary>
        [DataMember]
        public string jzysid {
            get {
                return this._jzysid;
            }
            set {
                this._jzysid = value;
            }
        }

        [DataMember(Name = "jzksmc")]
        public string VisitDeptName {
            get {
                return this._visitDeptName;
            }
            set {
                this._visitDeptName = value;
            }
        }

        [DataMember(Name = "jzksid")]
        public string VisitDeptId {
            get {
                return this._visitDeptId;
            }
            set {
                this._visitDeptId = value;
            }
        }

        [DataMember(Name = "zssm")]
        public string ChiefComplaint {
            get {
                return this._chiefComplaint;
            }
            set {
                this._chiefComplaint = value;
            }
        }

        [DataMember(Name = "bssm")]
        public string MedicalHistory {
            get {
                return this._medicalHistory;
            }
            set {
                this._medicalHistory = value;
            }
        }

        /// <summary>
        /// The diagnosis fields are unvalidated free text, stored exactly as given with no length
        /// limit.
        /// </summary>
        [DataMember(Name = "cbzd")]
        public string PrimaryDiagnosis {
            get {
                return this._primaryDiagnosis;
            }
            set {
                this._primaryDiagnosis = value;
            }
        }

        [DataMember(Name = "zdjl")]
        public string DiagnosisRecord {
            get {
                return this._diagnosisRecord;
            }
            set {
                this._diagnosisRecord = value;
            }
        }

        /// <summary>
        /// DiagnosisTime is independent of VisitDate, and nothing checks that it falls on or after
        /// the visit.
        /// </summary>
        [DataMember(Name = "zdsj")]
        public DateTime DiagnosisTime {
            get {
                return this._diagnosisTime;
            }
            set {
                this._diagnosisTime = value;
            }
        }

        [DataMember(Name = "zdysid")]
        public string DiagnosingDoctorId {
            get {
                return this._diagnosingDoctorId;
            }
            set {
                this._diagnosingDoctorId = value;
            }
        }

        [DataMember(Name = "zdys")]
        public string DiagnosingDoctor {
            get {
                return this._diagnosingDoctor;
            }
            set {
                this._diagnosingDoctor = value;
            }
        }

        [DataMember(Name = "zdksmc")]
        public string DiagnosingDeptName {
            get {
                return this._diagnosingDeptName;
            }
            set {
                this._diagnosingDeptName = value;
            }
        }

        [DataMember(Name = "zdksid")]
        public string DiagnosingDeptId {
            get {
                return this._diagnosingDeptId;
            }
            set {
                this._diagnosingDeptId = value;
            }
        }

        /// <summary>
        /// The two flags are independent, so IsHighRisk can be true while IsRiskAssessed is false
        /// unless callers keep them consistent.
        /// </summary>
        [DataMember(Name = "wxyz")]
        public bool IsHighRisk {
            get {
                return this._isHighRisk;
            }
            set {
                this._isHighRisk = value;
            }
        }

        [DataMember(Name = "wxcf")]
        public bool IsRiskAssessed {
            get {
                return this._isRiskAssessed;
            }
            set {
                this._isRiskAssessed = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so its wire element is the lowercase property name; renaming the
        /// property changes the payload.
        /// </summary>
        [DataMember]
        public string process {
            get {
                return this._process;
            }
            set {
                this._process = value;
            }
        }

        [DataMember(Name = "dwid")]
        public string UnitId {
            get {
                return this._unitId;
            }
            set {
                this._unitId = value;
            }
        }

        /// <summary>
        /// State is a byte with wire name zt, as in the other contracts. Unchecked casts wrap, so
        /// (byte)300 is stored as 44.
        /// </summary>
        [DataMember(Name = "zt")]
        public byte State {
            get {
                return this._state;
            }
            set {
                this._state = value;
            }
        }

        /// <summary>
        /// This member is unnamed, so the underscore spelling is the wire element. It is never
        /// refreshed by the other setters, so callers must assign it whenever they treat the row as
        /// modified.
        /// </summary>
        [DataMember]
        public DateTime last_modified {
            get {
                return this._last_modified;
            }
            set {
                this._last_modified = value;
            }
        }
    }
}
