/*
 * Defines a serializable record that carries one birth certificate's issuance data and its log
 * metadata. The record covers the child, the birth place, the mother and father, the registrar,
 * and the issuing agency, plus the replacement, reissue, void and print details. Every member is a
 * private field with a public property that only reads or writes it; no member computes, validates
 * or cross-checks another. Fields start at string.Empty, false, or a DefaultValue constant. The
 * DataContract and DataMember attributes expose every property, under its own name, to
 * contract-based serializers.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
  /// <summary>
  /// DataContract makes serialization opt-in: DataContractSerializer writes only members marked
  /// DataMember. Because no marker here sets Name or Order, each property's own identifier becomes
  /// its element name. Members are then ordered alphabetically by ordinal comparison. Renaming any
  /// property therefore changes both the wire contract and the element order.
  /// </summary>
  [DataContract]
  public class BirthCertificateIssueRecord
  {
    /// <summary>
    /// The log fields come first and carry no link to the certificate fields below. Nothing in this
    /// class fills LogId, OperatorId or LogDate automatically, so the caller must set them.
    /// </summary>
    string _logId = string.Empty;
    string _operatorId = string.Empty;
    string _operatorName = string.Empty;
    /// <summary>
    /// DateTime is a value type and cannot hold null. Each date field therefore starts at the
    /// shared DefaultValueForNullDate constant, and callers detect an unset date by comparing
    /// against that constant rather than against null.
    /// </summary>
    DateTime _logDate = DefaultValue.DefaultValueForNullDate;
    string _status = string.Empty;
    string _logRemark = string.Empty;
    string _userId = string.Empty;
    string _certificateId = string.Empty;
    string _childId = string.Empty;
    string _certificateType = string.Empty;
    string _signature = string.Empty;
    /// <summary>
    /// CertificateNumber starts at DefaultValueForInt, not zero, so an unset number is recognised
    /// by comparing with that constant.
    /// </summary>
    int _certificateNumber = DefaultValue.DefaultValueForInt;
    string _householder = string.Empty;
    string _registrationNumber = string.Empty;
    string _personName = string.Empty;
    string _gender = string.Empty;
    DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
    string _birthPlaceRegionId = string.Empty;
    string _birthPlaceParentRegionId = string.Empty;
    string _birthPlaceRegionFullName = string.Empty;
    string _birthPlaceDetail = string.Empty;
    string _birthPlaceAdminRegionId = string.Empty;
    /// <summary>
    /// The csd_ fields keep their names exactly as written. Their properties serialize under those
    /// same lowercase names, next to the PascalCase BirthPlaceCity and BirthPlaceVillage fields.
    /// </summary>
    string _csd_sheng = string.Empty;
    string _birthPlaceCity = string.Empty;
    string _csd_xian = string.Empty;
    string _csd_xiang = string.Empty;
    string _birthPlaceVillage = string.Empty;
    string _birthOrderText = string.Empty;
    /// <summary>
    /// A byte holds 0 to 255, so BirthOrder cannot take a negative or larger value. Assigning an
    /// out-of-range int needs an explicit cast, which would wrap silently in an unchecked context.
    /// </summary>
    byte _birthOrder = DefaultValue.DefaultValueForByte;
    string _healthCondition = string.Empty;
    /// <summary>
    /// Length and weight are decimals with no unit or precision enforced here. Any scale the caller
    /// assigns, such as 3.25 or 3.250, is stored as given.
    /// </summary>
    decimal _bodyLength = DefaultValue.DefaultValueForDecimal;
    decimal _bodyWeight = DefaultValue.DefaultValueForDecimal;
    string _residenceRegionId = string.Empty;
    string _residenceRegionFullName = string.Empty;
    string _residenceDetail = string.Empty;
    string _residenceParentRegionId = string.Empty;
    string _motherName = string.Empty;
    DateTime _motherBirthDate = DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// Both ages are stored as strings beside the matching birth-date fields. No code here derives
    /// an age from a birth date, so the two can disagree unless the caller keeps them in step.
    /// </summary>
    string _motherAge = string.Empty;
    string _motherNationality = string.Empty;
    string _motherEthnicity = string.Empty;
    string _motherIdType = string.Empty;
    string _motherIdNumber = string.Empty;
    string _motherIdTypeOther = string.Empty;
    string _motherResidenceParentRegionId = string.Empty;
    string _motherResidenceRegionId = string.Empty;
    string _motherResidenceRegionFullName = string.Empty;
    string _motherResidenceDetail = string.Empty;
    string _fatherName = string.Empty;
    DateTime _fatherBirthDate = DefaultValue.DefaultValueForNullDate;
    string _fatherAge = string.Empty;
    string _fatherNationality = string.Empty;
    string _fatherEthnicity = string.Empty;
    string _fatherIdType = string.Empty;
    string _fatherIdNumber = string.Empty;
    string _fatherIdTypeOther = string.Empty;
    string _fatherResidenceParentRegionId = string.Empty;
    string _fatherResidenceRegionId = string.Empty;
    string _fatherResidenceRegionFullName = string.Empty;
    string _fatherResidenceDetail = string.Empty;
    string _birthPlaceCategory = string.Empty;
    string _birthPlaceCategoryOther = string.Empty;
    string _attendingInstitutionName = string.Empty;
    string _attendingInstitutionUnknownReason = string.Empty;
    string _midwife = string.Empty;
    string _attendingInstitutionId = string.Empty;
    string _issuingAgencyName = string.Empty;
    string _issuingAgencyId = string.Empty;
    string _issuer = string.Empty;
    string _qfrid = string.Empty;
    DateTime _issueDate = DefaultValue.DefaultValueForNullDate;
    string _registrar = string.Empty;
    DateTime _registrationDate = DefaultValue.DefaultValueForNullDate;
    string _registrarPhone = string.Empty;
    string _registrarRelation = string.Empty;
    string _registrarIdType = string.Empty;
    string _registrarIdTypeOther = string.Empty;
    string _registrarIdNumber = string.Empty;
    string _registrarCertificateType = string.Empty;
    string _registrarCertificateTypeOther = string.Empty;
    /// <summary>
    /// Each bool flag starts false and heads a group of detail fields below it. The class does not
    /// tie a flag to its details: a voided reason can be set while IsVoided stays false.
    /// </summary>
    bool _isSpecialIssue = false;
    string _specialIssueType = string.Empty;
    bool _isReplacement = false;
    string _replacementOriginalAgency = string.Empty;
    string _replacementOriginalIssuer = string.Empty;
    DateTime _replacementOriginalIssueDate = DefaultValue.DefaultValueForNullDate;
    string _replacementReason = string.Empty;
    string _replacementRemark = string.Empty;
    bool _isReissue = false;
    string _reissueResponsible = string.Empty;
    string _reissueReason = string.Empty;
    string _reissueOriginalNumber = string.Empty;
    DateTime _reissueOriginalIssueDate = DefaultValue.DefaultValueForNullDate;
    string _reissueOriginalAgency = string.Empty;
    string _reissueOriginalIssuer = string.Empty;
    bool _isReissueReviewed = false;
    DateTime _reissueReviewDate = DefaultValue.DefaultValueForNullDate;
    string _reissueReviewer = string.Empty;
    string _reissueReviewNote = string.Empty;
    string _reissueRemark = string.Empty;
    bool _isVoided = false;
    string _voidReason = string.Empty;
    DateTime _voidDate = DefaultValue.DefaultValueForNullDate;
    string _voidPersonName = string.Empty;
    string _voidType = string.Empty;
    string _voidRemark = string.Empty;
    bool _isDuplicate = false;
    bool _isPrinted = false;
    string _printType = string.Empty;
    DateTime _printDate = DefaultValue.DefaultValueForNullDate;
    string _printPersonName = string.Empty;
    /// <summary>
    /// StateCode, like BirthOrder, is a byte with its own default constant. Any meaning of its
    /// values is defined outside this class.
    /// </summary>
    byte _stateCode = DefaultValue.DefaultValueForByte;
    string _unitId = string.Empty;
    /// <summary>
    /// last_modified is a plain field. No setter in this class updates it when other fields change.
    /// </summary>
    DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

    /// <summary>
    /// Calling new runs the field initializers, so strings start as string.Empty and dates at the
    /// default constant. DataContractSerializer, however, creates instances without running
    /// constructors or initializers. A member missing from incoming data is left null for strings
    /// and default(DateTime) for dates.
    /// </summary>
    public BirthCertificateIssueRecord()
    {

    }

    /// <summary>
    /// DataMember sits on the properties, not the fields, so serialization reads and writes through
    /// these accessors. Any logic later added to a getter or setter will run during serialization
    /// too.
    /// </summary>
    [DataMember]
    public string LogId
    {
      get { return _logId; }
      set { _logId = value; }
    }

    [DataMember]
    public string OperatorId
    {
      get { return _operatorId; }
      set { _operatorId = value; }
    }

    [DataMember]
    public string OperatorName
    {
      get { return _operatorName; }
      set { _operatorName = value; }
    }

    [DataMember]
    public DateTime LogDate
    {
      get { return _logDate; }
      set { _logDate = value; }
    }

    /// <summary>
    /// The lowercase name status is the wire name as written. With ordinal ordering, lowercase
    /// names such as status, csd_sheng, qfrid and last_modified sort after every PascalCase name.
    /// For example, status follows VoidType in the serialized element order.
    /// </summary>
    [DataMember]
    public string status
    {
      get { return _status; }
      set { _status = value; }
    }

    [DataMember]
    public string LogRemark
    {
      get { return _logRemark; }
      set { _logRemark = value; }
    }

    [DataMember]
    public string UserId
    {
      get { return _userId; }
      set { _userId = value; }
    }

    [DataMember]
    public string CertificateId
    {
      get { return _certificateId; }
      set { _certificateId = value; }
    }

    [DataMember]
    public string ChildId
    {
      get { return _childId; }
      set { _childId = value; }
    }

    [DataMember]
    public string CertificateType
    {
      get { return _certificateType; }
      set { _certificateType = value; }
    }

    [DataMember]
    public string Signature
    {
      get { return _signature; }
      set { _signature = value; }
    }

    /// <summary>
    /// CertificateNumber is an int, while ReissueOriginalNumber is a string. Copying one into the
    /// other needs an explicit conversion, and parsing can fail on non-numeric text.
    /// </summary>
    [DataMember]
    public int CertificateNumber
    {
      get { return _certificateNumber; }
      set { _certificateNumber = value; }
    }

    [DataMember]
    public string Householder
    {
      get { return _householder; }
      set { _householder = value; }
    }

    [DataMember]
    public string RegistrationNumber
    {
      get { return _registrationNumber; }
      set { _registrationNumber = value; }
    }

    [DataMember]
    public string PersonName
    {
      get { return _personName; }
      set { _personName = value; }
    }

    [DataMember]
    public string Gender
    {
      get { return _gender; }
      set { _gender = value; }
    }

    [DataMember]
    public DateTime BirthDate
    {
      get { return _birthDate; }
      set { _birthDate = value; }
    }

    [DataMember]
    public string BirthPlaceRegionId
    {
      get { return _birthPlaceRegionId; }
      set { _birthPlaceRegionId = value; }
    }

    [DataMember]
    public string BirthPlaceParentRegionId
    {
      get { return _birthPlaceParentRegionId; }
      set { _birthPlaceParentRegionId = value; }
    }

    [DataMember]
    public string BirthPlaceRegionFullName
    {
      get { return _birthPlaceRegionFullName; }
      set { _birthPlaceRegionFullName = value; }
    }

    [DataMember]
    public string BirthPlaceDetail
    {
      get { return _birthPlaceDetail; }
      set { _birthPlaceDetail = value; }
    }

    [DataMember]
    public string BirthPlaceAdminRegionId
    {
      get { return _birthPlaceAdminRegionId; }
      set { _birthPlaceAdminRegionId = value; }
    }

    /// <summary>
    /// The property name is the serialized element name. Changing its case or spelling breaks
    /// compatibility with data already written under csd_sheng.
    /// </summary>
    [DataMember]
    public string csd_sheng
    {
      get { return _csd_sheng; }
      set { _csd_sheng = value; }
    }

    [DataMember]
    public string BirthPlaceCity
    {
      get { return _birthPlaceCity; }
      set { _birthPlaceCity = value; }
    }

    [DataMember]
    public string csd_xian
    {
      get { return _csd_xian; }
      set { _csd_xian = value; }
    }

    [DataMember]
    public string csd_xiang
    {
      get { return _csd_xiang; }
      set { _csd_xiang = value; }
    }

    [DataMember]
    public string BirthPlaceVillage
    {
      get { return _birthPlaceVillage; }
      set { _birthPlaceVillage = value; }
    }

    [DataMember]
    public string BirthOrderText
    {
      get { return _birthOrderText; }
      set { _birthOrderText = value; }
    }

    /// <summary>
    /// BirthOrder and BirthOrderText are separate stores. Setting one leaves the other unchanged,
    /// so a record can hold, for example, 2 with empty text.
    /// </summary>
    [DataMember]
    public byte BirthOrder
    {
      get { return _birthOrder; }
      set { _birthOrder = value; }
    }

    [DataMember]
    public string HealthCondition
    {
      get { return _healthCondition; }
      set { _healthCondition = value; }
    }

    /// <summary>
    /// Like every setter here, this accepts any value, including zero or negatives. Range checks
    /// must happen before assignment.
    /// </summary>
    [DataMember]
    public decimal BodyLength
    {
      get { return _bodyLength; }
      set { _bodyLength = value; }
    }

    [DataMember]
    public decimal BodyWeight
    {
      get { return _bodyWeight; }
      set { _bodyWeight = value; }
    }

    [DataMember]
    public string ResidenceRegionId
    {
      get { return _residenceRegionId; }
      set { _residenceRegionId = value; }
    }

    [DataMember]
    public string ResidenceRegionFullName
    {
      get { return _residenceRegionFullName; }
      set { _residenceRegionFullName = value; }
    }

    [DataMember]
    public string ResidenceDetail
    {
      get { return _residenceDetail; }
      set { _residenceDetail = value; }
    }

    [DataMember]
    public string ResidenceParentRegionId
    {
      get { return _residenceParentRegionId; }
      set { _residenceParentRegionId = value; }
    }

    [DataMember]
    public string MotherName
    {
      get { return _motherName; }
      set { _motherName = value; }
    }

    [DataMember]
    public DateTime MotherBirthDate
    {
      get { return _motherBirthDate; }
      set { _motherBirthDate = value; }
    }

    /// <summary>
    /// Setting MotherAge to null replaces the string.Empty default. Readers that call string
    /// methods on it without a null check would then throw.
    /// </summary>
    [DataMember]
    public string MotherAge
    {
      get { return _motherAge; }
      set { _motherAge = value; }
    }

    [DataMember]
    public string MotherNationality
    {
      get { return _motherNationality; }
      set { _motherNationality = value; }
    }

    [DataMember]
    public string MotherEthnicity
    {
      get { return _motherEthnicity; }
      set { _motherEthnicity = value; }
    }

    [DataMember]
    public string MotherIdType
    {
      get { return _motherIdType; }
      set { _motherIdType = value; }
    }

    [DataMember]
    public string MotherIdNumber
    {
      get { return _motherIdNumber; }
      set { _motherIdNumber = value; }
    }

    [DataMember]
    public string MotherIdTypeOther
    {
      get { return _motherIdTypeOther; }
      set { _motherIdTypeOther = value; }
    }

    [DataMember]
    public string MotherResidenceParentRegionId
    {
      get { return _motherResidenceParentRegionId; }
      set { _motherResidenceParentRegionId = value; }
    }

    [DataMember]
    public string MotherResidenceRegionId
    {
      get { return _motherResidenceRegionId; }
      set { _motherResidenceRegionId = value; }
    }

    [DataMember]
    public string MotherResidenceRegionFullName
    {
      get { return _motherResidenceRegionFullName; }
      set { _motherResidenceRegionFullName = value; }
    }

    [DataMember]
    public string MotherResidenceDetail
    {
      get { return _motherResidenceDetail; }
      set { _motherResidenceDetail = value; }
    }

    [DataMember]
    public string FatherName
    {
      get { return _fatherName; }
      set { _fatherName = value; }
    }

    [DataMember]
    public DateTime FatherBirthDate
    {
      get { return _fatherBirthDate; }
      set { _fatherBirthDate = value; }
    }

    [DataMember]
    public string FatherAge
    {
      get { return _fatherAge; }
      set { _fatherAge = value; }
    }

    [DataMember]
    public string FatherNationality
    {
      get { return _fatherNationality; }
      set { _fatherNationality = value; }
    }

    [DataMember]
    public string FatherEthnicity
    {
      get { return _fatherEthnicity; }
      set { _fatherEthnicity = value; }
    }

    [DataMember]
    public string FatherIdType
    {
      get { return _fatherIdType; }
      set { _fatherIdType = value; }
    }

    [DataMember]
    public string FatherIdNumber
    {
      get { return _fatherIdNumber; }
      set { _fatherIdNumber = value; }
    }

    [DataMember]
    public string FatherIdTypeOther
    {
      get { return _fatherIdTypeOther; }
      set { _fatherIdTypeOther = value; }
    }

    [DataMember]
    public string FatherResidenceParentRegionId
    {
      get { return _fatherResidenceParentRegionId; }
      set { _fatherResidenceParentRegionId = value; }
    }

    [DataMember]
    public string FatherResidenceRegionId
    {
      get { return _fatherResidenceRegionId; }
      set { _fatherResidenceRegionId = value; }
    }

    [DataMember]
    public string FatherResidenceRegionFullName
    {
      get { return _fatherResidenceRegionFullName; }
      set { _fatherResidenceRegionFullName = value; }
    }

    [DataMember]
    public string FatherResidenceDetail
    {
      get { return _fatherResidenceDetail; }
      set { _fatherResidenceDetail = value; }
    }

    [DataMember]
    public string BirthPlaceCategory
    {
      get { return _birthPlaceCategory; }
      set { _birthPlaceCategory = value; }
    }

    [DataMember]
    public string BirthPlaceCategoryOther
    {
      get { return _birthPlaceCategoryOther; }
      set { _birthPlaceCategoryOther = value; }
    }

    [DataMember]
    public string AttendingInstitutionName
    {
      get { return _attendingInstitutionName; }
      set { _attendingInstitutionName = value; }
    }

    [DataMember]
    public string AttendingInstitutionUnknownReason
    {
      get { return _attendingInstitutionUnknownReason; }
      set { _attendingInstitutionUnknownReason = value; }
    }

    [DataMember]
    public string Midwife
    {
      get { return _midwife; }
      set { _midwife = value; }
    }

    [DataMember]
    public string AttendingInstitutionId
    {
      get { return _attendingInstitutionId; }
      set { _attendingInstitutionId = value; }
    }

    [DataMember]
    public string IssuingAgencyName
    {
      get { return _issuingAgencyName; }
      set { _issuingAgencyName = value; }
    }

    [DataMember]
    public string IssuingAgencyId
    {
      get { return _issuingAgencyId; }
      set { _issuingAgencyId = value; }
    }

    [DataMember]
    public string Issuer
    {
      get { return _issuer; }
      set { _issuer = value; }
    }

    /// <summary>
    /// qfrid is kept exactly as named and is serialized under that lowercase identifier.
    /// </summary>
    [DataMember]
    public string qfrid
    {
      get { return _qfrid; }
      set { _qfrid = value; }
    }

    [DataMember]
    public DateTime IssueDate
    {
      get { return _issueDate; }
      set { _issueDate = value; }
    }

    [DataMember]
    public string Registrar
    {
      get { return _registrar; }
      set { _registrar = value; }
    }

    [DataMember]
    public DateTime RegistrationDate
    {
      get { return _registrationDate; }
      set { _registrationDate = value; }
    }

    [DataMember]
    public string RegistrarPhone
    {
      get { return _registrarPhone; }
      set { _registrarPhone = value; }
    }

    [DataMember]
    public string RegistrarRelation
    {
      get { return _registrarRelation; }
      set { _registrarRelation = value; }
    }

    [DataMember]
    public string RegistrarIdType
    {
      get { return _registrarIdType; }
      set { _registrarIdType = value; }
    }

    [DataMember]
    public string RegistrarIdTypeOther
    {
      get { return _registrarIdTypeOther; }
      set { _registrarIdTypeOther = value; }
    }

    [DataMember]
    public string RegistrarIdNumber
    {
      get { return _registrarIdNumber; }
      set { _registrarIdNumber = value; }
    }

    [DataMember]
    public string RegistrarCertificateType
    {
      get { return _registrarCertificateType; }
      set { _registrarCertificateType = value; }
    }

    [DataMember]
    public string RegistrarCertificateTypeOther
    {
      get { return _registrarCertificateTypeOther; }
      set { _registrarCertificateTypeOther = value; }
    }

    [DataMember]
    public bool IsSpecialIssue
    {
      get { return _isSpecialIssue; }
      set { _isSpecialIssue = value; }
    }

    [DataMember]
    public string SpecialIssueType
    {
      get { return _specialIssueType; }
      set { _specialIssueType = value; }
    }

    /// <summary>
    /// IsReplacement and the five Replacement properties after it form one group. Clearing the flag
    /// does not clear the original agency, issuer, date, reason or remark.
    /// </summary>
    [DataMember]
    public bool IsReplacement
    {
      get { return _isReplacement; }
      set { _isReplacement = value; }
    }

    [DataMember]
    public string ReplacementOriginalAgency
    {
      get { return _replacementOriginalAgency; }
      set { _replacementOriginalAgency = value; }
    }

    [DataMember]
    public string ReplacementOriginalIssuer
    {
      get { return _replacementOriginalIssuer; }
      set { _replacementOriginalIssuer = value; }
    }

    [DataMember]
    public DateTime ReplacementOriginalIssueDate
    {
      get { return _replacementOriginalIssueDate; }
      set { _replacementOriginalIssueDate = value; }
    }

    [DataMember]
    public string ReplacementReason
    {
      get { return _replacementReason; }
      set { _replacementReason = value; }
    }

    [DataMember]
    public string ReplacementRemark
    {
      get { return _replacementRemark; }
      set { _replacementRemark = value; }
    }

    /// <summary>
    /// The reissue group records the original number, date, agency and issuer, and a responsible
    /// party. The review fields that follow are independent of IsReissue in this class.
    /// </summary>
    [DataMember]
    public bool IsReissue
    {
      get { return _isReissue; }
      set { _isReissue = value; }
    }

    [DataMember]
    public string ReissueResponsible
    {
      get { return _reissueResponsible; }
      set { _reissueResponsible = value; }
    }

    [DataMember]
    public string ReissueReason
    {
      get { return _reissueReason; }
      set { _reissueReason = value; }
    }

    [DataMember]
    public string ReissueOriginalNumber
    {
      get { return _reissueOriginalNumber; }
      set { _reissueOriginalNumber = value; }
    }

    [DataMember]
    public DateTime ReissueOriginalIssueDate
    {
      get { return _reissueOriginalIssueDate; }
      set { _reissueOriginalIssueDate = value; }
    }

    [DataMember]
    public string ReissueOriginalAgency
    {
      get { return _reissueOriginalAgency; }
      set { _reissueOriginalAgency = value; }
    }

    [DataMember]
    public string ReissueOriginalIssuer
    {
      get { return _reissueOriginalIssuer; }
      set { _reissueOriginalIssuer = value; }
    }

    /// <summary>
    /// IsReissueReviewed, ReissueReviewDate, ReissueReviewer and ReissueReviewNote are set
    /// separately. A reviewed flag with the default review date is representable, so consumers must
    /// check both.
    /// </summary>
    [DataMember]
    public bool IsReissueReviewed
    {
      get { return _isReissueReviewed; }
      set { _isReissueReviewed = value; }
    }

    [DataMember]
    public DateTime ReissueReviewDate
    {
      get { return _reissueReviewDate; }
      set { _reissueReviewDate = value; }
    }

    [DataMember]
    public string ReissueReviewer
    {
      get { return _reissueReviewer; }
      set { _reissueReviewer = value; }
    }

    [DataMember]
    public string ReissueReviewNote
    {
      get { return _reissueReviewNote; }
      set { _reissueReviewNote = value; }
    }

    [DataMember]
    public string ReissueRemark
    {
      get { return _reissueRemark; }
      set { _reissueRemark = value; }
    }

    /// <summary>
    /// Voiding is recorded as data only. Setting IsVoided changes no other field, such as IsPrinted
    /// or StateCode.
    /// </summary>
    [DataMember]
    public bool IsVoided
    {
      get { return _isVoided; }
      set { _isVoided = value; }
    }

    [DataMember]
    public string VoidReason
    {
      get { return _voidReason; }
      set { _voidReason = value; }
    }

    [DataMember]
    public DateTime VoidDate
    {
      get { return _voidDate; }
      set { _voidDate = value; }
    }

    [DataMember]
    public string VoidPersonName
    {
      get { return _voidPersonName; }
      set { _voidPersonName = value; }
    }

    [DataMember]
    public string VoidType
    {
      get { return _voidType; }
      set { _voidType = value; }
    }

    [DataMember]
    public string VoidRemark
    {
      get { return _voidRemark; }
      set { _voidRemark = value; }
    }

    /// <summary>
    /// IsDuplicate is a standalone flag. No field here references the record it duplicates.
    /// </summary>
    [DataMember]
    public bool IsDuplicate
    {
      get { return _isDuplicate; }
      set { _isDuplicate = value; }
    }

    /// <summary>
    /// The print group pairs IsPrinted with the print type, date and person. PrintDate keeps the
    /// null-date default until assigned, even after IsPrinted is set true.
    /// </summary>
    [DataMember]
    public bool IsPrinted
    {
      get { return _isPrinted; }
      set { _isPrinted = value; }
    }

    [DataMember]
    public string PrintType
    {
      get { return _printType; }
      set { _printType = value; }
    }

    [DataMember]
    public DateTime PrintDate
    {
      get { return _printDate; }
      set { _printDate = value; }
    }

    [DataMember]
    public string PrintPersonName
    {
      get { return _printPersonName; }
      set { _printPersonName = value; }
    }

    /// <summary>
    /// Serialized as an unsigned byte, so a consumer must accept values 0 to 255.
    /// </summary>
    [DataMember]
    public byte StateCode
    {
      get { return _stateCode; }
      set { _stateCode = value; }
    }

    [DataMember]
    public string UnitId
    {
      get { return _unitId; }
      set { _unitId = value; }
    }

    /// <summary>
    /// The lowercase, underscored name is the serialized name as well. In ordinal ordering it falls
    /// between csd_xiang and qfrid.
    /// </summary>
    [DataMember]
    public DateTime last_modified
    {
      get { return _last_modified; }
      set { _last_modified = value; }
    }
  }
}
