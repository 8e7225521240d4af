/*
 * Holds eight strings, a byte and a date for a data-contract serializer. Only UserKey ("yhid") and
 * State ("zt") are renamed; the rest serialize under their property names, so renaming them
 * changes the payload. Each property is a plain pass-through.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
	public class sj_link_user
	{
        /// <summary>
        /// The explicit parameterless constructor adds nothing beyond the field initializers, which
        /// run on new but not during data-contract deserialization.
        /// </summary>
        public sj_link_user()
		{}
        
		private string _yhid = string.Empty;        
		private string _UserId = string.Empty;        
		private string _UserName = string.Empty;        
		private string _UserType = string.Empty;        
		private string _ClientId = string.Empty;        
		private string _ClientIpAddress = string.Empty;        
		private string _ClientPort = string.Empty;        
		private string _Status = string.Empty;        
		/// <summary>
		/// State is a byte, so it holds 0 to 255 and is never null. Its starting value comes from
		/// DefaultValue.DefaultValueForByte in eroStandComm, while a deserialized object missing
		/// "zt" gets 0.
		/// </summary>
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
		public string UserId
		{
			get
			{
				return _UserId; 
			}
			set
			{
				_UserId = value;
			}
		}
		[DataMember]
		public string UserName
		{
			get
			{
				return _UserName; 
			}
			set
			{
				_UserName = value;
			}
		}
		[DataMember]
		public string UserType
		{
			get
			{
				return _UserType; 
			}
			set
			{
				_UserType = value;
			}
		}
		[DataMember]
		public string ClientId
		{
			get
			{
				return _ClientId; 
			}
			set
			{
				_ClientId = value;
			}
		}
		/// <summary>
		/// ClientIpAddress and ClientPort are strings, so neither address syntax nor port range is
		/// checked; "99999" is stored as readily as "8080".
		/// </summary>
		[DataMember]
		public string ClientIpAddress
		{
			get
			{
				return _ClientIpAddress; 
			}
			set
			{
				_ClientIpAddress = value;
			}
		}
		[DataMember]
		public string ClientPort
		{
			get
			{
				return _ClientPort; 
			}
			set
			{
				_ClientPort = value;
			}
		}
		[DataMember]
		public string Status
		{
			get
			{
				return _Status; 
			}
			set
			{
				_Status = value;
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
