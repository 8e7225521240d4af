/*
 * Carries one workflow entry as a serializable record. It holds three identifying strings, a
 * method string, seven yes/no step flags, an action date kept as text, remarks, a status byte and
 * a last-modified time. Unlike the other records here it has no DateTime field besides
 * last_modified. Accessors are plain field reads and writes, so flag order and consistency are up
 * to callers.
 */
using System;

namespace Database
{
	/// <summary>
	/// On read, DataContractSerializer skips the constructor, so omitted members stay null, false
	/// or zero rather than these defaults.
	/// </summary>
	[System.Runtime.Serialization.DataContract] 
	public class WorkflowRecord
	{
		public WorkflowRecord() { }

		private string _userId = string.Empty;
		private string _dataId = string.Empty;
		private string _itemId = string.Empty;
		/// <summary>
		/// Method is free text starting empty; the setter does not restrict it to any set of
		/// values.
		/// </summary>
		private string _method = string.Empty;
		private bool _isConditionMet = false;
		private bool _isCompleted = false;
		private bool _isReviewed = false;
		/// <summary>
		/// ActionDate is a string, not a DateTime, so no format is enforced and comparisons on it
		/// are textual unless callers parse it.
		/// </summary>
		private string _actionDate = string.Empty;
		/// <summary>
		/// Delegation, transfer, forwarding and service are separate flags; setting one leaves the
		/// others untouched.
		/// </summary>
		private bool _isDelegated = false;
		private bool _isTransferred = false;
		private bool _isForwarded = false;
		private bool _isServed = false;
		private string _remarks = string.Empty;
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
		public string Method 
		{
			get { return _method; }
			set { _method = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsConditionMet 
		{
			get { return _isConditionMet; }
			set { _isConditionMet = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCompleted 
		{
			get { return _isCompleted; }
			set { _isCompleted = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsReviewed 
		{
			get { return _isReviewed; }
			set { _isReviewed = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string ActionDate 
		{
			get { return _actionDate; }
			set { _actionDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsDelegated 
		{
			get { return _isDelegated; }
			set { _isDelegated = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsTransferred 
		{
			get { return _isTransferred; }
			set { _isTransferred = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsForwarded 
		{
			get { return _isForwarded; }
			set { _isForwarded = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsServed 
		{
			get { return _isServed; }
			set { _isServed = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string Remarks 
		{
			get { return _remarks; }
			set { _remarks = value; }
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
