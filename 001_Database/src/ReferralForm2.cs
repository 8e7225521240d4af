/*
 * Carries one referral form through its whole course in a single flat data contract: outgoing
 * details, incoming review, rejection, closing and return, each as a block of plain fields behind
 * [DataMember] properties. Every setter stores its value unchanged, so the class keeps no state
 * machine; each decision block pairs a bool with a date (IsIncomingConfirmed and
 * IncomingReviewTime, IsIncomingRejected and IncomingRejectDate, IsReferralClosed and
 * ReferralCloseDate, IsReturned and ReturnDate) that callers must set together. Flags can be set
 * in any order or combination, so which combinations are valid is decided by the code that fills
 * the form.
 */
using eroStandComm;
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only [DataMember] properties are serialized, each under its property name and, with no Order
    /// given, in alphabetical order; renaming a property changes the contract for clients and
    /// stored payloads.
    /// </summary>
    [DataContract]
    public class ReferralForm2
    {
        private string _userId = string.Empty;
        private string _eventId = string.Empty;
        private string _managementId = string.Empty;
        /// <summary>
        /// _referralNumber and _returnNumber are separate strings; neither is generated, checked
        /// for uniqueness or required here.
        /// </summary>
        private string _referralNumber = string.Empty;
        /// <summary>
        /// The outgoing block up to _referringDoctor is free text plus institution id and name; the
        /// id and name are kept apart, so updating one does not update the other.
        /// </summary>
        private string _outgoingAddress = string.Empty;
        private string _outgoingSymptoms = string.Empty;
        private string _outgoingPastHistory = string.Empty;
        private string _outgoingTreatmentResult = string.Empty;
        private string _outgoingInstitutionId = string.Empty;
        private string _outgoingInstitutionName = string.Empty;
        /// <summary>
        /// An unset outgoing date reads as DefaultValue.DefaultValueForNullDate for a new instance
        /// but as DateTime.MinValue after deserializing a payload that omits it, so checks for a
        /// missing date may need to allow for both.
        /// </summary>
        private DateTime _outgoingDate = DefaultValue.DefaultValueForNullDate;
        private string _referringDoctor = string.Empty;
        /// <summary>
        /// Incoming institution id and name are kept apart from the outgoing pair, and nothing
        /// checks that the incoming and outgoing institutions differ.
        /// </summary>
        private string _incomingInstitutionId = string.Empty;
        private string _incomingInstitutionName = string.Empty;
        private string _incomingAdmittingDoctor = string.Empty;
        /// <summary>
        /// Confirmation and _isIncomingRejected are independent flags, so readers must decide what
        /// both true or both false means.
        /// </summary>
        private bool _isIncomingConfirmed = false;
        /// <summary>
        /// Review time, doctor and opinion are not filled when the confirm flag is set; callers
        /// assign them alongside it.
        /// </summary>
        private DateTime _incomingReviewTime = DefaultValue.DefaultValueForNullDate;
        private string _incomingReviewDoctor = string.Empty;
        private string _incomingReviewOpinion = string.Empty;
        /// <summary>
        /// The reject reason is declared before its flag but stands alone: setting
        /// _isIncomingRejected neither requires nor clears it.
        /// </summary>
        private string _incomingRejectReason = string.Empty;
        private bool _isIncomingRejected = false;
        /// <summary>
        /// Left at the DefaultValue date unless the caller sets it when rejecting.
        /// </summary>
        private DateTime _incomingRejectDate = DefaultValue.DefaultValueForNullDate;
        private string _incomingRejectDoctor = string.Empty;
        /// <summary>
        /// Closing fields through _closeDoctor form one block; setting _isReferralClosed to false
        /// leaves the close date, reason, institution and doctor untouched.
        /// </summary>
        private bool _isReferralClosed = false;
        private DateTime _referralCloseDate = DefaultValue.DefaultValueForNullDate;
        private string _closeReason = string.Empty;
        private string _closeInstitutionId = string.Empty;
        private string _closeInstitutionName = string.Empty;
        private string _closeDoctor = string.Empty;
        /// <summary>
        /// The return block up to _returnReferringDoctor is stored and serialized whatever
        /// _isReturned holds, so clearing the flag does not hide or erase those values.
        /// </summary>
        private bool _isReturned = false;
        private string _returnNumber = string.Empty;
        private DateTime _returnDate = DefaultValue.DefaultValueForNullDate;
        private string _returnInstitutionId = string.Empty;
        private string _returnInstitutionName = string.Empty;
        private string _returnMedicalRecordNo = string.Empty;
        private string _returnDiagnosis = string.Empty;
        private string _returnExamResult = string.Empty;
        private string _returnTreatmentAdvice = string.Empty;
        private string _returnReferringDoctor = string.Empty;
        private string _remarks = string.Empty;
        /// <summary>
        /// Any byte from 0 to 255 is accepted; this class ties no status value to the confirm,
        /// reject, close or return flags.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// Audit dates here are never stamped automatically and keep the DefaultValue date until
        /// assigned; created, upload and last-modified order is not checked.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _createdByName = string.Empty;
        private DateTime _uploadDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _uploadedByName and _uploadedById are separate, so a lookup by id cannot rely on the
        /// name being filled, and the other way round.
        /// </summary>
        private string _uploadedByName = string.Empty;
        private DateTime _lastModified = DefaultValue.DefaultValueForNullDate;
        private string _uploadedById = string.Empty;
        /// <summary>
        /// 构造函数
        /// </summary>
        public ReferralForm2() { }

        #region 属性
        /// <summary>
        /// Each setter below stores the value as given, null included, so string members that start
        /// as string.Empty can become null.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }
        [DataMember]
        public string ManagementId
        {
            get { return _managementId; }
            set { _managementId = value; }
        }
        [DataMember]
        public string ReferralNumber
        {
            get { return _referralNumber; }
            set { _referralNumber = value; }
        }
        [DataMember]
        public string OutgoingAddress
        {
            get { return _outgoingAddress; }
            set { _outgoingAddress = value; }
        }
        [DataMember]
        public string OutgoingSymptoms
        {
            get { return _outgoingSymptoms; }
            set { _outgoingSymptoms = value; }
        }
        [DataMember]
        public string OutgoingPastHistory
        {
            get { return _outgoingPastHistory; }
            set { _outgoingPastHistory = value; }
        }
        [DataMember]
        public string OutgoingTreatmentResult
        {
            get { return _outgoingTreatmentResult; }
            set { _outgoingTreatmentResult = value; }
        }
        [DataMember]
        public string OutgoingInstitutionId
        {
            get { return _outgoingInstitutionId; }
            set { _outgoingInstitutionId = value; }
        }
        [DataMember]
        public string OutgoingInstitutionName
        {
            get { return _outgoingInstitutionName; }
            set { _outgoingInstitutionName = value; }
        }
        /// <summary>
        /// The DateTimeKind the caller supplies is kept; no local or UTC conversion happens in this
        /// accessor.
        /// </summary>
        [DataMember]
        public DateTime OutgoingDate
        {
            get { return _outgoingDate; }
            set { _outgoingDate = value; }
        }
        [DataMember]
        public string ReferringDoctor
        {
            get { return _referringDoctor; }
            set { _referringDoctor = value; }
        }
        [DataMember]
        public string IncomingInstitutionId
        {
            get { return _incomingInstitutionId; }
            set { _incomingInstitutionId = value; }
        }
        [DataMember]
        public string IncomingInstitutionName
        {
            get { return _incomingInstitutionName; }
            set { _incomingInstitutionName = value; }
        }
        [DataMember]
        public string IncomingAdmittingDoctor
        {
            get { return _incomingAdmittingDoctor; }
            set { _incomingAdmittingDoctor = value; }
        }
        /// <summary>
        /// Setting this does not clear IsIncomingRejected or set IncomingReviewTime.
        /// </summary>
        [DataMember]
        public bool IsIncomingConfirmed
        {
            get { return _isIncomingConfirmed; }
            set { _isIncomingConfirmed = value; }
        }
        [DataMember]
        public DateTime IncomingReviewTime
        {
            get { return _incomingReviewTime; }
            set { _incomingReviewTime = value; }
        }
        [DataMember]
        public string IncomingReviewDoctor
        {
            get { return _incomingReviewDoctor; }
            set { _incomingReviewDoctor = value; }
        }
        [DataMember]
        public string IncomingReviewOpinion
        {
            get { return _incomingReviewOpinion; }
            set { _incomingReviewOpinion = value; }
        }
        [DataMember]
        public string IncomingRejectReason
        {
            get { return _incomingRejectReason; }
            set { _incomingRejectReason = value; }
        }
        /// <summary>
        /// Setting this does not clear IsIncomingConfirmed or set IncomingRejectDate.
        /// </summary>
        [DataMember]
        public bool IsIncomingRejected
        {
            get { return _isIncomingRejected; }
            set { _isIncomingRejected = value; }
        }
        [DataMember]
        public DateTime IncomingRejectDate
        {
            get { return _incomingRejectDate; }
            set { _incomingRejectDate = value; }
        }
        [DataMember]
        public string IncomingRejectDoctor
        {
            get { return _incomingRejectDoctor; }
            set { _incomingRejectDoctor = value; }
        }
        /// <summary>
        /// Setting this leaves ReferralCloseDate unchanged; assign the date in the same step.
        /// </summary>
        [DataMember]
        public bool IsReferralClosed
        {
            get { return _isReferralClosed; }
            set { _isReferralClosed = value; }
        }
        [DataMember]
        public DateTime ReferralCloseDate
        {
            get { return _referralCloseDate; }
            set { _referralCloseDate = value; }
        }
        [DataMember]
        public string CloseReason
        {
            get { return _closeReason; }
            set { _closeReason = value; }
        }
        [DataMember]
        public string CloseInstitutionId
        {
            get { return _closeInstitutionId; }
            set { _closeInstitutionId = value; }
        }
        [DataMember]
        public string CloseInstitutionName
        {
            get { return _closeInstitutionName; }
            set { _closeInstitutionName = value; }
        }
        [DataMember]
        public string CloseDoctor
        {
            get { return _closeDoctor; }
            set { _closeDoctor = value; }
        }
        /// <summary>
        /// ReturnDate and ReturnNumber are not filled when this is set to true.
        /// </summary>
        [DataMember]
        public bool IsReturned
        {
            get { return _isReturned; }
            set { _isReturned = value; }
        }
        [DataMember]
        public string ReturnNumber
        {
            get { return _returnNumber; }
            set { _returnNumber = value; }
        }
        [DataMember]
        public DateTime ReturnDate
        {
            get { return _returnDate; }
            set { _returnDate = value; }
        }
        [DataMember]
        public string ReturnInstitutionId
        {
            get { return _returnInstitutionId; }
            set { _returnInstitutionId = value; }
        }
        [DataMember]
        public string ReturnInstitutionName
        {
            get { return _returnInstitutionName; }
            set { _returnInstitutionName = value; }
        }
        [DataMember]
        public string ReturnMedicalRecordNo
        {
            get { return _returnMedicalRecordNo; }
            set { _returnMedicalRecordNo = value; }
        }
        [DataMember]
        public string ReturnDiagnosis
        {
            get { return _returnDiagnosis; }
            set { _returnDiagnosis = value; }
        }
        [DataMember]
        public string ReturnExamResult
        {
            get { return _returnExamResult; }
            set { _returnExamResult = value; }
        }
        [DataMember]
        public string ReturnTreatmentAdvice
        {
            get { return _returnTreatmentAdvice; }
            set { _returnTreatmentAdvice = value; }
        }
        [DataMember]
        public string ReturnReferringDoctor
        {
            get { return _returnReferringDoctor; }
            set { _returnReferringDoctor = value; }
        }
        [DataMember]
        public string Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        [DataMember]
        public DateTime UploadDate
        {
            get { return _uploadDate; }
            set { _uploadDate = value; }
        }
        [DataMember]
        public string UploadedByName
        {
            get { return _uploadedByName; }
            set { _uploadedByName = value; }
        }
        /// <summary>
        /// No setter refreshes LastModified; it changes only when assigned directly.
        /// </summary>
        [DataMember]
        public DateTime LastModified
        {
            get { return _lastModified; }
            set { _lastModified = value; }
        }
        [DataMember]
        public string UploadedById
        {
            get { return _uploadedById; }
            set { _uploadedById = value; }
        }

        #endregion
    }
}
