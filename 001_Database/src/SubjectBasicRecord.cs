/*
 * Describes one managed subject in a single flat [DataContract] object. It groups identity and
 * contact, abnormal and case codes, prior and current judgment details, registration details and
 * transfer details. Each property stores and returns its own field unchanged, so flags and their
 * matching dates, ids and names are never kept in step by this class. Strings start empty, bools
 * start false, and byte codes and dates start from brinoDorComm.DefaultValue constants. Whatever
 * code sets a flag must set the related date or reason itself.
 */
namespace Database {
	using System;
	using System.Runtime.Serialization;
	[DataContract()]
	public class SubjectBasicRecord {
		public SubjectBasicRecord() {
		}
		string _userId = string.Empty;
		string _managementId = string.Empty;
		string _personId = string.Empty;
		string _fileId = string.Empty;
		string _managementNo = string.Empty;
		string _name = string.Empty;
		string _phone = string.Empty;
		/// <summary>
		/// AbnormalCode and CaseCode are bytes, so they hold only 0 to 255. Casting a larger int,
		/// such as 300, wraps to 44 in an unchecked context and throws in a checked one.
		/// </summary>
		byte _abnormalCode = brinoDorComm.DefaultValue.DefaultValueForByte;
		byte _caseCode = brinoDorComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// ConfirmOpinion holds a DateTime, not text, and starts at the shared null-date constant
		/// like the other dates.
		/// </summary>
		DateTime _confirmOpinion = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		DateTime _expiryDate = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		string _consentNo = string.Empty;
		/// <summary>
		/// TransferFlag and IsTransferred are two separate bools, both starting false, and nothing
		/// here keeps them in step.
		/// </summary>
		bool _transferFlag = false;
		string _entryMethod = string.Empty;
		string _abnormalRemark = string.Empty;
		string _supplementRemark = string.Empty;
		bool _isOfficialRequest = false;
		/// <summary>
		/// The prior and current judgment reasons are each an id plus a text string. These four
		/// values are independent, so setting an id does not fill its text.
		/// </summary>
		string _priorJudgmentReasonId = string.Empty;
		string _priorJudgmentReason = string.Empty;
		/// <summary>
		/// IsJudged and JudgmentDate are not linked: marking a subject judged stamps no date, and a
		/// date can be set while IsJudged stays false.
		/// </summary>
		bool _isJudged = false;
		DateTime _judgmentDate = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		string _judgmentReasonId = string.Empty;
		string _judgmentReason = string.Empty;
		/// <summary>
		/// jdysid, djrid and gl_zzrid are serialized under those exact names; renaming any of them
		/// alters the data contract.
		/// </summary>
		string _jdysid = string.Empty;
		string _judge = string.Empty;
		string _registrationMethod = string.Empty;
		string _registrarId = string.Empty;
		string _registrarName = string.Empty;
		DateTime _registrationDate = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		string _registrant = string.Empty;
		string _djrid = string.Empty;
		/// <summary>
		/// IsTransferred, TransferDate, TransferRemark and Transferor are independent members.
		/// Setting the flag does not record a date or transferor.
		/// </summary>
		bool _isTransferred = false;
		DateTime _transferDate = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		string _transferRemark = string.Empty;
		string _transferor = string.Empty;
		string _gl_zzrid = string.Empty;
		string _otherRemark = string.Empty;
		string _unitId = string.Empty;
		byte _status = brinoDorComm.DefaultValue.DefaultValueForByte;
		DateTime _last_modified = brinoDorComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Every property below is a direct pass-through: assigning null to a string stores null in
		/// place of the empty default.
		/// </summary>
		[DataMember()]
		public string UserId {
			get {
				return _userId;
			}
			set {
				_userId = value;
			}
		}
		[DataMember()]
		public string ManagementId {
			get {
				return _managementId;
			}
			set {
				_managementId = value;
			}
		}
		[DataMember()]
		public string PersonId {
			get {
				return _personId;
			}
			set {
				_personId = value;
			}
		}
		[DataMember()]
		public string FileId {
			get {
				return _fileId;
			}
			set {
				_fileId = value;
			}
		}
		[DataMember()]
		public string ManagementNo {
			get {
				return _managementNo;
			}
			set {
				_managementNo = value;
			}
		}
		[DataMember()]
		public string Name {
			get {
				return _name;
			}
			set {
				_name = value;
			}
		}
		[DataMember()]
		public string Phone {
			get {
				return _phone;
			}
			set {
				_phone = value;
			}
		}
		[DataMember()]
		public byte AbnormalCode {
			get {
				return _abnormalCode;
			}
			set {
				_abnormalCode = value;
			}
		}
		[DataMember()]
		public byte CaseCode {
			get {
				return _caseCode;
			}
			set {
				_caseCode = value;
			}
		}
		[DataMember()]
		public DateTime ConfirmOpinion {
			get {
				return _confirmOpinion;
			}
			set {
				_confirmOpinion = value;
			}
		}
		[DataMember()]
		public DateTime ExpiryDate {
			get {
				return _expiryDate;
			}
			set {
				_expiryDate = value;
			}
		}
		[DataMember()]
		public string ConsentNo {
			get {
				return _consentNo;
			}
			set {
				_consentNo = value;
			}
		}
		[DataMember()]
		public bool TransferFlag {
			get {
				return _transferFlag;
			}
			set {
				_transferFlag = value;
			}
		}
		[DataMember()]
		public string EntryMethod {
			get {
				return _entryMethod;
			}
			set {
				_entryMethod = value;
			}
		}
		[DataMember()]
		public string AbnormalRemark {
			get {
				return _abnormalRemark;
			}
			set {
				_abnormalRemark = value;
			}
		}
		[DataMember()]
		public string SupplementRemark {
			get {
				return _supplementRemark;
			}
			set {
				_supplementRemark = value;
			}
		}
		[DataMember()]
		public bool IsOfficialRequest {
			get {
				return _isOfficialRequest;
			}
			set {
				_isOfficialRequest = value;
			}
		}
		[DataMember()]
		public string PriorJudgmentReasonId {
			get {
				return _priorJudgmentReasonId;
			}
			set {
				_priorJudgmentReasonId = value;
			}
		}
		[DataMember()]
		public string PriorJudgmentReason {
			get {
				return _priorJudgmentReason;
			}
			set {
				_priorJudgmentReason = value;
			}
		}
		[DataMember()]
		public bool IsJudged {
			get {
				return _isJudged;
			}
			set {
				_isJudged = value;
			}
		}
		[DataMember()]
		public DateTime JudgmentDate {
			get {
				return _judgmentDate;
			}
			set {
				_judgmentDate = value;
			}
		}
		[DataMember()]
		public string JudgmentReasonId {
			get {
				return _judgmentReasonId;
			}
			set {
				_judgmentReasonId = value;
			}
		}
		[DataMember()]
		public string JudgmentReason {
			get {
				return _judgmentReason;
			}
			set {
				_judgmentReason = value;
			}
		}
		[DataMember()]
		public string jdysid {
			get {
				return _jdysid;
			}
			set {
				_jdysid = value;
			}
		}
		[DataMember()]
		public string Judge {
			get {
				return _judge;
			}
			set {
				_judge = value;
			}
		}
		[DataMember()]
		public string RegistrationMethod {
			get {
				return _registrationMethod;
			}
			set {
				_registrationMethod = value;
			}
		}
		[DataMember()]
		public string RegistrarId {
			get {
				return _registrarId;
			}
			set {
				_registrarId = value;
			}
		}
		[DataMember()]
		public string RegistrarName {
			get {
				return _registrarName;
			}
			set {
				_registrarName = value;
			}
		}
		[DataMember()]
		public DateTime RegistrationDate {
			get {
				return _registrationDate;
			}
			set {
				_registrationDate = value;
			}
		}
		[DataMember()]
		public string Registrant {
			get {
				return _registrant;
			}
			set {
				_registrant = value;
			}
		}
		[DataMember()]
		public string djrid {
			get {
				return _djrid;
			}
			set {
				_djrid = value;
			}
		}
		/// <summary>
		/// Because DataContractSerializer skips field initializers, a payload missing a bool member
		/// such as this one yields false, which matches the initializer anyway.
		/// </summary>
		[DataMember()]
		public bool IsTransferred {
			get {
				return _isTransferred;
			}
			set {
				_isTransferred = value;
			}
		}
		[DataMember()]
		public DateTime TransferDate {
			get {
				return _transferDate;
			}
			set {
				_transferDate = value;
			}
		}
		[DataMember()]
		public string TransferRemark {
			get {
				return _transferRemark;
			}
			set {
				_transferRemark = value;
			}
		}
		[DataMember()]
		public string Transferor {
			get {
				return _transferor;
			}
			set {
				_transferor = value;
			}
		}
		[DataMember()]
		public string gl_zzrid {
			get {
				return _gl_zzrid;
			}
			set {
				_gl_zzrid = value;
			}
		}
		[DataMember()]
		public string OtherRemark {
			get {
				return _otherRemark;
			}
			set {
				_otherRemark = value;
			}
		}
		[DataMember()]
		public string UnitId {
			get {
				return _unitId;
			}
			set {
				_unitId = value;
			}
		}
		[DataMember()]
		public byte Status {
			get {
				return _status;
			}
			set {
				_status = value;
			}
		}
		/// <summary>
		/// A payload without last_modified leaves DateTime.MinValue, not the shared null-date
		/// default set on construction.
		/// </summary>
		[DataMember()]
		public DateTime last_modified {
			get {
				return _last_modified;
			}
			set {
				_last_modified = value;
			}
		}
	}
}
