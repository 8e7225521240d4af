/*
 * Holds one inspection row as a data-contract record. It has three identifying strings, an
 * inspection date, eight yes/no outcome flags, approval and action dates kept as text, remarks,
 * notes, a status byte and a last-modified time. Every accessor just reads or writes its field, so
 * the class keeps no rules of its own and callers decide which flag combinations are valid.
 */
using System;

namespace Database
{
	/// <summary>
	/// DataContractSerializer does not run the constructor on read, so members missing from the
	/// data come back null, false, zero or DateTime.MinValue instead of these defaults.
	/// </summary>
	[System.Runtime.Serialization.DataContract] 
	public class InspectionRecord3
	{
		public InspectionRecord3() { }

		private string _userId = string.Empty;
		private string _dataId = string.Empty;
		private string _itemId = string.Empty;
		/// <summary>
		/// InspectionDate is a DateTime starting at the shared null-date default, while the two
		/// dates further down are strings.
		/// </summary>
		private DateTime _inspectionDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The flags are independent fields; for example IsPassed and IsObjected can both be true,
		/// since no setter clears the other.
		/// </summary>
		private bool _isPassed = false;
		private bool _isObjected = false;
		private bool _isAppealed = false;
		private bool _isAdjusted = false;
		/// <summary>
		/// ApprovalDate and ActionDate are plain strings starting empty; no parsing or format check
		/// happens on set, so readers must handle empty, null or unparseable text themselves.
		/// </summary>
		private string _approvalDate = string.Empty;
		private string _actionDate = string.Empty;
		private bool _isRecordedFinal = false;
		private bool _isCorrected = false;
		private bool _isHeld = false;
		private bool _isClosed = false;
		private string _remarks = string.Empty;
		private string _notes = string.Empty;
		/// <summary>
		/// Status is a byte, 0 to 255.
		/// </summary>
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMember] 
		public string UserId 
		{
			get { return _userId; }
			set { _userId = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string DataId 
		{
			get { return _dataId; }
			set { _dataId = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string ItemId 
		{
			get { return _itemId; }
			set { _itemId = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime InspectionDate 
		{
			get { return _inspectionDate; }
			set { _inspectionDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsPassed 
		{
			get { return _isPassed; }
			set { _isPassed = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsObjected 
		{
			get { return _isObjected; }
			set { _isObjected = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsAppealed 
		{
			get { return _isAppealed; }
			set { _isAppealed = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsAdjusted 
		{
			get { return _isAdjusted; }
			set { _isAdjusted = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string ApprovalDate 
		{
			get { return _approvalDate; }
			set { _approvalDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string ActionDate 
		{
			get { return _actionDate; }
			set { _actionDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsRecordedFinal 
		{
			get { return _isRecordedFinal; }
			set { _isRecordedFinal = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCorrected 
		{
			get { return _isCorrected; }
			set { _isCorrected = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsHeld 
		{
			get { return _isHeld; }
			set { _isHeld = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsClosed 
		{
			get { return _isClosed; }
			set { _isClosed = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string Remarks 
		{
			get { return _remarks; }
			set { _remarks = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string Notes 
		{
			get { return _notes; }
			set { _notes = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public byte Status 
		{
			get { return _status; }
			set { _status = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime last_modified 
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

	}
}
