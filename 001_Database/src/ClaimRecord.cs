/*
 * Holds one claim row as a serializable data carrier. UserId, DataId and ItemId identify the row.
 * The rest records review and proof outcomes, scope text, a set of yes/no markers paired with
 * check dates, free-text answers, a status byte and a last-modified time. Every property reads and
 * writes its backing field directly, with no checks, conversions or side effects, so callers own
 * all validation and consistency. The DataContract and DataMember attributes expose the properties
 * to data-contract serialization, which carries the object between layers.
 */
using System;

namespace Database
{
	/// <summary>
	/// With DataContractSerializer, the constructor and field initializers are skipped when
	/// reading, so members absent from the incoming data arrive as null strings, false flags, zero
	/// bytes and DateTime.MinValue rather than the defaults set below.
	/// </summary>
	[System.Runtime.Serialization.DataContract] 
	public class ClaimRecord
	{
		/// <summary>
		/// Leaves every field at its initializer value and sets nothing else, so a new record has
		/// empty identifiers until the caller fills them.
		/// </summary>
		public ClaimRecord() { }

		/// <summary>
		/// Strings start empty rather than null, but the setters store whatever they are given,
		/// null included.
		/// </summary>
		private string _userId = string.Empty;
		private string _dataId = string.Empty;
		private string _itemId = string.Empty;
		/// <summary>
		/// Dates start at the shared null-date default from eroStandComm.DefaultValue; compare
		/// against that same constant to test whether a date was ever set on a record built here.
		/// </summary>
		private DateTime _reviewDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _reviewResult = string.Empty;
		private DateTime _proofDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _proofResult = string.Empty;
		private string _scopeText = string.Empty;
		private bool _isNotified = false;
		private string _notifyDetails = string.Empty;
		/// <summary>
		/// Each Is... flag below is followed by its own check date, but nothing links the pair:
		/// setting a flag leaves its date unchanged and the reverse, so callers must update both.
		/// </summary>
		private bool _isMoved = false;
		private DateTime _moveCheckDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private bool _isItemFt = false;
		private DateTime _itemFtCheckDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private bool _isItemFr = false;
		private DateTime _itemFrCheckDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private bool _isExtended = false;
		private DateTime _extendedCheckDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private bool _isMarkedTy = false;
		private DateTime _markedTyCheckDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private bool _isMarkedXh = false;
		private DateTime _markedXhCheckDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private bool _isMarkedXy = false;
		private DateTime _markedXyCheckDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private bool _isScopeUpdated = false;
		private DateTime _scopeUpdatedCheckDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		private string _requestedQuestion = string.Empty;
		private string _opinion = string.Empty;
		private string _certificateText = string.Empty;
		/// <summary>
		/// Status is a byte, so it holds 0 to 255; its starting value comes from the shared byte
		/// default.
		/// </summary>
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// The property names, not the field names, become the serialized member names, so renaming
		/// a property changes the wire format.
		/// </summary>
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

		/// <summary>
		/// ReviewDate and ProofDate are full DateTime values while ReviewResult and ProofResult are
		/// free text; no setter ties a result to its date.
		/// </summary>
		[System.Runtime.Serialization.DataMember] 
		public DateTime ReviewDate 
		{
			get { return _reviewDate; }
			set { _reviewDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string ReviewResult 
		{
			get { return _reviewResult; }
			set { _reviewResult = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime ProofDate 
		{
			get { return _proofDate; }
			set { _proofDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string ProofResult 
		{
			get { return _proofResult; }
			set { _proofResult = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string ScopeText 
		{
			get { return _scopeText; }
			set { _scopeText = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsNotified 
		{
			get { return _isNotified; }
			set { _isNotified = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string NotifyDetails 
		{
			get { return _notifyDetails; }
			set { _notifyDetails = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsMoved 
		{
			get { return _isMoved; }
			set { _isMoved = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime MoveCheckDate 
		{
			get { return _moveCheckDate; }
			set { _moveCheckDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsItemFt 
		{
			get { return _isItemFt; }
			set { _isItemFt = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime ItemFtCheckDate 
		{
			get { return _itemFtCheckDate; }
			set { _itemFtCheckDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsItemFr 
		{
			get { return _isItemFr; }
			set { _isItemFr = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime ItemFrCheckDate 
		{
			get { return _itemFrCheckDate; }
			set { _itemFrCheckDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsExtended 
		{
			get { return _isExtended; }
			set { _isExtended = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime ExtendedCheckDate 
		{
			get { return _extendedCheckDate; }
			set { _extendedCheckDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsMarkedTy 
		{
			get { return _isMarkedTy; }
			set { _isMarkedTy = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime MarkedTyCheckDate 
		{
			get { return _markedTyCheckDate; }
			set { _markedTyCheckDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsMarkedXh 
		{
			get { return _isMarkedXh; }
			set { _isMarkedXh = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime MarkedXhCheckDate 
		{
			get { return _markedXhCheckDate; }
			set { _markedXhCheckDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsMarkedXy 
		{
			get { return _isMarkedXy; }
			set { _isMarkedXy = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime MarkedXyCheckDate 
		{
			get { return _markedXyCheckDate; }
			set { _markedXyCheckDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsScopeUpdated 
		{
			get { return _isScopeUpdated; }
			set { _isScopeUpdated = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime ScopeUpdatedCheckDate 
		{
			get { return _scopeUpdatedCheckDate; }
			set { _scopeUpdatedCheckDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string RequestedQuestion 
		{
			get { return _requestedQuestion; }
			set { _requestedQuestion = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string Opinion 
		{
			get { return _opinion; }
			set { _opinion = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string CertificateText 
		{
			get { return _certificateText; }
			set { _certificateText = value; }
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
