/*
 * Holds one record as a flat set of fields, each private field paired with a public get/set
 * property marked as a data member, so the data contract serializer reads and writes it by
 * property name. No member validates, converts or links values: each setter stores its argument as
 * given and each getter returns the stored value. Defaults come from the field initializers, and
 * the only state is these fields, so no call order is required.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
	/// <summary>
	/// 高危儿高危因素表
	/// </summary>
	[DataContractAttribute()]
	public class DispatchOrderRecord
	{
		#region 表字段
		/// <summary>
		/// These first nine fields, from _logId to _guidanceId, are declared with the same names,
		/// types and initializers in FollowUpRecord2 and ReferralForm, so a change to one of them
		/// here leaves the other two classes out of step.
		/// </summary>
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		/// <summary>
		/// Date fields start at the shared DefaultValue.DefaultValueForNullDate constant, so a test
		/// for an unset date has to compare with that constant and not with a literal.
		/// </summary>
		private DateTime _date = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _userId = string.Empty;
		private string _eventId = string.Empty;
		private string _guidanceId = string.Empty;
		/// <summary>
		/// A byte holds only 0 to 255; a wider number reaches this field only through an explicit
		/// cast, and in an unchecked context that cast wraps, so (byte)300 is stored as 44.
		/// </summary>
		private byte _sequenceNo = DefaultValue.DefaultValueForByte;
		private string _dictionaryCode = string.Empty;
		private string _physicianType = string.Empty;
		private string _instruction = string.Empty;
		private string _instructionDetail = string.Empty;
		private DateTime _issuedAt = DefaultValue.DefaultValueForNullDate;
		private string _issuingUnitId = string.Empty;
		private string _issuingUnitName = string.Empty;
		private string _issuingPhysician = string.Empty;
		private string _source = string.Empty;
		private string _printTemplate = string.Empty;
		private string _printTemplateId = string.Empty;
		/// <summary>
		/// The closing fields below do not depend on this flag: setting IsClosed to true leaves
		/// ClosedDate, ClosedReason and the closing unit and physician at their defaults until each
		/// is set on its own.
		/// </summary>
		private bool _isClosed = false;
		private DateTime _closedDate = DefaultValue.DefaultValueForNullDate;
		private string _closedReason = string.Empty;
		private string _closingUnitId = string.Empty;
		private string _closingUnitName = string.Empty;
		private string _closingPhysician = string.Empty;
		private string _summary = string.Empty;
		private string _remark = string.Empty;
		private byte _state = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _lastModified = DefaultValue.DefaultValueForNullDate;
		#endregion

		#region 特征属性
		/// <summary>
		/// Under DataContractAttribute only members that carry DataMemberAttribute are serialized,
		/// so the private fields travel through these properties; with no Name or Order given, each
		/// is written under its property name and in alphabetical order.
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
		public byte SequenceNo { get { return _sequenceNo; } set { _sequenceNo = value; } }

		[DataMemberAttribute()]
		public string DictionaryCode { get { return _dictionaryCode; } set { _dictionaryCode = value; } }

		[DataMemberAttribute()]
		public string PhysicianType { get { return _physicianType; } set { _physicianType = value; } }

		[DataMemberAttribute()]
		public string Instruction { get { return _instruction; } set { _instruction = value; } }

		[DataMemberAttribute()]
		public string InstructionDetail { get { return _instructionDetail; } set { _instructionDetail = value; } }

		[DataMemberAttribute()]
		public DateTime IssuedAt { get { return _issuedAt; } set { _issuedAt = value; } }

		[DataMemberAttribute()]
		public string IssuingUnitId { get { return _issuingUnitId; } set { _issuingUnitId = value; } }

		[DataMemberAttribute()]
		public string IssuingUnitName { get { return _issuingUnitName; } set { _issuingUnitName = value; } }

		[DataMemberAttribute()]
		public string IssuingPhysician { get { return _issuingPhysician; } set { _issuingPhysician = value; } }

		[DataMemberAttribute()]
		public string Source { get { return _source; } set { _source = value; } }

		[DataMemberAttribute()]
		public string PrintTemplate { get { return _printTemplate; } set { _printTemplate = value; } }

		[DataMemberAttribute()]
		public string PrintTemplateId { get { return _printTemplateId; } set { _printTemplateId = value; } }

		[DataMemberAttribute()]
		public bool IsClosed { get { return _isClosed; } set { _isClosed = value; } }

		[DataMemberAttribute()]
		public DateTime ClosedDate { get { return _closedDate; } set { _closedDate = value; } }

		[DataMemberAttribute()]
		public string ClosedReason { get { return _closedReason; } set { _closedReason = value; } }

		[DataMemberAttribute()]
		public string ClosingUnitId { get { return _closingUnitId; } set { _closingUnitId = value; } }

		[DataMemberAttribute()]
		public string ClosingUnitName { get { return _closingUnitName; } set { _closingUnitName = value; } }

		[DataMemberAttribute()]
		public string ClosingPhysician { get { return _closingPhysician; } set { _closingPhysician = value; } }

		[DataMemberAttribute()]
		public string Summary { get { return _summary; } set { _summary = value; } }

		[DataMemberAttribute()]
		public string Remark { get { return _remark; } set { _remark = value; } }

		[DataMemberAttribute()]
		public byte State { get { return _state; } set { _state = value; } }

		[DataMemberAttribute()]
		public string UnitId { get { return _unitId; } set { _unitId = value; } }

		/// <summary>
		/// The data contract serializer does not run field initializers when it deserializes, so a
		/// member missing from the incoming data keeps its type default (null for a string,
		/// DateTime.MinValue for a date) instead of the initial value set above.
		/// </summary>
		[DataMemberAttribute()]
		public DateTime LastModified { get { return _lastModified; } set { _lastModified = value; } }

		#endregion
	}
}
