/*
 * Carries one history entry as a serializable record keyed by UserId, DataId and ItemId. It also
 * holds a history date, two byte levels, seven independent yes/no markers, two free-text fields, a
 * status byte and a last-modified time. The properties are plain pass-throughs to their fields, so
 * no ordering, range or consistency rule is enforced here, and data-contract serialization moves
 * the whole object between layers.
 */
using System;

namespace Database
{
	/// <summary>
	/// Under DataContractSerializer no constructor runs on read, so omitted members come back at
	/// CLR defaults (null, false, 0, DateTime.MinValue) rather than the initializers below.
	/// </summary>
	[System.Runtime.Serialization.DataContract] 
	public class HistoryLevelRecord
	{
		public HistoryLevelRecord() { }

		private string _userId = string.Empty;
		private string _dataId = string.Empty;
		private string _itemId = string.Empty;
		private DateTime _historyDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Both levels are bytes limited to 0 to 255, and nothing relates PrimaryLevel to
		/// SecondaryLevel.
		/// </summary>
		private byte _primaryLevel = eroStandComm.DefaultValue.DefaultValueForByte;
		private byte _secondaryLevel = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// These seven flags are stored separately; setting one never clears or sets another, so
		/// any sequence among them is the caller's responsibility.
		/// </summary>
		private bool _isChecked = false;
		private bool _isReturned = false;
		private bool _isPlanned = false;
		private bool _isSubmitted = false;
		private bool _isAffirmed = false;
		private bool _isSealed = false;
		private bool _isRecorded = false;
		/// <summary>
		/// Remarks and InputNotes start empty, but the setters accept null.
		/// </summary>
		private string _remarks = string.Empty;
		private string _inputNotes = string.Empty;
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
		public DateTime HistoryDate 
		{
			get { return _historyDate; }
			set { _historyDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public byte PrimaryLevel 
		{
			get { return _primaryLevel; }
			set { _primaryLevel = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public byte SecondaryLevel 
		{
			get { return _secondaryLevel; }
			set { _secondaryLevel = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsChecked 
		{
			get { return _isChecked; }
			set { _isChecked = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsReturned 
		{
			get { return _isReturned; }
			set { _isReturned = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsPlanned 
		{
			get { return _isPlanned; }
			set { _isPlanned = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsSubmitted 
		{
			get { return _isSubmitted; }
			set { _isSubmitted = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsAffirmed 
		{
			get { return _isAffirmed; }
			set { _isAffirmed = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsSealed 
		{
			get { return _isSealed; }
			set { _isSealed = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsRecorded 
		{
			get { return _isRecorded; }
			set { _isRecorded = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string Remarks 
		{
			get { return _remarks; }
			set { _remarks = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public string InputNotes 
		{
			get { return _inputNotes; }
			set { _inputNotes = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public byte Status 
		{
			get { return _status; }
			set { _status = value; }
		}

		/// <summary>
		/// Renaming this property would rename the serialized member and break existing readers.
		/// </summary>
		[System.Runtime.Serialization.DataMember] 
		public DateTime last_modified 
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

	}
}
