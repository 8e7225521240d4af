/*
 * Holds one usage entry as a data-contract record. It has three identifying strings, a usage date,
 * eight numbered yes/no checks, remarks, notes, a status byte and a last-modified time. Each
 * property passes straight through to its field, so the record keeps no count or order among the
 * checks and callers enforce any rule.
 */
using System;

namespace Database
{
	/// <summary>
	/// DataContractSerializer does not call the constructor on read, so members missing from the
	/// data keep CLR defaults instead of these initializers.
	/// </summary>
	[System.Runtime.Serialization.DataContract] 
	public class UsageRecord
	{
		public UsageRecord() { }

		private string _userId = string.Empty;
		private string _dataId = string.Empty;
		private string _itemId = string.Empty;
		/// <summary>
		/// UsageDate starts at the shared null-date default; compare with that constant to tell an
		/// unset date on a constructed record.
		/// </summary>
		private DateTime _usageDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The checks are eight separate booleans, not a collection; counting how many are set
		/// means reading all eight, e.g. One, Three and Eight true gives three.
		/// </summary>
		private bool _isCheckedOne = false;
		private bool _isCheckedTwo = false;
		private bool _isCheckedThree = false;
		private bool _isCheckedFour = false;
		private bool _isCheckedFive = false;
		private bool _isCheckedSix = false;
		private bool _isCheckedSeven = false;
		private bool _isCheckedEight = false;
		private string _remarks = string.Empty;
		private string _notes = string.Empty;
		/// <summary>
		/// Status is a byte, 0 to 255.
		/// </summary>
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Never refreshed by the setters above; whoever saves the record must set it.
		/// </summary>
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
		public DateTime UsageDate 
		{
			get { return _usageDate; }
			set { _usageDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCheckedOne 
		{
			get { return _isCheckedOne; }
			set { _isCheckedOne = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCheckedTwo 
		{
			get { return _isCheckedTwo; }
			set { _isCheckedTwo = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCheckedThree 
		{
			get { return _isCheckedThree; }
			set { _isCheckedThree = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCheckedFour 
		{
			get { return _isCheckedFour; }
			set { _isCheckedFour = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCheckedFive 
		{
			get { return _isCheckedFive; }
			set { _isCheckedFive = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCheckedSix 
		{
			get { return _isCheckedSix; }
			set { _isCheckedSix = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCheckedSeven 
		{
			get { return _isCheckedSeven; }
			set { _isCheckedSeven = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsCheckedEight 
		{
			get { return _isCheckedEight; }
			set { _isCheckedEight = value; }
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
