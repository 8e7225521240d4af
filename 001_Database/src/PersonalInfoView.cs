/*
 * Holds one person's record as a flat set of text, date, number and flag values that can be
 * serialized as a data contract, with no behaviour beyond plain get and set. Each public property
 * reads and writes exactly one private backing field. The wire key for each property is the Name
 * in its DataMember attribute, or the property name itself where no Name is given. Field
 * initializers give every member a starting value, but nothing keeps related members in step, so
 * callers may fill them in any order and must keep them consistent themselves.
 */
namespace Database {
    
    
    /// <summary>
    /// With no Name or Namespace given, the contract takes the class name and a namespace derived
    /// from the CLR namespace Database, so renaming the class or moving it changes the root element
    /// that peers must match. Only members marked DataMember take part, so the private fields are
    /// never serialized directly. DataContractSerializer writes the members sorted by their wire
    /// names and expects that order when reading XML, not the order in which they are declared
    /// below.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class PersonalInfoView {
        
        /// <summary>
        /// Text fields start as string.Empty, so a newly constructed instance serializes empty text
        /// rather than null. DataContractSerializer creates objects without running constructors or
        /// field initializers, so any member missing from incoming data stays null instead.
        /// </summary>
        private string photoField = string.Empty;
        
        private string userIdField = string.Empty;
        
        private string personIdField = string.Empty;
        
        private string nameField = string.Empty;
        
        private string idNumberField = string.Empty;
        
        private string birthDateField = string.Empty;
        
        private string currentAgeField = string.Empty;
        
        private string educationLevelField = string.Empty;
        
        private string residenceTypeField = string.Empty;
        
        private string nationalityField = string.Empty;
        
        private string ethnicityField = string.Empty;
        
        private string householdTownshipNameField = string.Empty;
        
        private string familyTownshipNameField = string.Empty;
        
        /// <summary>
        /// The starting value is whatever eroStandComm.DefaultValue.DefaultValueForByte supplies.
        /// Code that tests for an unset status should compare against that same constant rather
        /// than a literal.
        /// </summary>
        private byte statusField = eroStandComm.DefaultValue.DefaultValueForByte;
        
        private string genderField = string.Empty;
        
        private string idTypeField = string.Empty;
        
        private string visitCategoryField = string.Empty;
        
        private string treatmentCategoryField = string.Empty;
        
        private string householdTownshipIdField = string.Empty;
        
        private string unitIdField = string.Empty;
        
        /// <summary>
        /// Every DateTime field here starts at eroStandComm.DefaultValue.DefaultValueForNullDate,
        /// and this class uses that value as its only "no date" marker. A caller that assigns a
        /// real date cannot later restore the unset state without using that same constant.
        /// </summary>
        private System.DateTime last_modifiedField = eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string superiorIdField = string.Empty;
        
        private string cardNumberField = string.Empty;
        
        private string phoneNumberField = string.Empty;
        
        private string maritalStatusField = string.Empty;
        
        private string communityRecordStatusField = string.Empty;
        
        private string sq_brlyField = string.Empty;
        
        /// <summary>
        /// Starts at eroStandComm.DefaultValue.DefaultValueForDecimal, not at a literal zero chosen
        /// here.
        /// </summary>
        private decimal payableAmountField = eroStandComm.DefaultValue.DefaultValueForDecimal;
        
        private string communityDepartmentNameField = string.Empty;
        
        private string contactNameField = string.Empty;
        
        private string contactRelationField = string.Empty;
        
        private string contactPhoneField = string.Empty;
        
        private string paymentMethodField = string.Empty;
        
        private string recordIdField = string.Empty;
        
        /// <summary>
        /// Starts at the shared null-date constant, like last_modifiedField above.
        /// </summary>
        private System.DateTime admissionDateField = eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string admissionSerialField = string.Empty;
        
        private string admissionBedNumberField = string.Empty;
        
        private string admissionMethodField = string.Empty;
        
        private string admissionDiagnosisField = string.Empty;
        
        private string js_jsysField = string.Empty;
        
        private string hospitalNumberField = string.Empty;
        
        private string archiveRecordIdField = string.Empty;
        
        /// <summary>
        /// Flag fields start false, so an unset flag and an explicit false are indistinguishable
        /// once serialized.
        /// </summary>
        private bool firstVisitFlagField = false;
        
