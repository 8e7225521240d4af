/*
 * Declares the record types of a data layer: eleven classes marked as data contracts in one shared
 * contract namespace, plus one plain class, CreatePatiten. Each type only holds values in private
 * fields behind get/set properties, with no validation or logic, so any rule on the data lives in
 * the code that fills and reads them. Each data contract maps its properties to short wire names
 * through DataMember. Every data contract carries a "yhid" user id, a byte "zt" status and a
 * last_modified time. Field initializers give new instances empty strings, false flags and the
 * shared DefaultValue constants for numbers and dates.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// The contract Name is set explicitly, so renaming this class or its properties leaves the
    /// serialized form unchanged as long as each DataMember Name stays. No Order is set, so
    /// DataContractSerializer writes members in ordinal order of their wire names, not declaration
    /// order. Here bbcfqk, bbcys and bbmtcfcs come first and zt last, and yhid, though declared
    /// first, is third from the end. IsRequired defaults to false and EmitDefaultValue to true, so
    /// every member is written even when empty or false, and a missing one is not an error on
    /// reading.
    /// </summary>
    [DataContractAttribute(Name = "sj_mzjksc_ysyejl", Namespace = "http://schemas.datacontract.org/2004/07/db")]public class OutpatientVisitRecord {
        /// <summary>
        /// Private fields are not serialized themselves; only the DataMember-marked properties
        /// below are, so a new field reaches the wire only through a marked property.
        /// </summary>
        private string _userId = string.Empty;
        private string _dataId = string.Empty;
        private string _archiveId = string.Empty;
        /// <summary>
        /// DateTime is a value type, so an unset visit time cannot be null; it holds
        /// DefaultValue.DefaultValueForNullDate. Code testing for "no date" must compare with that
        /// same constant rather than with DateTime.MinValue.
        /// </summary>
        private System.DateTime _visitTime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _isRevisit = false;
        private bool _isFollowUp = false;
        /// <summary>
        /// A byte holds 0 to 255. Storing a larger int needs an explicit cast, and in an unchecked
        /// context (byte)300 keeps only the low eight bits: 300 − 256 = 44.
        /// </summary>
        private byte _prescriptionCount = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _bbcys = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The four flags are separate bools with nothing tying them together, so IsAdmitted and
        /// IsDischarged, for example, can both be true at once.
        /// </summary>
        private bool _isEmergency = false;
        private bool _isReferred = false;
        private bool _isAdmitted = false;
        private bool _isDischarged = false;
        private string _recordNote = string.Empty;
        private string _doctorOpinion = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Parameterless and empty, so a new instance gets only the field initializer values.
        /// DataContractSerializer runs neither this constructor nor the initializers when it reads
        /// an instance back. A member absent from the payload then stays at its CLR default (null
        /// string, false, 0, DateTime.MinValue) rather than the values set above.
        /// </summary>
        public OutpatientVisitRecord() { }
        
        /// <summary>
        /// Setters store whatever they receive; assigning null replaces the empty-string default,
        /// so readers cannot count on non-null strings.
        /// </summary>
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute(Name = "sjid")]public string DataId {get { return _dataId; } set { _dataId = value; } }
        [DataMemberAttribute(Name = "daid")]public string ArchiveId {get { return _archiveId; } set { _archiveId = value; } }
        [DataMemberAttribute(Name = "myssj")]public System.DateTime VisitTime {get { return _visitTime; } set { _visitTime = value; } }
        [DataMemberAttribute(Name = "jxmrwy")]public bool IsRevisit {get { return _isRevisit; } set { _isRevisit = value; } }
        [DataMemberAttribute(Name = "bbcfqk")]public bool IsFollowUp {get { return _isFollowUp; } set { _isFollowUp = value; } }
        [DataMemberAttribute(Name = "bbmtcfcs")]public byte PrescriptionCount {get { return _prescriptionCount; } set { _prescriptionCount = value; } }
        /// <summary>
        /// No Name is given, so the wire name is the property name itself, bbcys. Unlike the named
        /// members, renaming this property changes the serialized form.
        /// </summary>
        [DataMemberAttribute]public byte bbcys {get { return _bbcys; } set { _bbcys = value; } }
        [DataMemberAttribute(Name = "hhmzyfy")]public bool IsEmergency {get { return _isEmergency; } set { _isEmergency = value; } }
        [DataMemberAttribute(Name = "hmfzjhhy")]public bool IsReferred {get { return _isReferred; } set { _isReferred = value; } }
        [DataMemberAttribute(Name = "hymszdnxwp")]public bool IsAdmitted {get { return _isAdmitted; } set { _isAdmitted = value; } }
        [DataMemberAttribute(Name = "hfwzl")]public bool IsDischarged {get { return _isDischarged; } set { _isDischarged = value; } }
        [DataMemberAttribute(Name = "jlgx")]public string RecordNote {get { return _recordNote; } set { _recordNote = value; } }
        [DataMemberAttribute(Name = "yssrjy")]public string DoctorOpinion {get { return _doctorOpinion; } set { _doctorOpinion = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        /// <summary>
        /// Unnamed like bbcys, so it travels as last_modified, as it does in every contract in this
        /// file. It is written even while it still holds the null-date constant.
        /// </summary>
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Explicit contract Name as in OutpatientVisitRecord, and the yhid, sjid and daid wire names
    /// match that class, so the three ids carry the same element names in both contracts.
    /// </summary>
    [DataContractAttribute(Name = "sj_mzjksc_zmmjbqk", Namespace = "http://schemas.datacontract.org/2004/07/db")]public class ReferralSummary {
        private string _userId = string.Empty;
        private string _dataId = string.Empty;
        private string _archiveId = string.Empty;
        private string _mainDiagnosis = string.Empty;
        private string _summary = string.Empty;
        private string _pastHistory = string.Empty;
        /// <summary>
        /// A byte count with the same 0–255 range and the same wrap on an explicit cast as
        /// PrescriptionCount.
        /// </summary>
        private byte _referralCount = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _allergyHistory = string.Empty;
        private string _familyHistory = string.Empty;
        private string _examUnitPhone = string.Empty;
        /// <summary>
        /// An unset exam date holds the shared null-date constant, not DateTime.MinValue.
        /// </summary>
        private System.DateTime _examDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _referralReason = string.Empty;
        private string _referralReasonId = string.Empty;
        private string _residenceRegionId = string.Empty;
        private string _regionId = string.Empty;
        private string _residenceAddressName = string.Empty;
        private string _residenceAddressDetail = string.Empty;
        private string _contactUnitPhone = string.Empty;
        private string _medicalInsuranceType = string.Empty;
        private string _relationNote = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public ReferralSummary() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute(Name = "sjid")]public string DataId {get { return _dataId; } set { _dataId = value; } }
        [DataMemberAttribute(Name = "daid")]public string ArchiveId {get { return _archiveId; } set { _archiveId = value; } }
        [DataMemberAttribute(Name = "zy")]public string MainDiagnosis {get { return _mainDiagnosis; } set { _mainDiagnosis = value; } }
        [DataMemberAttribute(Name = "gzhj")]public string Summary {get { return _summary; } set { _summary = value; } }
        [DataMemberAttribute(Name = "sxbjtgj")]public string PastHistory {get { return _pastHistory; } set { _pastHistory = value; } }
        [DataMemberAttribute(Name = "sxbdcsj")]public byte ReferralCount {get { return _referralCount; } set { _referralCount = value; } }
        [DataMemberAttribute(Name = "hyhgzbgqk")]public string AllergyHistory {get { return _allergyHistory; } set { _allergyHistory = value; } }
        [DataMemberAttribute(Name = "jtjzhj")]public string FamilyHistory {get { return _familyHistory; } set { _familyHistory = value; } }
        [DataMemberAttribute(Name = "jcdwdh")]public string ExamUnitPhone {get { return _examUnitPhone; } set { _examUnitPhone = value; } }
        [DataMemberAttribute(Name = "jcrq")]public System.DateTime ExamDate {get { return _examDate; } set { _examDate = value; } }
        /// <summary>
        /// ReferralReason and ReferralReasonId are separate strings; setting one does not update
        /// the other, so keeping them in step is up to the caller.
        /// </summary>
        [DataMemberAttribute(Name = "jhfmyy")]public string ReferralReason {get { return _referralReason; } set { _referralReason = value; } }
        [DataMemberAttribute(Name = "jhfmyyid")]public string ReferralReasonId {get { return _referralReasonId; } set { _referralReasonId = value; } }
        /// <summary>
        /// The two region ids travel as separate members, xydz_arrdqid and dqid. Each is a free
        /// string that this class neither checks nor relates to the other, or to the name and
        /// detail strings after them.
        /// </summary>
        [DataMemberAttribute(Name = "xydz_arrdqid")]public string ResidenceRegionId {get { return _residenceRegionId; } set { _residenceRegionId = value; } }
        [DataMemberAttribute(Name = "dqid")]public string RegionId {get { return _regionId; } set { _regionId = value; } }
        [DataMemberAttribute(Name = "xydz_dqfhmc")]public string ResidenceAddressName {get { return _residenceAddressName; } set { _residenceAddressName = value; } }
        [DataMemberAttribute(Name = "xydz_mx")]public string ResidenceAddressDetail {get { return _residenceAddressDetail; } set { _residenceAddressDetail = value; } }
        [DataMemberAttribute(Name = "chfsdwdh")]public string ContactUnitPhone {get { return _contactUnitPhone; } set { _contactUnitPhone = value; } }
        [DataMemberAttribute(Name = "yfylbzlx")]public string MedicalInsuranceType {get { return _medicalInsuranceType; } set { _medicalInsuranceType = value; } }
        [DataMemberAttribute(Name = "bygx")]public string RelationNote {get { return _relationNote; } set { _relationNote = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Explicit contract name. Its dybid member is unnamed, so it travels under the same wire name,
    /// dybid, used by the photo and sign classes below.
    /// </summary>
    [DataContractAttribute(Name = "sj_mzjksc_zqyejl", Namespace = "http://schemas.datacontract.org/2004/07/db")]public class VaccinationRecord {
        private string _userId = string.Empty;
        private string _dataId = string.Empty;
        private string _dybid = string.Empty;
        /// <summary>
        /// Int fields default to the shared DefaultValueForInt, so code that must tell an unfilled
        /// count from a real one has to compare with that constant.
        /// </summary>
        private int _doseAmount = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _vaccinationMethod = string.Empty;
        private int _firstDoseCount = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _secondDoseCount = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _thirdDoseCount = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _remark = string.Empty;
        private bool _isReactive = false;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public VaccinationRecord() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute(Name = "sjid")]public string DataId {get { return _dataId; } set { _dataId = value; } }
        [DataMemberAttribute]public string dybid {get { return _dybid; } set { _dybid = value; } }
        [DataMemberAttribute(Name = "rl")]public int DoseAmount {get { return _doseAmount; } set { _doseAmount = value; } }
        [DataMemberAttribute(Name = "wyfs")]public string VaccinationMethod {get { return _vaccinationMethod; } set { _vaccinationMethod = value; } }
        /// <summary>
        /// The three counts are independent ints with no order or total enforced between them; any
        /// relation among them is up to the writer.
        /// </summary>
        [DataMemberAttribute(Name = "cncs")]public int FirstDoseCount {get { return _firstDoseCount; } set { _firstDoseCount = value; } }
        [DataMemberAttribute(Name = "xbcs")]public int SecondDoseCount {get { return _secondDoseCount; } set { _secondDoseCount = value; } }
        [DataMemberAttribute(Name = "dbcs")]public int ThirdDoseCount {get { return _thirdDoseCount; } set { _thirdDoseCount = value; } }
        [DataMemberAttribute(Name = "tz")]public string Remark {get { return _remark; } set { _remark = value; } }
        [DataMemberAttribute(Name = "pfhr")]public bool IsReactive {get { return _isReactive; } set { _isReactive = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// No Name on the contract, so its wire contract name is the class name, sj_gaxx_props.
    /// Renaming the class changes what the serializer writes and expects, and the same holds for
    /// every class below that lacks a Name.
    /// </summary>
    [DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]public class sj_gaxx_props {
        private string _userId = string.Empty;
        private string _groupId = string.Empty;
        private string _openid = string.Empty;
        private string _phoneNumber = string.Empty;
        private string _remark = string.Empty;
        private byte _profileType = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public sj_gaxx_props() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute(Name = "grid")]public string GroupId {get { return _groupId; } set { _groupId = value; } }
        /// <summary>
        /// Unnamed, so the member travels as openid.
        /// </summary>
        [DataMemberAttribute]public string openid {get { return _openid; } set { _openid = value; } }
        [DataMemberAttribute(Name = "galxdh")]public string PhoneNumber {get { return _phoneNumber; } set { _phoneNumber = value; } }
        [DataMemberAttribute(Name = "bz")]public string Remark {get { return _remark; } set { _remark = value; } }
        /// <summary>
        /// The wire name ty carries a byte here but a bool in sj_gaxx_props_tags, so a ty value
        /// cannot be moved between the two contracts by name without conversion.
        /// </summary>
        [DataMemberAttribute(Name = "ty")]public byte ProfileType {get { return _profileType; } set { _profileType = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Links a tag to a user, group and profile through the string ids yhid, grid and gaid. Nothing
    /// here checks that those ids exist or match an sj_gaxx_props record.
    /// </summary>
    [DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]public class sj_gaxx_props_tags {
        private string _userId = string.Empty;
        private string _tagid = string.Empty;
        private string _groupId = string.Empty;
        private string _profileId = string.Empty;
        private string _profileBinding = string.Empty;
        /// <summary>
        /// Unnamed, so it travels as exptime. When unset it holds the null-date constant, so any
        /// comparison with the current time has to rule that constant out first.
        /// </summary>
        private System.DateTime _exptime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _tagCode = string.Empty;
        private string _tagName = string.Empty;
        private int _tagLevel = eroStandComm.DefaultValue.DefaultValueForInt;
        private bool _isEnabled = false;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public sj_gaxx_props_tags() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute]public string tagid {get { return _tagid; } set { _tagid = value; } }
        [DataMemberAttribute(Name = "grid")]public string GroupId {get { return _groupId; } set { _groupId = value; } }
        [DataMemberAttribute(Name = "gaid")]public string ProfileId {get { return _profileId; } set { _profileId = value; } }
        [DataMemberAttribute(Name = "gadyb")]public string ProfileBinding {get { return _profileBinding; } set { _profileBinding = value; } }
        [DataMemberAttribute]public System.DateTime exptime {get { return _exptime; } set { _exptime = value; } }
        [DataMemberAttribute(Name = "dm")]public string TagCode {get { return _tagCode; } set { _tagCode = value; } }
        [DataMemberAttribute(Name = "mc")]public string TagName {get { return _tagName; } set { _tagName = value; } }
        /// <summary>
        /// The wire name is leve exactly as written; any client must use that string, not the
        /// property name.
        /// </summary>
        [DataMemberAttribute(Name = "leve")]public int TagLevel {get { return _tagLevel; } set { _tagLevel = value; } }
        [DataMemberAttribute(Name = "ty")]public bool IsEnabled {get { return _isEnabled; } set { _isEnabled = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Holds image references as strings only (httpurl, imgbase), with no byte array. It is keyed
    /// by yhid, imgid and dybid, each set freely by the caller.
    /// </summary>
    [DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]public class sj_photo_gzzd {
        private string _userId = string.Empty;
        private string _imgid = string.Empty;
        private string _dybid = string.Empty;
        private string _objectName = string.Empty;
        private string _httpurl = string.Empty;
        private string _imgbase = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public sj_photo_gzzd() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute]public string imgid {get { return _imgid; } set { _imgid = value; } }
        [DataMemberAttribute]public string dybid {get { return _dybid; } set { _dybid = value; } }
        [DataMemberAttribute(Name = "dyb")]public string ObjectName {get { return _objectName; } set { _objectName = value; } }
        [DataMemberAttribute]public string httpurl {get { return _httpurl; } set { _httpurl = value; } }
        [DataMemberAttribute]public string imgbase {get { return _imgbase; } set { _imgbase = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Has the same seven members, wire names and types as sj_photo_yzjl. Only the contract name,
    /// taken from the class name, tells the two apart in serialized data.
    /// </summary>
    [DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]public class sj_photo_img {
        private string _userId = string.Empty;
        private string _objectName = string.Empty;
        private string _dybid = string.Empty;
        private string _httpurl = string.Empty;
        private string _imgbase = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public sj_photo_img() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute(Name = "dyb")]public string ObjectName {get { return _objectName; } set { _objectName = value; } }
        [DataMemberAttribute]public string dybid {get { return _dybid; } set { _dybid = value; } }
        [DataMemberAttribute]public string httpurl {get { return _httpurl; } set { _httpurl = value; } }
        [DataMemberAttribute]public string imgbase {get { return _imgbase; } set { _imgbase = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Shares imgid, dybid, dyb and httpurl with sj_photo_gzzd but carries a string type member in
    /// place of imgbase.
    /// </summary>
    [DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]public class sj_photo_mzjksc {
        private string _userId = string.Empty;
        private string _imgid = string.Empty;
        private string _dybid = string.Empty;
        private string _objectName = string.Empty;
        private string _httpurl = string.Empty;
        private string _type = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public sj_photo_mzjksc() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute]public string imgid {get { return _imgid; } set { _imgid = value; } }
        [DataMemberAttribute]public string dybid {get { return _dybid; } set { _dybid = value; } }
        [DataMemberAttribute(Name = "dyb")]public string ObjectName {get { return _objectName; } set { _objectName = value; } }
        [DataMemberAttribute]public string httpurl {get { return _httpurl; } set { _httpurl = value; } }
        [DataMemberAttribute]public string type {get { return _type; } set { _type = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Uses url and alt where the other photo classes use httpurl and imgbase. It adds cjr, cjrid
    /// and dwid, which sj_sign_img carries under the same wire names.
    /// </summary>
    [DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]public class sj_photo_sfdj {
        private string _userId = string.Empty;
        private string _dataId = string.Empty;
        private string _objectName = string.Empty;
        private string _dybid = string.Empty;
        private string _url = string.Empty;
        private string _alt = string.Empty;
        private System.DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// CreatedBy (cjr) and cjrid are separate strings; nothing here keeps the name and the id
        /// consistent with each other.
        /// </summary>
        private string _createdBy = string.Empty;
        private string _cjrid = string.Empty;
        private string _unitId = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public sj_photo_sfdj() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute(Name = "sjid")]public string DataId {get { return _dataId; } set { _dataId = value; } }
        [DataMemberAttribute(Name = "dyb")]public string ObjectName {get { return _objectName; } set { _objectName = value; } }
        [DataMemberAttribute]public string dybid {get { return _dybid; } set { _dybid = value; } }
        [DataMemberAttribute]public string url {get { return _url; } set { _url = value; } }
        [DataMemberAttribute]public string alt {get { return _alt; } set { _alt = value; } }
        [DataMemberAttribute(Name = "cjrq")]public System.DateTime CreatedDate {get { return _createdDate; } set { _createdDate = value; } }
        [DataMemberAttribute(Name = "cjr")]public string CreatedBy {get { return _createdBy; } set { _createdBy = value; } }
        [DataMemberAttribute]public string cjrid {get { return _cjrid; } set { _cjrid = value; } }
        [DataMemberAttribute(Name = "dwid")]public string UnitId {get { return _unitId; } set { _unitId = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Identical in members to sj_photo_img, but a member added to one class does not appear in the
    /// other; each needs its own edit.
    /// </summary>
    [DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]public class sj_photo_yzjl {
        private string _userId = string.Empty;
        private string _objectName = string.Empty;
        private string _dybid = string.Empty;
        private string _httpurl = string.Empty;
        private string _imgbase = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public sj_photo_yzjl() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute(Name = "dyb")]public string ObjectName {get { return _objectName; } set { _objectName = value; } }
        [DataMemberAttribute]public string dybid {get { return _dybid; } set { _dybid = value; } }
        [DataMemberAttribute]public string httpurl {get { return _httpurl; } set { _httpurl = value; } }
        [DataMemberAttribute]public string imgbase {get { return _imgbase; } set { _imgbase = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Carries twenty members and reuses id wire names found elsewhere in this file: grid as in
    /// sj_gaxx_props, daid as in OutpatientVisitRecord and ReferralSummary, and dyb and dybid as in
    /// the photo classes.
    /// </summary>
    [DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]public class sj_sign_img {
        private string _userId = string.Empty;
        private string _signid = string.Empty;
        private string _signgroupid = string.Empty;
        private string _groupId = string.Empty;
        private string _archiveId = string.Empty;
        private string _signatureType = string.Empty;
        private string _serviceCode = string.Empty;
        private string _serviceName = string.Empty;
        private string _serviceReasonId = string.Empty;
        private string _serviceReasonName = string.Empty;
        /// <summary>
        /// An unset service date holds the shared null-date constant.
        /// </summary>
        private System.DateTime _serviceDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _createdBy = string.Empty;
        private string _cjrid = string.Empty;
        private string _objectName = string.Empty;
        private string _dybid = string.Empty;
        private string _url = string.Empty;
        private string _signatureDescription = string.Empty;
        private string _unitId = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        public sj_sign_img() { }
        
        [DataMemberAttribute(Name = "yhid")]public string UserId {get { return _userId; } set { _userId = value; } }
        [DataMemberAttribute]public string signid {get { return _signid; } set { _signid = value; } }
        [DataMemberAttribute]public string signgroupid {get { return _signgroupid; } set { _signgroupid = value; } }
        [DataMemberAttribute(Name = "grid")]public string GroupId {get { return _groupId; } set { _groupId = value; } }
        [DataMemberAttribute(Name = "daid")]public string ArchiveId {get { return _archiveId; } set { _archiveId = value; } }
        [DataMemberAttribute(Name = "txlx")]public string SignatureType {get { return _signatureType; } set { _signatureType = value; } }
        /// <summary>
        /// ServiceCode and ServiceName, like ServiceReasonId and ServiceReasonName, are stored
        /// independently; nothing ties a code or id to its name.
        /// </summary>
        [DataMemberAttribute(Name = "fwdm")]public string ServiceCode {get { return _serviceCode; } set { _serviceCode = value; } }
        [DataMemberAttribute(Name = "fwmc")]public string ServiceName {get { return _serviceName; } set { _serviceName = value; } }
        [DataMemberAttribute(Name = "fwyyid")]public string ServiceReasonId {get { return _serviceReasonId; } set { _serviceReasonId = value; } }
        [DataMemberAttribute(Name = "fwyymc")]public string ServiceReasonName {get { return _serviceReasonName; } set { _serviceReasonName = value; } }
        [DataMemberAttribute(Name = "fwrq")]public System.DateTime ServiceDate {get { return _serviceDate; } set { _serviceDate = value; } }
        [DataMemberAttribute(Name = "cjr")]public string CreatedBy {get { return _createdBy; } set { _createdBy = value; } }
        [DataMemberAttribute]public string cjrid {get { return _cjrid; } set { _cjrid = value; } }
        [DataMemberAttribute(Name = "dyb")]public string ObjectName {get { return _objectName; } set { _objectName = value; } }
        [DataMemberAttribute]public string dybid {get { return _dybid; } set { _dybid = value; } }
        [DataMemberAttribute]public string url {get { return _url; } set { _url = value; } }
        [DataMemberAttribute(Name = "txsm")]public string SignatureDescription {get { return _signatureDescription; } set { _signatureDescription = value; } }
        [DataMemberAttribute(Name = "dwid")]public string UnitId {get { return _unitId; } set { _unitId = value; } }
        [DataMemberAttribute(Name = "zt")]public byte Status {get { return _status; } set { _status = value; } }
        [DataMemberAttribute]public System.DateTime last_modified {get { return _last_modified; } set { _last_modified = value; } }
    }
    /// <summary>
    /// Has no DataContract attribute, so DataContractSerializer, if used, treats it as a plain
    /// type. Every public read-write property is then serialized under its own name, with no
    /// wire-name mapping. It also lacks the yhid, zt and last_modified members the other classes
    /// carry.
    /// </summary>
    public class CreatePatiten
    {
        private string _patientid = string.Empty;
        /// <summary>
        /// Each card is a bool state stored beside a string value, kept apart. A false state with a
        /// non-empty card, or a true state with an empty one, is possible, and the reader decides
        /// which counts.
        /// </summary>
        private bool _visitcardstate = false;
        private string _visitcard = string.Empty;
        private bool _emcardstate = false;
        private string _emcard = string.Empty;
        private bool _healthcardstate = false;
        private string _healthcard = string.Empty;
        public string patientid { get { return _patientid; } set { _patientid = value; } }
        public bool emcardstate { get { return _emcardstate; } set { _emcardstate = value; } }
        public string emcard { get { return _emcard; } set { _emcard = value; } }
        public bool visitcardstate { get { return _visitcardstate; } set { _visitcardstate = value; } }
        public string visitcard { get { return _visitcard; } set { _visitcard = value; } }
        public bool healthcardstate { get { return _healthcardstate; } set { _healthcardstate = value; } }
        public string healthcard { get {  return _healthcard; } set { _healthcard = value; } }

    }
}
