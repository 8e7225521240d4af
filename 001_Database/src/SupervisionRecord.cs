/*
 * Stores one supervision entry as a serializable record. It holds identifying strings, a
 * supervision date, a level byte, eight change flags lettered A to H, remarks, input notes, a
 * status byte and a last-modified time. Accessors are direct field reads and writes with no
 * validation, so any rule about which changes go with which level lives outside this class.
 */
using System;

namespace Database
{
	/// <summary>
	/// With DataContractSerializer no constructor runs on read, so absent members arrive as null,
	/// false, zero or DateTime.MinValue rather than the values below.
	/// </summary>
	[System.Runtime.Serialization.DataContract] 
	public class SupervisionRecord
	{
		public SupervisionRecord() { }

		private string _userId = string.Empty;
		private string _dataId = string.Empty;
		private string _itemId = string.Empty;
		private DateTime _supervisionDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Level is a byte (0 to 255) and is not checked against the change flags.
		/// </summary>
		private byte _level = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// The eight change flags are independent, and their serialized names follow the property
		/// names, so renaming one breaks stored or transmitted data.
		/// </summary>
		private bool _isChangedA = false;
		private bool _isChangedB = false;
		private bool _isChangedC = false;
		private bool _isChangedD = false;
		private bool _isChangedE = false;
		private bool _isChangedF = false;
		private bool _isChangedG = false;
		private bool _isChangedH = false;
		/// <summary>
		/// Both text fields start empty, but a caller may set them to null.
		/// </summary>
		private string _remarks = string.Empty;
		private string _inputNotes = string.Empty;
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
		/// <summary>
		/// last_modified starts at the null-date default and is never updated automatically when
		/// other properties change.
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
		public DateTime SupervisionDate 
		{
			get { return _supervisionDate; }
			set { _supervisionDate = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public byte Level 
		{
			get { return _level; }
			set { _level = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsChangedA 
		{
			get { return _isChangedA; }
			set { _isChangedA = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsChangedB 
		{
			get { return _isChangedB; }
			set { _isChangedB = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsChangedC 
		{
			get { return _isChangedC; }
			set { _isChangedC = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsChangedD 
		{
			get { return _isChangedD; }
			set { _isChangedD = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsChangedE 
		{
			get { return _isChangedE; }
			set { _isChangedE = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsChangedF 
		{
			get { return _isChangedF; }
			set { _isChangedF = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsChangedG 
		{
			get { return _isChangedG; }
			set { _isChangedG = value; }
		}

		[System.Runtime.Serialization.DataMember] 
		public bool IsChangedH 
		{
			get { return _isChangedH; }
			set { _isChangedH = value; }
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

		[System.Runtime.Serialization.DataMember] 
		public DateTime last_modified 
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

	}
}
