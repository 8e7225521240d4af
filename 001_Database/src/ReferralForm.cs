/*
 * Holds one record as a flat set of fields grouped by prefix (Out, In, Filing, Return), each
 * exposed through a get/set property marked as a data member so the data contract serializer
 * carries it by property name. The boolean flags and the dates, units and physicians next to them
 * are plain independent fields: the class neither sets a date when a flag turns true nor clears
 * related text when it turns false. Setters store values as given, and there is no state beyond
 * the fields and no required call order.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	/// <summary>
	/// 高危儿转诊单表
	/// </summary>
	[DataContractAttribute()]
	public class ReferralForm
	{
		#region 表字段
		/// <summary>
		/// The nine fields from _logId to _guidanceId repeat the first nine of DispatchOrderRecord
		/// and FollowUpRecord2 exactly, so they have to be changed in all three classes together to
		/// stay aligned.
		/// </summary>
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _date = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _eventId = string.Empty;
		private string _guidanceId = string.Empty;
		/// <summary>
		/// FormNumber and ReturnNumber are plain strings that start empty; the class neither
		/// generates nor checks them.
		/// </summary>
		private string _formNumber = string.Empty;
		private string _outTreatment = string.Empty;
		private string _outChiefComplaint = string.Empty;
		private string _outPastHistory = string.Empty;
		private string _outTreatmentOutcome = string.Empty;
		private string _outManagingUnitId = string.Empty;
		private string _outManagingUnitName = string.Empty;
		private DateTime _outDate = DefaultValue.DefaultValueForNullDate;
		private string _outPhysician = string.Empty;
		private string _inUnitId = string.Empty;
		private string _inUnitName = string.Empty;
		private string _inAdmittingPhysician = string.Empty;
		/// <summary>
		/// InConfirmed and InAccepted are separate flags that both start false, so a record can
		/// hold any of their four combinations; InReviewTime and InAcceptDate stay at the null-date
		/// constant until set explicitly.
		/// </summary>
		private bool _inConfirmed = false;
		private DateTime _inReviewTime = DefaultValue.DefaultValueForNullDate;
		private string _inReviewPhysician = string.Empty;
		private string _inReviewOpinion = string.Empty;
		/// <summary>
		/// InRefusalReason is not cleared when InAccepted becomes true; each stored value persists
		/// until it is overwritten.
		/// </summary>
		private string _inRefusalReason = string.Empty;
		private bool _inAccepted = false;
		private DateTime _inAcceptDate = DefaultValue.DefaultValueForNullDate;
		private string _inAcceptPhysician = string.Empty;
		/// <summary>
		/// IsFiled does not drive FiledDate, FilingReason or the filing unit and physician; each
		/// must be set on its own, and they can be filled while the flag is still false.
		/// </summary>
		private bool _isFiled = false;
		private DateTime _filedDate = DefaultValue.DefaultValueForNullDate;
		private string _filingReason = string.Empty;
		private string _filingUnitId = string.Empty;
		private string _filingUnitName = string.Empty;
		private string _filingPhysician = string.Empty;
		/// <summary>
		/// IsReturned is independent of the Return fields below, which can hold data whether the
		/// flag is true or false.
		/// </summary>
		private bool _isReturned = false;
		private string _returnNumber = string.Empty;
		private DateTime _returnDate = DefaultValue.DefaultValueForNullDate;
		private string _returnUnitId = string.Empty;
		private string _returnUnitName = string.Empty;
		private string _returnInpatientNo = string.Empty;
		private string _returnDiagnosis = string.Empty;
		private string _returnExamResult = string.Empty;
		private string _returnTreatmentAdvice = string.Empty;
		private string _returnPhysician = string.Empty;
		private string _remark = string.Empty;
		/// <summary>
		/// State is a byte, 0 to 255; a cast from a larger int wraps in an unchecked context, so
		/// (byte)256 is stored as 0.
		/// </summary>
		private byte _state = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _lastModified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region 特征属性
		/// <summary>
		/// Under DataContractAttribute only members marked with DataMemberAttribute are serialized,
		/// so these properties, not the private fields, define the wire shape, each under its own
		/// name and in alphabetical order.
		/// </summary>
		[DataMemberAttribute()]
		public string LogId { get { return _logId; } set { _logId = value; } }

		[DataMemberAttribute()]
		public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }

		[DataMemberAttribute()]
		public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }

		[DataMemberAttribute()]
		public DateTime Date { get { return _date; } set { _date = value; } }

		[DataMemberAttribute()]
		public string Status { get { return _status; } set { _status = value; } }

		[DataMemberAttribute()]
		public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }

		[DataMemberAttribute()]
		public string UserId { get { return _userId; } set { _userId = value; } }

		[DataMemberAttribute()]
		public string EventId { get { return _eventId; } set { _eventId = value; } }

		[DataMemberAttribute()]
		public string GuidanceId { get { return _guidanceId; } set { _guidanceId = value; } }

		[DataMemberAttribute()]
		public string FormNumber { get { return _formNumber; } set { _formNumber = value; } }

		[DataMemberAttribute()]
		public string OutTreatment { get { return _outTreatment; } set { _outTreatment = value; } }

		[DataMemberAttribute()]
		public string OutChiefComplaint { get { return _outChiefComplaint; } set { _outChiefComplaint = value; } }

		[DataMemberAttribute()]
		public string OutPastHistory { get { return _outPastHistory; } set { _outPastHistory = value; } }

		[DataMemberAttribute()]
		public string OutTreatmentOutcome { get { return _outTreatmentOutcome; } set { _outTreatmentOutcome = value; } }

		[DataMemberAttribute()]
		public string OutManagingUnitId { get { return _outManagingUnitId; } set { _outManagingUnitId = value; } }

		[DataMemberAttribute()]
		public string OutManagingUnitName { get { return _outManagingUnitName; } set { _outManagingUnitName = value; } }

		[DataMemberAttribute()]
		public DateTime OutDate { get { return _outDate; } set { _outDate = value; } }

		[DataMemberAttribute()]
		public string OutPhysician { get { return _outPhysician; } set { _outPhysician = value; } }

		[DataMemberAttribute()]
		public string InUnitId { get { return _inUnitId; } set { _inUnitId = value; } }

		[DataMemberAttribute()]
		public string InUnitName { get { return _inUnitName; } set { _inUnitName = value; } }

		[DataMemberAttribute()]
		public string InAdmittingPhysician { get { return _inAdmittingPhysician; } set { _inAdmittingPhysician = value; } }

		[DataMemberAttribute()]
		public bool InConfirmed { get { return _inConfirmed; } set { _inConfirmed = value; } }

		[DataMemberAttribute()]
		public DateTime InReviewTime { get { return _inReviewTime; } set { _inReviewTime = value; } }

		[DataMemberAttribute()]
		public string InReviewPhysician { get { return _inReviewPhysician; } set { _inReviewPhysician = value; } }

		[DataMemberAttribute()]
		public string InReviewOpinion { get { return _inReviewOpinion; } set { _inReviewOpinion = value; } }

		[DataMemberAttribute()]
		public string InRefusalReason { get { return _inRefusalReason; } set { _inRefusalReason = value; } }

		[DataMemberAttribute()]
		public bool InAccepted { get { return _inAccepted; } set { _inAccepted = value; } }

		[DataMemberAttribute()]
		public DateTime InAcceptDate { get { return _inAcceptDate; } set { _inAcceptDate = value; } }

		[DataMemberAttribute()]
		public string InAcceptPhysician { get { return _inAcceptPhysician; } set { _inAcceptPhysician = value; } }

		[DataMemberAttribute()]
		public bool IsFiled { get { return _isFiled; } set { _isFiled = value; } }

		[DataMemberAttribute()]
		public DateTime FiledDate { get { return _filedDate; } set { _filedDate = value; } }

		[DataMemberAttribute()]
		public string FilingReason { get { return _filingReason; } set { _filingReason = value; } }

		[DataMemberAttribute()]
		public string FilingUnitId { get { return _filingUnitId; } set { _filingUnitId = value; } }

		[DataMemberAttribute()]
		public string FilingUnitName { get { return _filingUnitName; } set { _filingUnitName = value; } }

		[DataMemberAttribute()]
		public string FilingPhysician { get { return _filingPhysician; } set { _filingPhysician = value; } }

		[DataMemberAttribute()]
		public bool IsReturned { get { return _isReturned; } set { _isReturned = value; } }

		[DataMemberAttribute()]
		public string ReturnNumber { get { return _returnNumber; } set { _returnNumber = value; } }

		[DataMemberAttribute()]
		public DateTime ReturnDate { get { return _returnDate; } set { _returnDate = value; } }

		[DataMemberAttribute()]
		public string ReturnUnitId { get { return _returnUnitId; } set { _returnUnitId = value; } }

		[DataMemberAttribute()]
		public string ReturnUnitName { get { return _returnUnitName; } set { _returnUnitName = value; } }

		[DataMemberAttribute()]
		public string ReturnInpatientNo { get { return _returnInpatientNo; } set { _returnInpatientNo = value; } }

		[DataMemberAttribute()]
		public string ReturnDiagnosis { get { return _returnDiagnosis; } set { _returnDiagnosis = value; } }

		[DataMemberAttribute()]
		public string ReturnExamResult { get { return _returnExamResult; } set { _returnExamResult = value; } }

		[DataMemberAttribute()]
		public string ReturnTreatmentAdvice { get { return _returnTreatmentAdvice; } set { _returnTreatmentAdvice = value; } }

		[DataMemberAttribute()]
		public string ReturnPhysician { get { return _returnPhysician; } set { _returnPhysician = value; } }

		[DataMemberAttribute()]
		public string Remark { get { return _remark; } set { _remark = value; } }

		[DataMemberAttribute()]
		public byte State { get { return _state; } set { _state = value; } }

		[DataMemberAttribute()]
		public string UnitId { get { return _unitId; } set { _unitId = value; } }

		/// <summary>
		/// The data contract serializer does not run field initializers on deserialization, so
		/// members missing from the incoming data end up as null, false or DateTime.MinValue, not
		/// the initial values declared above.
		/// </summary>
		[DataMemberAttribute()]
		public DateTime LastModified { get { return _lastModified; } set { _lastModified = value; } }

		#endregion
	}
}
