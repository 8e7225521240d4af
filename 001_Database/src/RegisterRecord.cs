/*
 * Carries one register entry as a data-contract record: three identifying strings, a code, a
 * record date, a sequence byte, a status byte and a last-modified time, each exposed through an
 * unchecked get/set pair.
 */
using System;

namespace Database
{
	/// <summary>
	/// DataContractSerializer skips the constructor on read, so missing members come back null or
	/// zero instead of these defaults.
	/// </summary>
	[System.Runtime.Serialization.DataContract] 
	public class RegisterRecord
	{
		public RegisterRecord() { }

		private string _userId = string.Empty;
		private string _dataId = string.Empty;
		private string _itemId = string.Empty;
		private string _code = string.Empty;
		private DateTime _recordDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Sequence is a byte, so it holds 0 to 255; the setter accepts any byte and checks neither
		/// order nor uniqueness across records.
		/// </summary>
		private byte _sequence = eroStandComm.DefaultValue.DefaultValueForByte;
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
		public string Code 
		{
			get { return _code; }
			set { _code = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public DateTime RecordDate 
		{
			get { return _recordDate; }
			set { _recordDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public byte Sequence 
		{
			get { return _sequence; }
			set { _sequence = value; }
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