        private System.DateTime firstVisitDateField = eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private bool isHealthAssessedField = false;
        
        private bool riskAssessmentZlField = false;
        
        /// <summary>
        /// Each risk score starts at eroStandComm.DefaultValue.DefaultValueForInt, so an unassessed
        /// record carries that constant rather than a score of its own.
        /// </summary>
        private int riskScoreZlField = eroStandComm.DefaultValue.DefaultValueForInt;
        
        private string riskGradeZlField = string.Empty;
        
        private bool riskAssessmentDdField = false;
        
        private int riskScoreDdField = eroStandComm.DefaultValue.DefaultValueForInt;
        
        private string riskGradeDdField = string.Empty;
        
        private bool riskAssessmentYcField = false;
        
        private int riskScoreYcField = eroStandComm.DefaultValue.DefaultValueForInt;
        
        private string riskGradeYcField = string.Empty;
        
        private bool isOutpatientFollowUpField = false;
        
        private bool riskAssessmentDgField = false;
        
        private int riskScoreDgField = eroStandComm.DefaultValue.DefaultValueForInt;
        
        private string riskGradeDgField = string.Empty;
        
        private bool riskAssessmentTtField = false;
        
        private int riskScoreTtField = eroStandComm.DefaultValue.DefaultValueForInt;
        
        private string riskGradeTtField = string.Empty;
        
        private bool riskAssessmentVteField = false;
        
        private int riskScoreVteField = eroStandComm.DefaultValue.DefaultValueForInt;
        
        private string riskGradeVteField = string.Empty;
        
        private bool isRegisteredField = false;
        
        private string drugAllergyField = string.Empty;
        
        private string foodAllergyField = string.Empty;
        
        private string pastHistoryField = string.Empty;
        
        private string diseaseHistoryField = string.Empty;
        
        private string surgeryHistoryField = string.Empty;
        
        private string exposureHistoryField = string.Empty;
        
        private string traumaHistoryField = string.Empty;
        
        private string nursingLevelField = string.Empty;
        
        private string processField = string.Empty;
        
        private string admissionHospitalNumberField = string.Empty;
        
        /// <summary>
        /// Starts at the shared null-date constant, so a record with no follow-up still serializes
        /// a date value.
        /// </summary>
        private System.DateTime lastFollowUpDateField = eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private int currentVisitCountField = eroStandComm.DefaultValue.DefaultValueForInt;
        
        private bool hasMedicalSurveyField = false;
        
        private string screenDoctorField = string.Empty;
        
        /// <summary>
        /// Numeric, unlike the text screenDoctorField above it. Both are written independently.
        /// </summary>
        private int screenDoctorCodeField = eroStandComm.DefaultValue.DefaultValueForInt;
        
        private string screenDistrictField = string.Empty;
        
        private System.DateTime screenDateField = eroStandComm.DefaultValue.DefaultValueForNullDate;
        
        private string sbsc_scdwidField = string.Empty;
        
        private string screenUnitNameField = string.Empty;
        
        private string hivResultField = string.Empty;
        
        private bool hivIsPositiveField = false;
        
        private string syphilisResultField = string.Empty;
        
        private bool syphilisIsPositiveField = false;
        
        private string sbsc_hbsagField = string.Empty;
        
        private string hbsAbResultField = string.Empty;
        
        private string sbsc_hbeagField = string.Empty;
        
        private string sbsc_hbeabField = string.Empty;
        
        private string hbcAbResultField = string.Empty;
        
        private bool screenPositiveField = false;
        
        /// <summary>
        /// Kept as an opaque string under the key "img"; nothing here checks its format or size.
        /// Because the default EmitDefaultValue is true, an empty photo is still written as an
        /// empty member rather than being left out.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "img")]
        public string Photo {
            get {
                return this.photoField;
            }
            set {
                this.photoField = value;
            }
        }
        
        /// <summary>
        /// Identifiers are held as text, so leading zeros and formatting pass through untouched.
        /// Nothing here checks that the value refers to an existing record.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yhid")]
        public string UserId {
            get {
                return this.userIdField;
            }
            set {
                this.userIdField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "grid")]
        public string PersonId {
            get {
                return this.personIdField;
            }
            set {
                this.personIdField = value;
            }
        }
        
