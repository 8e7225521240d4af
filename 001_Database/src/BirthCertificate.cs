/*
 * Holds one birth-certificate record as a flat data object that DataContractSerializer can write
 * and read. Each private field is exposed by one public property marked [DataMember], and that
 * property returns and stores the value as it is, with no checks, conversions or links between
 * fields. A new instance starts with empty strings, false flags and DefaultValue sentinels for its
 * numbers, bytes, decimals and dates. Callers fill in what they know and leave the rest at those
 * defaults. The field groups cover the child, birth place, home, each parent, delivery, issuing
 * and registration, then the special-issue, reissue, exchange, void and print states, and finally
 * status, unit and last-modified bookkeeping.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization ;
    using eroStandComm ;

	/// <summary>
	/// Only members carrying [DataMember] are serialized, so the private fields travel only through
	/// their properties. No Name, Namespace or Order is given anywhere, so the contract uses the
	/// class name, the property names exactly as spelled and the serializer's default member order.
	/// Renaming a property, or changing its case as in csd_sheng, qfrid or last_modified, changes
	/// the serialized form, and data written before the change no longer matches that member.
	/// </summary>
	[DataContract]
	public class BirthCertificate
	{
		/// <summary>
		/// Every string field starts as string.Empty, so a new object returns no null from a string
		/// property until a caller assigns null, which every setter accepts without complaint.
		/// </summary>
		private string _userId = string.Empty;
		private string _certificateId = string.Empty;
		private string _recordId = string.Empty;
		private string _certificateType = string.Empty;
		private string _signature = string.Empty;
		/// <summary>
		/// The number, byte, decimal and date defaults come from DefaultValue.
		/// Any test for "not yet set" must compare against the same DefaultValue
		/// member, not against 0 or DateTime.MinValue.
		/// </summary>
		private int _certificateNumber = DefaultValue.DefaultValueForInt;
		private string _householdHead = string.Empty;
		private string _registrationNumber = string.Empty;
		private string _personName = string.Empty;
		private string _gender = string.Empty;
		/// <summary>
		/// DateTime cannot be null, so an unknown birth date is carried as the
		/// DefaultValueForNullDate sentinel. Every other date in the class uses the same sentinel:
		/// the parent birth dates, the issue and registration dates, and the reissue, exchange,
		/// verification, void, print and last-modified dates.
		/// </summary>
		private DateTime _birthDate = DefaultValue.DefaultValueForNullDate;
		private string _birthPlaceRegionId = string.Empty;
		private string _birthPlaceDistrictId = string.Empty;
		private string _birthPlaceRegionName = string.Empty;
		private string _birthPlaceAddress = string.Empty;
		private string _birthPlaceAdminRegionId = string.Empty;
		/// <summary>
		/// _csd_sheng, _csd_xian and _csd_xiang are plain strings with no link to the region,
		/// district or city fields around them. Their properties keep these lower-case names.
		/// </summary>
		private string _csd_sheng = string.Empty;
		private string _birthPlaceCity = string.Empty;
		private string _csd_xian = string.Empty;
		private string _csd_xiang = string.Empty;
		private string _birthPlaceVillage = string.Empty;
		private string _birthOrder = string.Empty;
		/// <summary>
		/// Held as a byte, so only 0 to 255 can be stored. It sits beside the string _birthOrder,
		/// and nothing here keeps the two in step, so changing one leaves the other as it was.
		/// </summary>
		private byte _birthOrderCode = DefaultValue.DefaultValueForByte;
		private string _healthStatus = string.Empty;
		/// <summary>
		/// Body length and weight are decimals with no unit, scale or range check here, so a zero
		/// or negative value is stored exactly as given.
		/// </summary>
		private decimal _bodyLength = DefaultValue.DefaultValueForDecimal;
		private decimal _bodyWeight = DefaultValue.DefaultValueForDecimal;
		private string _homeRegionId = string.Empty;
		private string _homeRegionName = string.Empty;
		private string _homeAddress = string.Empty;
		private string _homeDistrictId = string.Empty;
		private string _motherName = string.Empty;
		private DateTime _motherBirthDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The mother's age is text stored apart from _motherBirthDate, and _fatherAge and
		/// _fatherBirthDate work the same way. Nothing in the class computes an age from a date or
		/// compares the two, so they can disagree.
		/// </summary>
		private string _motherAge = string.Empty;
		private string _motherNationality = string.Empty;
		private string _motherEthnicity = string.Empty;
		private string _motherIdType = string.Empty;
		private string _motherIdNumber = string.Empty;
		/// <summary>
		/// Like the other ...Other fields for the father, the registrar and the birth-place
		/// category, this string is stored independently of the type field beside it. No rule here
		/// ties whether it is filled to that field's value.
		/// </summary>
		private string _motherIdTypeOther = string.Empty;
		private string _motherResidenceDistrictId = string.Empty;
		private string _motherResidenceRegionId = string.Empty;
		private string _motherResidenceRegionName = string.Empty;
		private string _motherResidenceAddress = string.Empty;
		private string _fatherName = string.Empty;
		private DateTime _fatherBirthDate = DefaultValue.DefaultValueForNullDate;
		private string _fatherAge = string.Empty;
		private string _fatherNationality = string.Empty;
		private string _fatherEthnicity = string.Empty;
		private string _fatherIdType = string.Empty;
		private string _fatherIdNumber = string.Empty;
		private string _fatherIdTypeOther = string.Empty;
		private string _fatherResidenceDistrictId = string.Empty;
		private string _fatherResidenceRegionId = string.Empty;
		private string _fatherResidenceRegionName = string.Empty;
		private string _fatherResidenceAddress = string.Empty;
		private string _birthPlaceCategory = string.Empty;
		private string _birthPlaceCategoryOther = string.Empty;
		private string _deliveryInstitutionId = string.Empty;
		private string _deliveryInstitutionName = string.Empty;
		/// <summary>
		/// Stored independently of _deliveryInstitutionId and _deliveryInstitutionName. The class
		/// does not check whether an institution, a reason, both or neither is given.
		/// </summary>
		private string _deliveryInstitutionNoReason = string.Empty;
		private string _midwife = string.Empty;
		private string _issuingAuthorityName = string.Empty;
		private string _issuingAuthorityId = string.Empty;
		private string _issuer = string.Empty;
		private string _qfrid = string.Empty;
		private DateTime _issueDate = DefaultValue.DefaultValueForNullDate;
		private string _registrar = string.Empty;
		private DateTime _registrationDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// A plain string, so any spacing, separators or prefix are kept exactly as entered.
		/// </summary>
		private string _registrarPhone = string.Empty;
		private string _registrarRelation = string.Empty;
		private string _registrarIdType = string.Empty;
		private string _registrarIdTypeOther = string.Empty;
		private string _registrarIdNumber = string.Empty;
		private string _registrarCertificateType = string.Empty;
		private string _registrarCertificateTypeOther = string.Empty;
		/// <summary>
		/// Each bool flag in the class starts false: special issue, reissue, exchange, exchange
		/// verification, void, suspension and printing. Each is independent of the detail fields
		/// that follow it. Setting a flag does not fill, clear or check the matching reason, date
		/// or operator fields, so a record can hold details for a state whose flag is false.
		/// </summary>
		private bool _isSpecialIssue = false;
		private string _specialIssueType = string.Empty;
		private bool _isReissued = false;
		private string _reissueOriginalAuthorityName = string.Empty;
		private string _reissueOriginalIssuer = string.Empty;
		/// <summary>
		/// Reissue details describe the earlier certificate and live only in these fields. The
		/// current _issueDate, _issuer and _issuingAuthorityName are separate and are never copied
		/// from or compared with them.
		/// </summary>
		private DateTime _reissueOriginalIssueDate = DefaultValue.DefaultValueForNullDate;
		private string _reissueReason = string.Empty;
		private string _reissueRemark = string.Empty;
		private bool _isExchanged = false;
		private string _exchangeResponsibility = string.Empty;
		private string _exchangeReason = string.Empty;
		/// <summary>
		/// Kept as a string even though the current _certificateNumber is an int, so moving a
		/// number from one to the other needs an explicit conversion in the caller.
		/// </summary>
		private string _exchangeOriginalCertificateNumber = string.Empty;
		private DateTime _exchangeOriginalIssueDate = DefaultValue.DefaultValueForNullDate;
		private string _exchangeOriginalAuthorityName = string.Empty;
		private string _exchangeOriginalIssuer = string.Empty;
		/// <summary>
		/// Verification has its own flag, date, verifier name and note, separate from _isExchanged.
		/// Nothing here requires an exchange to be recorded before a verification is.
		/// </summary>
		private bool _isExchangeVerified = false;
		private DateTime _exchangeVerificationDate = DefaultValue.DefaultValueForNullDate;
		private string _exchangeVerifierName = string.Empty;
		private string _exchangeVerificationNote = string.Empty;
		private string _exchangeRemark = string.Empty;
		private bool _isVoided = false;
		private string _voidReason = string.Empty;
		private DateTime _voidDate = DefaultValue.DefaultValueForNullDate;
		private string _voidOperatorName = string.Empty;
		private string _voidType = string.Empty;
		private string _voidRemark = string.Empty;
		private bool _isSuspended = false;
		/// <summary>
		/// The class keeps one print type, date and operator, so recording a second print
		/// overwrites the details of the first.
		/// </summary>
		private bool _isPrinted = false;
		private string _printType = string.Empty;
		private DateTime _printDate = DefaultValue.DefaultValueForNullDate;
		private string _printOperatorName = string.Empty;
		/// <summary>
		/// Any byte value is accepted, and this class gives none of them a meaning. It is not
		/// derived from the void, suspension or print flags, so code reading Status and code
		/// reading those flags can see different states.
		/// </summary>
		private byte _status = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// Field initializers run only when an object is built with new. DataContractSerializer
		/// creates instances without running this constructor or the initializers, so a member
		/// absent from the incoming data is left null, 0, false or DateTime.MinValue rather than
		/// the defaults above.
		/// </summary>
		public BirthCertificate()
		{
		}

        /// <summary>
        /// Every property in the class follows this pattern: the getter returns the field and the
        /// setter stores the value unchanged, with no null, length or format check and no change
        /// notification.
        /// </summary>
        [DataMember]
        public string UserId { get { return _userId; } set { _userId = value; } }

        [DataMember]
        public string CertificateId { get { return _certificateId; } set { _certificateId = value; } }

        [DataMember]
        public string RecordId { get { return _recordId; } set { _recordId = value; } }

        [DataMember]
        public string CertificateType { get { return _certificateType; } set { _certificateType = value; } }

        [DataMember]
        public string Signature { get { return _signature; } set { _signature = value; } }

        /// <summary>
        /// Unlike ExchangeOriginalCertificateNumber, this number is an int. It is limited to the
        /// Int32 range and cannot keep leading zeros or letters.
        /// </summary>
        [DataMember]
        public int CertificateNumber { get { return _certificateNumber; } set { _certificateNumber = value; } }

        [DataMember]
        public string HouseholdHead { get { return _householdHead; } set { _householdHead = value; } }

        [DataMember]
        public string RegistrationNumber { get { return _registrationNumber; } set { _registrationNumber = value; } }

        [DataMember]
        public string PersonName { get { return _personName; } set { _personName = value; } }

        [DataMember]
        public string Gender { get { return _gender; } set { _gender = value; } }

        [DataMember]
        public DateTime BirthDate { get { return _birthDate; } set { _birthDate = value; } }

        [DataMember]
        public string BirthPlaceRegionId { get { return _birthPlaceRegionId; } set { _birthPlaceRegionId = value; } }

        [DataMember]
        public string BirthPlaceDistrictId { get { return _birthPlaceDistrictId; } set { _birthPlaceDistrictId = value; } }

        [DataMember]
        public string BirthPlaceRegionName { get { return _birthPlaceRegionName; } set { _birthPlaceRegionName = value; } }

        [DataMember]
        public string BirthPlaceAddress { get { return _birthPlaceAddress; } set { _birthPlaceAddress = value; } }

        [DataMember]
        public string BirthPlaceAdminRegionId { get { return _birthPlaceAdminRegionId; } set { _birthPlaceAdminRegionId = value; } }

        [DataMember]
        public string csd_sheng { get { return _csd_sheng; } set { _csd_sheng = value; } }

        [DataMember]
        public string BirthPlaceCity { get { return _birthPlaceCity; } set { _birthPlaceCity = value; } }

        [DataMember]
        public string csd_xian { get { return _csd_xian; } set { _csd_xian = value; } }

        [DataMember]
        public string csd_xiang { get { return _csd_xiang; } set { _csd_xiang = value; } }

        [DataMember]
        public string BirthPlaceVillage { get { return _birthPlaceVillage; } set { _birthPlaceVillage = value; } }

        [DataMember]
        public string BirthOrder { get { return _birthOrder; } set { _birthOrder = value; } }

        [DataMember]
        public byte BirthOrderCode { get { return _birthOrderCode; } set { _birthOrderCode = value; } }

        [DataMember]
        public string HealthStatus { get { return _healthStatus; } set { _healthStatus = value; } }

        [DataMember]
        public decimal BodyLength { get { return _bodyLength; } set { _bodyLength = value; } }

        [DataMember]
        public decimal BodyWeight { get { return _bodyWeight; } set { _bodyWeight = value; } }

        [DataMember]
        public string HomeRegionId { get { return _homeRegionId; } set { _homeRegionId = value; } }

        [DataMember]
        public string HomeRegionName { get { return _homeRegionName; } set { _homeRegionName = value; } }

        [DataMember]
        public string HomeAddress { get { return _homeAddress; } set { _homeAddress = value; } }

        [DataMember]
        public string HomeDistrictId { get { return _homeDistrictId; } set { _homeDistrictId = value; } }

        [DataMember]
        public string MotherName { get { return _motherName; } set { _motherName = value; } }

        [DataMember]
        public DateTime MotherBirthDate { get { return _motherBirthDate; } set { _motherBirthDate = value; } }

        [DataMember]
        public string MotherAge { get { return _motherAge; } set { _motherAge = value; } }

        [DataMember]
        public string MotherNationality { get { return _motherNationality; } set { _motherNationality = value; } }

        [DataMember]
        public string MotherEthnicity { get { return _motherEthnicity; } set { _motherEthnicity = value; } }

        [DataMember]
        public string MotherIdType { get { return _motherIdType; } set { _motherIdType = value; } }

        [DataMember]
        public string MotherIdNumber { get { return _motherIdNumber; } set { _motherIdNumber = value; } }

        [DataMember]
        public string MotherIdTypeOther { get { return _motherIdTypeOther; } set { _motherIdTypeOther = value; } }

        [DataMember]
        public string MotherResidenceDistrictId { get { return _motherResidenceDistrictId; } set { _motherResidenceDistrictId = value; } }

        [DataMember]
        public string MotherResidenceRegionId { get { return _motherResidenceRegionId; } set { _motherResidenceRegionId = value; } }

        [DataMember]
        public string MotherResidenceRegionName { get { return _motherResidenceRegionName; } set { _motherResidenceRegionName = value; } }

        [DataMember]
        public string MotherResidenceAddress { get { return _motherResidenceAddress; } set { _motherResidenceAddress = value; } }

        [DataMember]
        public string FatherName { get { return _fatherName; } set { _fatherName = value; } }

        [DataMember]
        public DateTime FatherBirthDate { get { return _fatherBirthDate; } set { _fatherBirthDate = value; } }

        [DataMember]
        public string FatherAge { get { return _fatherAge; } set { _fatherAge = value; } }

        [DataMember]
        public string FatherNationality { get { return _fatherNationality; } set { _fatherNationality = value; } }

        [DataMember]
        public string FatherEthnicity { get { return _fatherEthnicity; } set { _fatherEthnicity = value; } }

        [DataMember]
        public string FatherIdType { get { return _fatherIdType; } set { _fatherIdType = value; } }

        [DataMember]
        public string FatherIdNumber { get { return _fatherIdNumber; } set { _fatherIdNumber = value; } }

        [DataMember]
        public string FatherIdTypeOther { get { return _fatherIdTypeOther; } set { _fatherIdTypeOther = value; } }

        [DataMember]
        public string FatherResidenceDistrictId { get { return _fatherResidenceDistrictId; } set { _fatherResidenceDistrictId = value; } }

        [DataMember]
        public string FatherResidenceRegionId { get { return _fatherResidenceRegionId; } set { _fatherResidenceRegionId = value; } }

        [DataMember]
        public string FatherResidenceRegionName { get { return _fatherResidenceRegionName; } set { _fatherResidenceRegionName = value; } }

        [DataMember]
        public string FatherResidenceAddress { get { return _fatherResidenceAddress; } set { _fatherResidenceAddress = value; } }

        [DataMember]
        public string BirthPlaceCategory { get { return _birthPlaceCategory; } set { _birthPlaceCategory = value; } }

        [DataMember]
        public string BirthPlaceCategoryOther { get { return _birthPlaceCategoryOther; } set { _birthPlaceCategoryOther = value; } }

        [DataMember]
        public string DeliveryInstitutionId { get { return _deliveryInstitutionId; } set { _deliveryInstitutionId = value; } }

        [DataMember]
        public string DeliveryInstitutionName { get { return _deliveryInstitutionName; } set { _deliveryInstitutionName = value; } }

        [DataMember]
        public string DeliveryInstitutionNoReason { get { return _deliveryInstitutionNoReason; } set { _deliveryInstitutionNoReason = value; } }

        [DataMember]
        public string Midwife { get { return _midwife; } set { _midwife = value; } }

        [DataMember]
        public string IssuingAuthorityName { get { return _issuingAuthorityName; } set { _issuingAuthorityName = value; } }

        [DataMember]
        public string IssuingAuthorityId { get { return _issuingAuthorityId; } set { _issuingAuthorityId = value; } }

        [DataMember]
        public string Issuer { get { return _issuer; } set { _issuer = value; } }

        [DataMember]
        public string qfrid { get { return _qfrid; } set { _qfrid = value; } }

        [DataMember]
        public DateTime IssueDate { get { return _issueDate; } set { _issueDate = value; } }

        [DataMember]
        public string Registrar { get { return _registrar; } set { _registrar = value; } }

        [DataMember]
        public DateTime RegistrationDate { get { return _registrationDate; } set { _registrationDate = value; } }

        [DataMember]
        public string RegistrarPhone { get { return _registrarPhone; } set { _registrarPhone = value; } }

        [DataMember]
        public string RegistrarRelation { get { return _registrarRelation; } set { _registrarRelation = value; } }

        [DataMember]
        public string RegistrarIdType { get { return _registrarIdType; } set { _registrarIdType = value; } }

        [DataMember]
        public string RegistrarIdTypeOther { get { return _registrarIdTypeOther; } set { _registrarIdTypeOther = value; } }

        [DataMember]
        public string RegistrarIdNumber { get { return _registrarIdNumber; } set { _registrarIdNumber = value; } }

        [DataMember]
        public string RegistrarCertificateType { get { return _registrarCertificateType; } set { _registrarCertificateType = value; } }

        [DataMember]
        public string RegistrarCertificateTypeOther { get { return _registrarCertificateTypeOther; } set { _registrarCertificateTypeOther = value; } }

        [DataMember]
        public bool IsSpecialIssue { get { return _isSpecialIssue; } set { _isSpecialIssue = value; } }

        [DataMember]
        public string SpecialIssueType { get { return _specialIssueType; } set { _specialIssueType = value; } }

        [DataMember]
        public bool IsReissued { get { return _isReissued; } set { _isReissued = value; } }

        [DataMember]
        public string ReissueOriginalAuthorityName { get { return _reissueOriginalAuthorityName; } set { _reissueOriginalAuthorityName = value; } }

        [DataMember]
        public string ReissueOriginalIssuer { get { return _reissueOriginalIssuer; } set { _reissueOriginalIssuer = value; } }

        [DataMember]
        public DateTime ReissueOriginalIssueDate { get { return _reissueOriginalIssueDate; } set { _reissueOriginalIssueDate = value; } }

        [DataMember]
        public string ReissueReason { get { return _reissueReason; } set { _reissueReason = value; } }

        [DataMember]
        public string ReissueRemark { get { return _reissueRemark; } set { _reissueRemark = value; } }

        [DataMember]
        public bool IsExchanged { get { return _isExchanged; } set { _isExchanged = value; } }

        [DataMember]
        public string ExchangeResponsibility { get { return _exchangeResponsibility; } set { _exchangeResponsibility = value; } }

        [DataMember]
        public string ExchangeReason { get { return _exchangeReason; } set { _exchangeReason = value; } }

        [DataMember]
        public string ExchangeOriginalCertificateNumber { get { return _exchangeOriginalCertificateNumber; } set { _exchangeOriginalCertificateNumber = value; } }

        [DataMember]
        public DateTime ExchangeOriginalIssueDate { get { return _exchangeOriginalIssueDate; } set { _exchangeOriginalIssueDate = value; } }

        [DataMember]
        public string ExchangeOriginalAuthorityName { get { return _exchangeOriginalAuthorityName; } set { _exchangeOriginalAuthorityName = value; } }

        [DataMember]
        public string ExchangeOriginalIssuer { get { return _exchangeOriginalIssuer; } set { _exchangeOriginalIssuer = value; } }

        [DataMember]
        public bool IsExchangeVerified { get { return _isExchangeVerified; } set { _isExchangeVerified = value; } }

        [DataMember]
        public DateTime ExchangeVerificationDate { get { return _exchangeVerificationDate; } set { _exchangeVerificationDate = value; } }

        [DataMember]
        public string ExchangeVerifierName { get { return _exchangeVerifierName; } set { _exchangeVerifierName = value; } }

        [DataMember]
        public string ExchangeVerificationNote { get { return _exchangeVerificationNote; } set { _exchangeVerificationNote = value; } }

        [DataMember]
        public string ExchangeRemark { get { return _exchangeRemark; } set { _exchangeRemark = value; } }

        /// <summary>
        /// Setting this flag records only the void itself. The properties do not stop later setters
        /// from changing any other field of a voided record.
        /// </summary>
        [DataMember]
        public bool IsVoided { get { return _isVoided; } set { _isVoided = value; } }

        [DataMember]
        public string VoidReason { get { return _voidReason; } set { _voidReason = value; } }

        [DataMember]
        public DateTime VoidDate { get { return _voidDate; } set { _voidDate = value; } }

        [DataMember]
        public string VoidOperatorName { get { return _voidOperatorName; } set { _voidOperatorName = value; } }

        [DataMember]
        public string VoidType { get { return _voidType; } set { _voidType = value; } }

        [DataMember]
        public string VoidRemark { get { return _voidRemark; } set { _voidRemark = value; } }

        [DataMember]
        public bool IsSuspended { get { return _isSuspended; } set { _isSuspended = value; } }

        [DataMember]
        public bool IsPrinted { get { return _isPrinted; } set { _isPrinted = value; } }

        [DataMember]
        public string PrintType { get { return _printType; } set { _printType = value; } }

        [DataMember]
        public DateTime PrintDate { get { return _printDate; } set { _printDate = value; } }

        [DataMember]
        public string PrintOperatorName { get { return _printOperatorName; } set { _printOperatorName = value; } }

        [DataMember]
        public byte Status { get { return _status; } set { _status = value; } }

        [DataMember]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }

        /// <summary>
        /// No setter in the class updates this timestamp, so changing any property leaves it as it
        /// was. Whoever saves a change has to set it.
        /// </summary>
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	}
}
