/*
 * Carries one alarm-field row as a data contract. Each of its ten private fields is read and
 * written directly by a DataMember property, and the constructor seeds strings with string.Empty
 * and the rest with DefaultValue constants. No property validates or changes the value it stores.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Only the DataMember properties are serialized, and they use their property names, so
	/// renaming UserId or last_modified changes the contract the other side sees.
	/// </summary>
	[DataContractAttribute]
	public class AlarmFieldEntry
	{
		private string _yhid;
		private string _sjid;
		private string _wd;
		private string _lb;
		private string _bjzd;
		private string _bjzd_ex;
		private byte _zt;
		private DateTime _bbh;
		private DateTime _last_modified;
		private string _jqid;


		#region "AlarmFieldEntry class constructor"

		/// <summary>
		/// DataContractSerializer does not run this constructor when it deserializes, so members
		/// missing from the incoming data stay null or default instead of taking these values.
		/// </summary>
		public AlarmFieldEntry()
		{
			_yhid = string.Empty;
			_sjid = string.Empty;
			_wd = string.Empty;
			_lb = string.Empty;
			_bjzd = string.Empty;
			_bjzd_ex = string.Empty;
			_zt = DefaultValue.DefaultValueForByte;
			_bbh = DefaultValue.DefaultValueForNullDate;
			_last_modified = DefaultValue.DefaultValueForNullDate;
			_jqid = string.Empty;
		}
		#endregion

		#region "AlarmFieldEntry public Properties"
		[DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value;}
		}

		[DataMember]
		public string RecordId
		{
			get { return _sjid; }
			set { _sjid = value;}
		}

		[DataMember]
		public string Dimension
		{
			get { return _wd; }
			set { _wd = value;}
		}

		[DataMember]
		public string Category
		{
			get { return _lb; }
			set { _lb = value;}
		}

		[DataMember]
		public string AlarmField
		{
			get { return _bjzd; }
			set { _bjzd = value;}
		}

		[DataMember]
		public string AlarmFieldExtra
		{
			get { return _bjzd_ex; }
			set { _bjzd_ex = value;}
		}

		[DataMember]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value;}
		}

		[DataMember]
		public DateTime Version
		{
			get { return _bbh; }
			set { _bbh = value;}
		}

		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value;}
		}

		[DataMember]
		public string GroupId
		{
			get { return _jqid; }
			set { _jqid = value;}
		}
		#endregion
	}
	
}