        /// <summary>
        /// The wire key is the attribute's Name "xm"; the property name Name only affects CLR code.
        /// Renaming the property is therefore safe for the wire, but changing "xm" is not.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xm")]
        public string Name {
            get {
                return this.nameField;
            }
            set {
                this.nameField = value;
            }
        }
        
        /// <summary>
        /// No format check is applied, and nothing ties this value to IdType; the two are set
        /// independently.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sfz_hm")]
        public string IdNumber {
            get {
                return this.idNumberField;
            }
            set {
                this.idNumberField = value;
            }
        }
        
        /// <summary>
        /// Stored as text rather than DateTime, so no parsing or calendar validation happens on set
        /// or on serialization.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "csrq")]
        public string BirthDate {
            get {
                return this.birthDateField;
            }
            set {
                this.birthDateField = value;
            }
        }
        
        /// <summary>
        /// A separate stored string, not computed from BirthDate. If only BirthDate is updated,
        /// this value goes stale.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dqnl")]
        public string CurrentAge {
            get {
                return this.currentAgeField;
            }
            set {
                this.currentAgeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "whcd")]
        public string EducationLevel {
            get {
                return this.educationLevelField;
            }
            set {
                this.educationLevelField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hjfl")]
        public string ResidenceType {
            get {
                return this.residenceTypeField;
            }
            set {
                this.residenceTypeField = value;
            }
        }
        
        /// <summary>
        /// Free text with no lookup. Any code list behind it is applied outside this class.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gj")]
        public string Nationality {
            get {
                return this.nationalityField;
            }
            set {
                this.nationalityField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "mz")]
        public string Ethnicity {
            get {
                return this.ethnicityField;
            }
            set {
                this.ethnicityField = value;
            }
        }
        
        /// <summary>
        /// The name is stored separately from HouseholdTownshipId, and the class does nothing to
        /// keep the pair matched.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hkdz_dqfhmc")]
        public string HouseholdTownshipName {
            get {
                return this.householdTownshipNameField;
            }
            set {
                this.householdTownshipNameField = value;
            }
        }
        
        /// <summary>
        /// Has no matching id member here, unlike HouseholdTownshipName.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jtzz_dqfhmc")]
        public string FamilyTownshipName {
            get {
                return this.familyTownshipNameField;
            }
            set {
                this.familyTownshipNameField = value;
            }
        }
        
        /// <summary>
        /// The byte type limits values to 0 through 255; the setter adds no further restriction on
        /// which codes are allowed.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zt")]
        public byte Status {
            get {
                return this.statusField;
            }
            set {
                this.statusField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "xb")]
        public string Gender {
            get {
                return this.genderField;
            }
            set {
                this.genderField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sfz_lx")]
        public string IdType {
            get {
                return this.idTypeField;
            }
            set {
                this.idTypeField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "cxfl")]
        public string VisitCategory {
            get {
                return this.visitCategoryField;
            }
            set {
                this.visitCategoryField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "czfl")]
        public string TreatmentCategory {
            get {
                return this.treatmentCategoryField;
            }
            set {
                this.treatmentCategoryField = value;
            }
        }
        
        /// <summary>
        /// Independent of HouseholdTownshipName. Setting one does not update the other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hkdz_dqid")]
        public string HouseholdTownshipId {
            get {
                return this.householdTownshipIdField;
            }
            set {
                this.householdTownshipIdField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dwid")]
        public string UnitId {
            get {
                return this.unitIdField;
            }
            set {
                this.unitIdField = value;
            }
        }
        
        /// <summary>
        /// No Name is given, so the property name "last_modified" is itself the wire key. Renaming
        /// this property changes the contract.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified {
            get {
                return this.last_modifiedField;
            }
            set {
                this.last_modifiedField = value;
            }
        }
        
        /// <summary>
        /// Plain text like UnitId; nothing here relates the two values or checks that either
        /// exists.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sjid")]
        public string SuperiorId {
            get {
                return this.superiorIdField;
            }
            set {
                this.superiorIdField = value;
            }
        }
        
        /// <summary>
        /// Stored as given. No uniqueness or format rule is enforced here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jzkh")]
        public string CardNumber {
            get {
                return this.cardNumberField;
            }
            set {
                this.cardNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "lxdh")]
        public string PhoneNumber {
            get {
                return this.phoneNumberField;
            }
            set {
                this.phoneNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hyqk")]
        public string MaritalStatus {
            get {
                return this.maritalStatusField;
            }
            set {
                this.maritalStatusField = value;
            }
        }
        
        /// <summary>
        /// Carried as text under "sq_wjqk". Allowed values are not restricted here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sq_wjqk")]
        public string CommunityRecordStatus {
            get {
                return this.communityRecordStatusField;
            }
            set {
                this.communityRecordStatusField = value;
            }
        }
        
        /// <summary>
        /// No Name is given, so the property name sq_brly is used as the wire key as it stands.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string sq_brly {
            get {
                return this.sq_brlyField;
            }
            set {
                this.sq_brlyField = value;
            }
        }
        
        /// <summary>
        /// Held as decimal, so the amount round-trips exactly with no binary floating-point
        /// rounding. Nothing stops negative values.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yjje")]
        public decimal PayableAmount {
            get {
                return this.payableAmountField;
            }
            set {
                this.payableAmountField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sq_ksmc")]
        public string CommunityDepartmentName {
            get {
                return this.communityDepartmentNameField;
            }
            set {
                this.communityDepartmentNameField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "lxr_xm")]
        public string ContactName {
            get {
                return this.contactNameField;
            }
            set {
                this.contactNameField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "lxr_gx")]
        public string ContactRelation {
            get {
                return this.contactRelationField;
            }
            set {
                this.contactRelationField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "lxr_lxdh")]
        public string ContactPhone {
            get {
                return this.contactPhoneField;
            }
            set {
                this.contactPhoneField = value;
            }
        }
        
        /// <summary>
        /// Text under "zffs"; no set of allowed methods is checked.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zffs")]
        public string PaymentMethod {
            get {
                return this.paymentMethodField;
            }
            set {
                this.paymentMethodField = value;
            }
        }
        
        /// <summary>
        /// Text identifier with no link enforced to ArchiveRecordId or any other id member.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ckid")]
        public string RecordId {
            get {
                return this.recordIdField;
            }
            set {
                this.recordIdField = value;
            }
        }
        
        /// <summary>
        /// Left at the null-date constant until a caller sets it. The DateTime Kind is whatever the
        /// caller assigned, since no conversion is done here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ryrq")]
        public System.DateTime AdmissionDate {
            get {
                return this.admissionDateField;
            }
            set {
                this.admissionDateField = value;
            }
        }
        
        /// <summary>
        /// The admission members that follow (serial, bed, method, diagnosis) are independent
        /// strings. Setting AdmissionDate does not require or fill any of them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ry_bfh")]
        public string AdmissionSerial {
            get {
                return this.admissionSerialField;
            }
            set {
                this.admissionSerialField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ry_bch")]
        public string AdmissionBedNumber {
            get {
                return this.admissionBedNumberField;
            }
            set {
                this.admissionBedNumberField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ryfs")]
        public string AdmissionMethod {
            get {
                return this.admissionMethodField;
            }
            set {
                this.admissionMethodField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ry_zd")]
        public string AdmissionDiagnosis {
            get {
                return this.admissionDiagnosisField;
            }
            set {
                this.admissionDiagnosisField = value;
            }
        }
        
        /// <summary>
        /// No Name is given, so the wire key is the property name js_jsys as it stands.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string js_jsys {
            get {
                return this.js_jsysField;
            }
            set {
                this.js_jsysField = value;
            }
        }
        
        /// <summary>
        /// Separate from AdmissionHospitalNumber (key "ry_zyh"). Nothing copies one into the other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zyh")]
        public string HospitalNumber {
            get {
                return this.hospitalNumberField;
            }
            set {
                this.hospitalNumberField = value;
            }
        }
        
        /// <summary>
        /// Text identifier under "daid", unchecked like the other ids.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "daid")]
        public string ArchiveRecordId {
            get {
                return this.archiveRecordIdField;
            }
            set {
                this.archiveRecordIdField = value;
            }
        }
        
        /// <summary>
        /// Independent of FirstVisitDate, so the flag can be true while the date still holds the
        /// null-date constant, or the reverse.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "fmdj")]
        public bool FirstVisitFlag {
            get {
                return this.firstVisitFlagField;
            }
            set {
                this.firstVisitFlagField = value;
            }
        }
        
        /// <summary>
        /// Starts at the null-date constant. It is not cleared when FirstVisitFlag is set to false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "fmrq")]
        public System.DateTime FirstVisitDate {
            get {
                return this.firstVisitDateField;
            }
            set {
                this.firstVisitDateField = value;
            }
        }
        
        /// <summary>
        /// A plain flag. No assessment data is attached to it in this class.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hlpg")]
        public bool IsHealthAssessed {
            get {
                return this.isHealthAssessedField;
            }
            set {
                this.isHealthAssessedField = value;
            }
        }
        
        /// <summary>
        /// First of six flag/score/grade triples (Zl, Dd, Yc, Dg, Tt, Vte). In every triple the
        /// three members are set separately: the grade is not derived from the score, and the score
        /// is not reset when the flag is false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zl_fxpg")]
        public bool RiskAssessmentZl {
            get {
                return this.riskAssessmentZlField;
            }
            set {
                this.riskAssessmentZlField = value;
            }
        }
        
        /// <summary>
        /// Check RiskAssessmentZl before trusting this value, because an unassessed record still
        /// holds the int default constant here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zl_fxpg_zf")]
        public int RiskScoreZl {
            get {
                return this.riskScoreZlField;
            }
            set {
                this.riskScoreZlField = value;
            }
        }
        
        /// <summary>
        /// Text grade stored as given. It is not recomputed when RiskScoreZl changes.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zl_fxpg_dj")]
        public string RiskGradeZl {
            get {
                return this.riskGradeZlField;
            }
            set {
                this.riskGradeZlField = value;
            }
        }
        
        /// <summary>
        /// The keys of each triple share a prefix followed by "_fxpg", "_fxpg_zf" and "_fxpg_dj".
        /// This is naming convention only; the code enforces nothing.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dd_fxpg")]
        public bool RiskAssessmentDd {
            get {
                return this.riskAssessmentDdField;
            }
            set {
                this.riskAssessmentDdField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dd_fxpg_zf")]
        public int RiskScoreDd {
            get {
                return this.riskScoreDdField;
            }
            set {
                this.riskScoreDdField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dd_fxpg_dj")]
        public string RiskGradeDd {
            get {
                return this.riskGradeDdField;
            }
            set {
                this.riskGradeDdField = value;
            }
        }
        
        /// <summary>
        /// Same triple layout as Zl and Dd, under the "yc_" prefix.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yc_fxpg")]
        public bool RiskAssessmentYc {
            get {
                return this.riskAssessmentYcField;
            }
            set {
                this.riskAssessmentYcField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yc_fxpg_zf")]
        public int RiskScoreYc {
            get {
                return this.riskScoreYcField;
            }
            set {
                this.riskScoreYcField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "yc_fxpg_dj")]
        public string RiskGradeYc {
            get {
                return this.riskGradeYcField;
            }
            set {
                this.riskGradeYcField = value;
            }
        }
        
        /// <summary>
        /// Not part of any triple, even though its key "ry_yc_gw" contains "yc". It is set
        /// independently of RiskAssessmentYc.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ry_yc_gw")]
        public bool IsOutpatientFollowUp {
            get {
                return this.isOutpatientFollowUpField;
            }
            set {
                this.isOutpatientFollowUpField = value;
            }
        }
        
        /// <summary>
        /// Same triple layout, under the "dg_" prefix.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dg_fxpg")]
        public bool RiskAssessmentDg {
            get {
                return this.riskAssessmentDgField;
            }
            set {
                this.riskAssessmentDgField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dg_fxpg_zf")]
        public int RiskScoreDg {
            get {
                return this.riskScoreDgField;
            }
            set {
                this.riskScoreDgField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dg_fxpg_dj")]
        public string RiskGradeDg {
            get {
                return this.riskGradeDgField;
            }
            set {
                this.riskGradeDgField = value;
            }
        }
        
        /// <summary>
        /// Same triple layout, under the "tt_" prefix.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tt_fxpg")]
        public bool RiskAssessmentTt {
            get {
                return this.riskAssessmentTtField;
            }
            set {
                this.riskAssessmentTtField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tt_fxpg_zf")]
        public int RiskScoreTt {
            get {
                return this.riskScoreTtField;
            }
            set {
                this.riskScoreTtField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "tt_fxpg_dj")]
        public string RiskGradeTt {
            get {
                return this.riskGradeTtField;
            }
            set {
                this.riskGradeTtField = value;
            }
        }
        
        /// <summary>
        /// Last of the six triples, under the "vte_" prefix, with the same independence between
        /// flag, score and grade.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "vte_fxpg")]
        public bool RiskAssessmentVte {
            get {
                return this.riskAssessmentVteField;
            }
            set {
                this.riskAssessmentVteField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "vte_fxpg_zf")]
        public int RiskScoreVte {
            get {
                return this.riskScoreVteField;
            }
            set {
                this.riskScoreVteField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "vte_fxpg_dj")]
        public string RiskGradeVte {
            get {
                return this.riskGradeVteField;
            }
            set {
                this.riskGradeVteField = value;
            }
        }
        
        /// <summary>
        /// Boolean under the key "cy"; it starts false like every other flag here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "cy")]
        public bool IsRegistered {
            get {
                return this.isRegisteredField;
            }
            set {
                this.isRegisteredField = value;
            }
        }
        
        /// <summary>
        /// Allergy and history members are free text. Empty means only that nothing was assigned,
        /// not that an absence was confirmed.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gmy")]
        public string DrugAllergy {
            get {
                return this.drugAllergyField;
            }
            set {
                this.drugAllergyField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "gms")]
        public string FoodAllergy {
            get {
                return this.foodAllergyField;
            }
            set {
                this.foodAllergyField = value;
            }
        }
        
        /// <summary>
        /// This and the four history members after it are separate strings. None is derived from
        /// another.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jws")]
        public string PastHistory {
            get {
                return this.pastHistoryField;
            }
            set {
                this.pastHistoryField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "jbs")]
        public string DiseaseHistory {
            get {
                return this.diseaseHistoryField;
            }
            set {
                this.diseaseHistoryField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sss")]
        public string SurgeryHistory {
            get {
                return this.surgeryHistoryField;
            }
            set {
                this.surgeryHistoryField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "cwys")]
        public string ExposureHistory {
            get {
                return this.exposureHistoryField;
            }
            set {
                this.exposureHistoryField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute(Name = "zrhs")]
        public string TraumaHistory {
            get {
                return this.traumaHistoryField;
            }
            set {
                this.traumaHistoryField = value;
            }
        }
        
        /// <summary>
        /// Text under "hljb"; no allowed values are checked.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "hljb")]
        public string NursingLevel {
            get {
                return this.nursingLevelField;
            }
            set {
                this.nursingLevelField = value;
            }
        }
        
        /// <summary>
        /// The lowercase property name "process" is itself the wire key, since no Name is given.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string process {
            get {
                return this.processField;
            }
            set {
                this.processField = value;
            }
        }

        /// <summary>
        /// Kept apart from HospitalNumber. A maintainer should decide which member a given caller
        /// fills, because the class never merges them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "ry_zyh")]
        public string AdmissionHospitalNumber
        {
            get
            {
                return this.admissionHospitalNumberField;
            }
            set
            {
                this.admissionHospitalNumberField = value;
            }
        }

        /// <summary>
        /// Starts at the null-date constant. It is not moved forward when CurrentVisitCount
        /// changes.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "mcyj")]
        public System.DateTime LastFollowUpDate
        {
            get
            {
                return this.lastFollowUpDateField;
            }
            set
            {
                this.lastFollowUpDateField = value;
            }
        }

        /// <summary>
        /// A plain stored int. Nothing in this class increments it or keeps it consistent with
        /// LastFollowUpDate.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "dqyz")]
        public int CurrentVisitCount
        {
            get
            {
                return this.currentVisitCountField;
            }
            set
            {
                this.currentVisitCountField = value;
            }
        }

        /// <summary>
        /// The screening members that follow all use keys starting with "sbsc". This flag neither
        /// clears them when false nor requires them when true.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc")]
        public bool HasMedicalSurvey
        {
            get
            {
                return this.hasMedicalSurveyField;
            }
            set
            {
                this.hasMedicalSurveyField = value;
            }
        }

        /// <summary>
        /// Text under "sbsc_yz", stored alongside the numeric ScreenDoctorCode under "sbsc_yz2".
        /// Nothing keeps the two matched.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_yz")]
        public string ScreenDoctor
        {
            get
            {
                return this.screenDoctorField;
            }
            set
            {
                this.screenDoctorField = value;
            }
        }

        /// <summary>
        /// Starts at the int default constant, so an unscreened record still serializes a number
        /// here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_yz2")]
        public int ScreenDoctorCode
        {
            get
            {
                return this.screenDoctorCodeField;
            }
            set
            {
                this.screenDoctorCodeField = value;
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_scsd")]
        public string ScreenDistrict
        {
            get
            {
                return this.screenDistrictField;
            }
            set
            {
                this.screenDistrictField = value;
            }
        }

        /// <summary>
        /// Starts at the null-date constant, independent of HasMedicalSurvey.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_scrq")]
        public System.DateTime ScreenDate
        {
            get
            {
                return this.screenDateField;
            }
            set
            {
                this.screenDateField = value;
            }
        }

        /// <summary>
        /// No Name is given, so sbsc_scdwid is the wire key as it stands. It is set independently
        /// of ScreenUnitName (key "sbsc_scdwmc").
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string sbsc_scdwid
        {
            get
            {
                return this.sbsc_scdwidField;
            }
            set
            {
                this.sbsc_scdwidField = value;
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_scdwmc")]
        public string ScreenUnitName
        {
            get
            {
                return this.screenUnitNameField;
            }
            set
            {
                this.screenUnitNameField = value;
            }
        }

        /// <summary>
        /// Text result. It is not parsed to set HivIsPositive.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_hiv_jg")]
        public string HivResult
        {
            get
            {
                return this.hivResultField;
            }
            set
            {
                this.hivResultField = value;
            }
        }

        /// <summary>
        /// Set on its own; it can disagree with HivResult, since no code derives one from the
        /// other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_hiv_yxqz")]
        public bool HivIsPositive
        {
            get
            {
                return this.hivIsPositiveField;
            }
            set
            {
                this.hivIsPositiveField = value;
            }
        }

        /// <summary>
        /// Text result under "sbsc_tp_jg", separate from SyphilisIsPositive.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_tp_jg")]
        public string SyphilisResult
        {
            get
            {
                return this.syphilisResultField;
            }
            set
            {
                this.syphilisResultField = value;
            }
        }

        /// <summary>
        /// Independent flag, like HivIsPositive. It is not derived from SyphilisResult.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_tp_yxqz")]
        public bool SyphilisIsPositive
        {
            get
            {
                return this.syphilisIsPositiveField;
            }
            set
            {
                this.syphilisIsPositiveField = value;
            }
        }

        /// <summary>
        /// No Name is given, so the property name sbsc_hbsag is the wire key. The same applies to
        /// sbsc_hbeag and sbsc_hbeab below, while HbsAbResult and HbcAbResult use explicit Names.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string sbsc_hbsag
        {
            get
            {
                return this.sbsc_hbsagField;
            }
            set
            {
                this.sbsc_hbsagField = value;
            }
        }

        /// <summary>
        /// Text result under "sbsc_hbsab". No positive flag is paired with it in this class.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_hbsab")]
        public string HbsAbResult
        {
            get
            {
                return this.hbsAbResultField;
            }
            set
            {
                this.hbsAbResultField = value;
            }
        }

        /// <summary>
        /// Wire key is the property name sbsc_hbeag as it stands.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string sbsc_hbeag
        {
            get
            {
                return this.sbsc_hbeagField;
            }
            set
            {
                this.sbsc_hbeagField = value;
            }
        }

        /// <summary>
        /// Wire key is the property name sbsc_hbeab as it stands.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string sbsc_hbeab
        {
            get
            {
                return this.sbsc_hbeabField;
            }
            set
            {
                this.sbsc_hbeabField = value;
            }
        }

        /// <summary>
        /// Text result under "sbsc_hbcab", stored as given.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_hbcab")]
        public string HbcAbResult
        {
            get
            {
                return this.hbcAbResultField;
            }
            set
            {
                this.hbcAbResultField = value;
            }
        }

        /// <summary>
        /// Not computed from HivIsPositive, SyphilisIsPositive or any result text. A caller must
        /// set it explicitly, or it stays false even when a test flag is true.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Name = "sbsc_yg_yxqz")]
        public bool ScreenPositive
        {
            get
            {
                return this.screenPositiveField;
            }
            set
            {
                this.screenPositiveField = value;
            }
        }
    }
}
