/*
 * Groups URL, id, secret and token strings with two flags, a long and a timestamp in one
 * serializable record. Properties pass values straight to their private fields. Nothing here keeps
 * access_token, access_token_suc, expires_in and access_token_last_modified consistent with each
 * other, so code that writes one of them decides whether the others change too.
 */
using eroStandComm;
using System.Runtime.Serialization;
namespace Database
{
	[DataContract]
	public class dm_wx_config
	{
		private string _userid = string.Empty;
		private string _username = string.Empty;
		private string _access_url = string.Empty;
		private string _grant_type = string.Empty;
		private string _secret = string.Empty;
		private string _appid = string.Empty;
		private bool _debug = false;
		/// <summary>
		/// expires_in is the only long among these types and starts from DefaultValueForInt64, so a
		/// test for an unset value must use that constant and not the Int32 one.
		/// </summary>
		private long _expires_in = DefaultValue.DefaultValueForInt64;
		private bool _access_token_suc = false;
		private string _access_token = string.Empty;
		/// <summary>
		/// access_token_last_modified starts at the null-date default, so code that reads it before
		/// anything is stored sees that constant, not a real time.
		/// </summary>
		private System.DateTime _access_token_last_modified = DefaultValue.DefaultValueForNullDate;
		private string _ticket_url = string.Empty;
		private string _jsapi_ticket = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Every property, secret and access_token included, carries DataMember, so each serialized
		/// copy of this object contains their values.
		/// </summary>
		[DataMember]
		public string userid
		{
			get { return _userid;}
			set { _userid = value;}
		}
		[DataMember]
		public string username
		{
			get { return _username;}
			set { _username = value;}
		}
		[DataMember]
		public string access_url
		{
			get { return _access_url;}
			set { _access_url = value;}
		}
		[DataMember]
		public string grant_type
		{
			get { return _grant_type;}
			set { _grant_type = value;}
		}
		[DataMember]
		public string secret
		{
			get { return _secret;}
			set { _secret = value;}
		}
		[DataMember]
		public string appid
		{
			get { return _appid;}
			set { _appid = value;}
		}
		[DataMember]
		public bool debug
		{
			get { return _debug;}
			set { _debug = value;}
		}
		[DataMember]
		public long expires_in
		{
			get { return _expires_in;}
			set { _expires_in = value;}
		}
		[DataMember]
		public bool access_token_suc
		{
			get { return _access_token_suc;}
			set { _access_token_suc = value;}
		}
		[DataMember]
		public string access_token
		{
			get { return _access_token;}
			set { _access_token = value;}
		}
		[DataMember]
		public System.DateTime access_token_last_modified
		{
			get { return _access_token_last_modified;}
			set { _access_token_last_modified = value;}
		}
		[DataMember]
		public string ticket_url
		{
			get { return _ticket_url;}
			set { _ticket_url = value;}
		}
		[DataMember]
		public string jsapi_ticket
		{
			get { return _jsapi_ticket;}
			set { _jsapi_ticket = value;}
		}
		[DataMember]
		public byte zt
		{
			get { return _zt;}
			set { _zt = value;}
		}
	}
}
