/*
 * Holds five strings, two dates, a bool and a byte for a data-contract serializer, each property
 * reading or writing only its field. UserKey, OperatorId, CommandDate, IsSuccessful, UnitId and
 * State are renamed on the wire. commandid, command and last_modified keep their property names.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
	public class sj_user_command
	{
        public sj_user_command()
		{}
        
		private string _yhid = string.Empty;        
		private string _commandid = string.Empty;        
		private string _czyid = string.Empty;        
		/// <summary>
		/// Both dates start at DefaultValue.DefaultValueForNullDate on construction.
		/// Deserialization without "com_rq" or "last_modified" leaves default(DateTime) instead.
		/// </summary>
		private DateTime _com_rq = DefaultValue.DefaultValueForNullDate;        
		private string _command = string.Empty;        
		/// <summary>
		/// IsSuccessful defaults to false, so a constructed or deserialized object that never
		/// received "suc" reads as unsuccessful.
		/// </summary>
		private bool _suc = false;        
		private string _dwid = string.Empty;        
		private byte _zt = DefaultValue.DefaultValueForByte;        
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;         
		[DataMember(Name = "yhid")]
		public string UserKey
		{
			get
			{
				return _yhid; 
			}
			set
			{
				_yhid = value;
			}
		}
		[DataMember]
		public string commandid
		{
			get
			{
				return _commandid; 
			}
			set
			{
				_commandid = value;
			}
		}
		[DataMember(Name = "czyid")]
		public string OperatorId
		{
			get
			{
				return _czyid; 
			}
			set
			{
				_czyid = value;
			}
		}
		[DataMember(Name = "com_rq")]
		public DateTime CommandDate
		{
			get
			{
				return _com_rq; 
			}
			set
			{
				_com_rq = value;
			}
		}
		[DataMember]
		public string command
		{
			get
			{
				return _command; 
			}
			set
			{
				_command = value;
			}
		}
		[DataMember(Name = "suc")]
		public bool IsSuccessful
		{
			get
			{
				return _suc; 
			}
			set
			{
				_suc = value;
			}
		}
		[DataMember(Name = "dwid")]
		public string UnitId
		{
			get
			{
				return _dwid; 
			}
			set
			{
				_dwid = value;
			}
		}
		[DataMember(Name = "zt")]
		public byte State
		{
			get
			{
				return _zt; 
			}
			set
			{
				_zt = value;
			}
		}
		[DataMember]
		public DateTime last_modified
		{
			get
			{
				return _last_modified; 
			}
			set
			{
				_last_modified = value;
			}
		}
	}
}
