/*
 * Records a per-table outcome: the table name in tbname, a success flag and a result text, keyed
 * by LogId, UserKey and UnitId. It is a data contract whose [DataMember] property names are the
 * serialized names, with plain get/set properties and no checks linking the flag to the text.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using System.Xml.Serialization;
using eroStandComm;
using eroStandComm.Json;
using Database;
using dbAccess;

namespace Database
{
	[DataContract]
	public class rz_datainit
	{
		private string _rzid = string.Empty;
		private string _yhid = string.Empty;
		private string _dwid = string.Empty;
		private string _tbname = string.Empty;
		/// <summary>
		/// _suc backs IsSucceeded and defaults to false. A record whose flag is never set reads as
		/// not succeeded, and so does deserialized input that omits the member.
		/// </summary>
		private bool _suc = false;
		private string _result = string.Empty;
		/// <summary>
		/// _zt backs StateCode. It starts at DefaultValue.DefaultValueForByte when constructed, but
		/// at 0 when deserialized input omits it.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public rz_datainit()
		{
		}

		[DataMember]
		public string LogId
		{
			get { return _rzid;}
			set { _rzid = value;}
		}

		[DataMember]
		public string UserKey
		{
			get { return _yhid;}
			set { _yhid = value;}
		}

		[DataMember]
		public string UnitId
		{
			get { return _dwid;}
			set { _dwid = value;}
		}

		[DataMember]
		public string tbname
		{
			get { return _tbname;}
			set { _tbname = value;}
		}

		[DataMember]
		public bool IsSucceeded
		{
			get { return _suc;}
			set { _suc = value;}
		}

		[DataMember]
		public string result
		{
			get { return _result;}
			set { _result = value;}
		}

		[DataMember]
		public byte StateCode
		{
			get { return _zt;}
			set { _zt = value;}
		}

		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
