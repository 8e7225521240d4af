/*
 * Defines a serializable data contract for one person row, covering identity, document, birth,
 * classification, two address blocks and blood-type text. Each value sits in a private field
 * behind a pass-through get/set property marked [DataMember]. Properties neither validate nor
 * derive anything from one another. The wire form comes entirely from the contract Name, the
 * shared Namespace and each member's Name, or from the property name itself for unnamed members
 * such as status, fn_grid and last_modified.
 */
namespace Database {
    using Microsoft.VisualBasic;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.Serialization;

    /// <summary>
    /// The explicit contract Name decouples the wire type name from the class name. The Namespace
    /// matches that of HealthServiceRecord, VisitLabReport and VisitRecord, and both must match the
    /// peer exactly.
    /// </summary>
    [DataContract(Name = "rz_sj_fybj_grxx_ar", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class PersonalInfoArchive {
        /// <summary>
        /// The first seven members, from LogId to UserId, repeat with identical wire names in
        /// HealthServiceRecord, VisitLabReport and VisitRecord. Consumers can therefore read this
        /// header the same way in all four. Field initializers are skipped when
        /// DataContractSerializer deserializes, so a missing string here arrives as null, not as
        /// string.Empty.
        /// </summary>
        private string _logId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _logRemark = string.Empty;
        private string _userId = string.Empty;
        private string _fn_grid = string.Empty;
        private string _relationToPerson = string.Empty;
        private string _personId = string.Empty;
        private string _fullName = string.Empty;
        private string _gender = string.Empty;
        private string _idType = string.Empty;
        private string _idNumber = string.Empty;
        /// <summary>
        /// BirthDate starts at DefaultValueForNullDate on construction. On a deserialized instance
        /// missing this member, it instead holds DateTime.MinValue, so checks for "no date" should
        /// accept both.
        /// </summary>
        private DateTime _birthDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _urbanRuralType = string.Empty;
        private string _residencyType = string.Empty;
        private string _householdType = string.Empty;
        private string _ethnicity = string.Empty;
        private string _educationLevel = string.Empty;
        private string _nationality = string.Empty;
        private string _registeredRegionId = string.Empty;
        private string _registeredSubRegionId = string.Empty;
        private string _registeredRegionName = string.Empty;
        private string _registeredAddressDetail = string.Empty;
        private string _residenceRegionId = string.Empty;
        private string _residenceSubRegionId = string.Empty;
        private string _residenceRegionName = string.Empty;
        private string _residenceAddressDetail = string.Empty;
        private string _zodiacSign = string.Empty;
        private string _bloodTypeAbo = string.Empty;
        private string _bloodTypeRh = string.Empty;
        private string _remark = string.Empty;
        /// <summary>
        /// Being a byte, State wraps silently on unchecked casts: (byte)256 becomes 0. Callers
        /// assigning computed ints should range-check first.
        /// </summary>
        private byte _state = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// This setter, like every other here, stores what it is given, including null, with no
        /// validation. Members are serialized in alphabetical order of their wire names because no
        /// Order is set, so moving properties around does not change the output.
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
        /// This member is unnamed, so the lowercase property name is the wire element, and renaming
        /// it breaks compatibility with existing payloads.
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
        /// This member is unnamed, so the wire element is the property name, underscore included.
        /// It is stored separately from RelationToPerson and from PersonId.
        /// </summary>
        [DataMember]
        public string fn_grid {
            get {
                return this._fn_grid;
            }
            set {
                this._fn_grid = value;
            }
        }

        [DataMember(Name = "fn_gx")]
        public string RelationToPerson {
            get {
                return this._relationToPerson;
            }
            set {
                this._relationToPerson = value;
            }
        }

        /// <summary>
        /// The wire name grid is also used for PersonId in VisitLabReport and VisitRecord. Nothing
        /// here enforces that those values refer to each other.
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

        [DataMember(Name = "xm")]
        public string FullName {
            get {
                return this._fullName;
            }
            set {
                this._fullName = value;
            }
        }

        [DataMember(Name = "xb")]
        public string Gender {
            get {
                return this._gender;
            }
            set {
                this._gender = value;
            }
        }

        [DataMember(Name = "sfz_lx")]
        public string IdType {
            get {
                return this._idType;
            }
            set {
                this._idType = value;
            }
        }

        /// <summary>
        /// The number is held as a string, so leading zeros and any non-digit characters survive.
        /// Nothing checks it against IdType or against any format.
        /// </summary>
        [DataMember(Name = "sfz_hm")]
        public string IdNumber {
            get {
                return this._idNumber;
            }
            set {
                this._idNumber = value;
            }
        }

        /// <summary>
        /// DataContractSerializer writes this DateTime in ISO 8601 form and preserves its Kind. An
        /// Unspecified birth date therefore carries no offset, and a Local one carries the sender's
        /// offset.
        /// </summary>
        [DataMember(Name = "csrq")]
        public DateTime BirthDate {
            get {
                return this._birthDate;
            }
            set {
                this._birthDate = value;
            }
        }

        [DataMember(Name = "cxfl")]
        public string UrbanRuralType {
            get {
                return this._urbanRuralType;
            }
            set {
                this._urbanRuralType = value;
            }
        }

        [DataMember(Name = "czfl")]
        public string ResidencyType {
            get {
                return this._residencyType;
            }
            set {
                this._residencyType = value;
            }
        }

        [DataMember(Name = "hjfl")]
        public string HouseholdType {
            get {
                return this._householdType;
            }
            set {
                this._householdType = value;
            }
        }

        [DataMember(Name = "mz")]
        public string Ethnicity {
            get {
                return this._ethnicity;
            }
            set {
                this._ethnicity = value;
            }
        }

        [DataMember(Name = "whcd")]
        public string EducationLevel {
            get {
                return this._educationLevel;
            }
            set {
                this._educationLevel = value;
            }
        }

        [DataMember(Name = "gj")]
        public string Nationality {
            get {
                return this._nationality;
            }
            set {
                this._nationality = value;
            }
        }

        /// <summary>
        /// The registered-address block has four independent strings: region id, sub-region id,
        /// region name and detail. No name is looked up from an id here, so callers must fill the
        /// pieces consistently.
        /// </summary>
        [DataMember(Name = "hkdz_dqid")]
        public string RegisteredRegionId {
            get {
                return this._registeredRegionId;
            }
            set {
                this._registeredRegionId = value;
            }
        }

        [DataMember(Name = "hkdz_arrdqid")]
        public string RegisteredSubRegionId {
            get {
                return this._registeredSubRegionId;
            }
            set {
                this._registeredSubRegionId = value;
            }
        }

        [DataMember(Name = "hkdz_dqfhmc")]
        public string RegisteredRegionName {
            get {
                return this._registeredRegionName;
            }
            set {
                this._registeredRegionName = value;
            }
        }

        [DataMember(Name = "hkdz_mx")]
        public string RegisteredAddressDetail {
            get {
                return this._registeredAddressDetail;
            }
            set {
                this._registeredAddressDetail = value;
            }
        }

        /// <summary>
        /// The residence block mirrors the registered block but is never copied from it. A person
        /// with the same address in both must have each member set twice.
        /// </summary>
        [DataMember(Name = "jtzz_dqid")]
        public string ResidenceRegionId {
            get {
                return this._residenceRegionId;
            }
            set {
                this._residenceRegionId = value;
            }
        }

        [DataMember(Name = "jtzz_arrdqid")]
        public string ResidenceSubRegionId {
            get {
                return this._residenceSubRegionId;
            }
            set {
                this._residenceSubRegionId = value;
            }
        }

        [DataMember(Name = "jtzz_dqfhmc")]
        public string ResidenceRegionName {
            get {
                return this._residenceRegionName;
            }
            set {
                this._residenceRegionName = value;
            }
        }

        [DataMember(Name = "jtzz_mx")]
        public string ResidenceAddressDetail {
            get {
                return this._residenceAddressDetail;
            }
            set {
                this._residenceAddressDetail = value;
            }
        }

        [DataMember(Name = "sxs")]
        public string ZodiacSign {
            get {
                return this._zodiacSign;
            }
            set {
                this._zodiacSign = value;
            }
        }

        /// <summary>
        /// The ABO and Rh parts are separate free-text strings with no validation or allowed-value
        /// list in this class.
        /// </summary>
        [DataMember(Name = "xx_abo")]
        public string BloodTypeAbo {
            get {
                return this._bloodTypeAbo;
            }
            set {
                this._bloodTypeAbo = value;
            }
        }

        [DataMember(Name = "xx_rh")]
        public string BloodTypeRh {
            get {
                return this._bloodTypeRh;
            }
            set {
                this._bloodTypeRh = value;
            }
        }

        [DataMember(Name = "bz")]
        public string Remark {
            get {
                return this._remark;
            }
            set {
                this._remark = value;
            }
        }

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
        /// The wire name dwid is shared with VisitLabReport and VisitRecord; HealthServiceRecord
        /// has no such member.
        /// </summary>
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
        /// This member is unnamed, so its wire element is the property name. No setter updates it
        /// automatically.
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
