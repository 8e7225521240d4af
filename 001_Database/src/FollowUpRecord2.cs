/*
 * Holds one record as a flat set of fields, each private field exposed through a get/set property
 * marked as a data member, so the data contract serializer carries the record by property name.
 * The class computes nothing: measurements, their evaluation texts and the appointment date and
 * weekday are stored side by side, and none is derived from another. Every setter stores its
 * argument as given, and there is no state beyond the fields and no required call order.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	/// <summary>
	/// 高危儿随访记录表
	/// </summary>
	[DataContractAttribute()]
	public class FollowUpRecord2
	{
		#region 表字段
		/// <summary>
		/// The nine fields from _logId to _guidanceId match, in name, type and initializer, the
		/// first nine fields of DispatchOrderRecord and ReferralForm, so renaming or retyping one
		/// here splits the three classes apart.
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
		private DateTime _visitDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Age and VisitCount are bytes limited to 0 to 255; a larger int needs an explicit cast,
		/// which wraps in an unchecked context, so (byte)260 is stored as 4.
		/// </summary>
		private byte _age = DefaultValue.DefaultValueForByte;
		private byte _visitCount = DefaultValue.DefaultValueForByte;
		private string _careStage = string.Empty;
		private string _eventName = string.Empty;
		private string _visitMethod = string.Empty;
		/// <summary>
		/// Weight and Height start at DefaultValue.DefaultValueForDecimal and are stored exactly as
		/// set; the class applies no unit, rounding or range check.
		/// </summary>
		private decimal _weight = DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// Each measurement has two separate evaluation strings, one First and one Sixth. The class
		/// never fills them from Weight or Height, so they change only when a caller sets them and
		/// can disagree with the stored measurement.
		/// </summary>
		private string _weightEvalFirst = string.Empty;
		private string _weightEvalSixth = string.Empty;
		private decimal _height = DefaultValue.DefaultValueForDecimal;
		private string _heightEvalFirst = string.Empty;
		private string _heightEvalSixth = string.Empty;
		private string _bodyMassEvalFirst = string.Empty;
		private string _bodyMassEvalSixth = string.Empty;
		/// <summary>
		/// SugarReading is a short, from -32768 to 32767; in an unchecked context an explicit cast
		/// of 40000 wraps to 40000 - 65536 = -25536.
		/// </summary>
		private short _sugarReading = DefaultValue.DefaultValueForInt16;
		private string _sugarEval = string.Empty;
		private string _visitNotes = string.Empty;
		private string _summary = string.Empty;
		private string _otherSummary = string.Empty;
		private string _basicGuidance = string.Empty;
		private string _doctorAdvice = string.Empty;
		/// <summary>
		/// AppointmentWeekday is a separate string and is not derived from AppointmentDate, so
		/// setting one without the other leaves them inconsistent.
		/// </summary>
		private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
		private string _appointmentWeekday = string.Empty;
		private string _appointmentPhysician = string.Empty;
		private string _visitUnitId = string.Empty;
		private string _visitUnitName = string.Empty;
		private string _visitPhysician = string.Empty;
		private string _serviceTarget = string.Empty;
		private string _unitId = string.Empty;
		/// <summary>
		/// Declaration order here differs from DispatchOrderRecord (_unitId before _state), but
		/// that does not change the serialized order, which follows alphabetical member names.
		/// </summary>
		private byte _state = DefaultValue.DefaultValueForByte;
		private string _planId = string.Empty;
		private DateTime _lastModified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// CreatedByOperatorId is stored apart from OperatorId, and neither is copied into the
		/// other by this class.
		/// </summary>
		private string _createdByOperatorId = string.Empty;
		private string _printTemplate = string.Empty;
		#endregion

		#region 特征属性
		/// <summary>
		/// Only properties carrying DataMemberAttribute are serialized under DataContractAttribute;
		/// the backing fields are reached only through them, and each property name is the
		/// serialized member name.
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
		public DateTime VisitDate { get { return _visitDate; } set { _visitDate = value; } }

		[DataMemberAttribute()]
		public byte Age { get { return _age; } set { _age = value; } }

		[DataMemberAttribute()]
		public byte VisitCount { get { return _visitCount; } set { _visitCount = value; } }

		[DataMemberAttribute()]
		public string CareStage { get { return _careStage; } set { _careStage = value; } }

		[DataMemberAttribute()]
		public string EventName { get { return _eventName; } set { _eventName = value; } }

		[DataMemberAttribute()]
		public string VisitMethod { get { return _visitMethod; } set { _visitMethod = value; } }

		[DataMemberAttribute()]
		public decimal Weight { get { return _weight; } set { _weight = value; } }

		[DataMemberAttribute()]
		public string WeightEvalFirst { get { return _weightEvalFirst; } set { _weightEvalFirst = value; } }

		[DataMemberAttribute()]
		public string WeightEvalSixth { get { return _weightEvalSixth; } set { _weightEvalSixth = value; } }

		[DataMemberAttribute()]
		public decimal Height { get { return _height; } set { _height = value; } }

		[DataMemberAttribute()]
		public string HeightEvalFirst { get { return _heightEvalFirst; } set { _heightEvalFirst = value; } }

		[DataMemberAttribute()]
		public string HeightEvalSixth { get { return _heightEvalSixth; } set { _heightEvalSixth = value; } }

		[DataMemberAttribute()]
		public string BodyMassEvalFirst { get { return _bodyMassEvalFirst; } set { _bodyMassEvalFirst = value; } }

		[DataMemberAttribute()]
		public string BodyMassEvalSixth { get { return _bodyMassEvalSixth; } set { _bodyMassEvalSixth = value; } }

		[DataMemberAttribute()]
		public short SugarReading { get { return _sugarReading; } set { _sugarReading = value; } }

		[DataMemberAttribute()]
		public string SugarEval { get { return _sugarEval; } set { _sugarEval = value; } }

		[DataMemberAttribute()]
		public string VisitNotes { get { return _visitNotes; } set { _visitNotes = value; } }

		[DataMemberAttribute()]
		public string Summary { get { return _summary; } set { _summary = value; } }

		[DataMemberAttribute()]
		public string OtherSummary { get { return _otherSummary; } set { _otherSummary = value; } }

		[DataMemberAttribute()]
		public string BasicGuidance { get { return _basicGuidance; } set { _basicGuidance = value; } }

		[DataMemberAttribute()]
		public string DoctorAdvice { get { return _doctorAdvice; } set { _doctorAdvice = value; } }

		[DataMemberAttribute()]
		public DateTime AppointmentDate { get { return _appointmentDate; } set { _appointmentDate = value; } }

		[DataMemberAttribute()]
		public string AppointmentWeekday { get { return _appointmentWeekday; } set { _appointmentWeekday = value; } }

		[DataMemberAttribute()]
		public string AppointmentPhysician { get { return _appointmentPhysician; } set { _appointmentPhysician = value; } }

		[DataMemberAttribute()]
		public string VisitUnitId { get { return _visitUnitId; } set { _visitUnitId = value; } }

		[DataMemberAttribute()]
		public string VisitUnitName { get { return _visitUnitName; } set { _visitUnitName = value; } }

		[DataMemberAttribute()]
		public string VisitPhysician { get { return _visitPhysician; } set { _visitPhysician = value; } }

		[DataMemberAttribute()]
		public string ServiceTarget { get { return _serviceTarget; } set { _serviceTarget = value; } }

		[DataMemberAttribute()]
		public string UnitId { get { return _unitId; } set { _unitId = value; } }

		[DataMemberAttribute()]
		public byte State { get { return _state; } set { _state = value; } }

		[DataMemberAttribute()]
		public string PlanId { get { return _planId; } set { _planId = value; } }

		[DataMemberAttribute()]
		public DateTime LastModified { get { return _lastModified; } set { _lastModified = value; } }

		[DataMemberAttribute()]
		public string CreatedByOperatorId { get { return _createdByOperatorId; } set { _createdByOperatorId = value; } }

		/// <summary>
		/// Deserialization by the data contract serializer skips field initializers, so any member
		/// absent from the incoming data is left at its type default (null for strings, zero for
		/// numbers, DateTime.MinValue for dates) rather than the initial values above.
		/// </summary>
		[DataMemberAttribute()]
		public string PrintTemplate { get { return _printTemplate; } set { _printTemplate = value; } }

		#endregion
	}
}
