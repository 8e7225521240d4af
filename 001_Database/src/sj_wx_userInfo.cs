/*
 * Holds one user account record. It combines profile fields (openid, unionid, nickname,
 * headimgurl, privilege) with locally kept details (birthdate, age, idcard, phone, email, tags),
 * three separate status values and a master flag. Each property is a plain get/set over one
 * private field, serialized under its property name through [DataMember]. Nothing computes one
 * field from another, so related values such as birthdate and age are kept consistent only by
 * whoever sets them.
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
	/// <summary>
	/// The opt-in contract writes every [DataMember] property below in alphabetical order, since no
	/// Order is given.
	/// </summary>
	[DataContract]
	public class sj_wx_userInfo
	{
		private string _yhid = string.Empty;
		private string _userid = string.Empty;
		/// <summary>
		/// openid and unionid are separate strings with no relation enforced here. A record can
		/// carry either one, both, or neither.
		/// </summary>
		private string _openid = string.Empty;
		private string _nickname = string.Empty;
		private string _sex = string.Empty;
		private string _province = string.Empty;
		private string _city = string.Empty;
		private string _country = string.Empty;
		private string _headimgurl = string.Empty;
		/// <summary>
		/// privilege is held as a single string, not a list. Any multi-value content has to be
		/// packed into it by the caller.
		/// </summary>
		private string _privilege = string.Empty;
		private string _unionid = string.Empty;
		/// <summary>
		/// birthdate and _age are stored independently. age is not computed from birthdate, so
		/// updating one leaves the other stale.
		/// </summary>
		private DateTime _birthdate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// age is a byte, so it holds 0 to 255. Assigning a larger int needs an explicit cast,
		/// which wraps the value unless the code runs in a checked context.
		/// </summary>
		private byte _age = DefaultValue.DefaultValueForByte;
		private string _idcard = string.Empty;
		private string _telnumber = string.Empty;
		private string _email = string.Empty;
		/// <summary>
		/// usertags is one string. Any list of tags must be encoded into it by whoever sets it.
		/// </summary>
		private string _usertags = string.Empty;
		/// <summary>
		/// This record has three distinct status values: user_state (byte), app_state (int) and
		/// StateCode (byte, in _zt). None is derived from another.
		/// </summary>
		private byte _user_state = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// master defaults to false. Nothing here stops several records for the same user key from
		/// having it set.
		/// </summary>
		private bool _master = false;
		private string _password = string.Empty;
		private int _app_state = DefaultValue.DefaultValueForInt;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public sj_wx_userInfo()
		{
		}

		[DataMember]
		public string UserKey
		{
			get { return _yhid;}
			set { _yhid = value;}
		}

		[DataMember]
		public string userid
		{
			get { return _userid;}
			set { _userid = value;}
		}

		[DataMember]
		public string openid
		{
			get { return _openid;}
			set { _openid = value;}
		}

		[DataMember]
		public string nickname
		{
			get { return _nickname;}
			set { _nickname = value;}
		}

		[DataMember]
		public string sex
		{
			get { return _sex;}
			set { _sex = value;}
		}

		[DataMember]
		public string province
		{
			get { return _province;}
			set { _province = value;}
		}

		[DataMember]
		public string city
		{
			get { return _city;}
			set { _city = value;}
		}

		[DataMember]
		public string country
		{
			get { return _country;}
			set { _country = value;}
		}

		[DataMember]
		public string headimgurl
		{
			get { return _headimgurl;}
			set { _headimgurl = value;}
		}

		[DataMember]
		public string privilege
		{
			get { return _privilege;}
			set { _privilege = value;}
		}

		[DataMember]
		public string unionid
		{
			get { return _unionid;}
			set { _unionid = value;}
		}

		[DataMember]
		public DateTime birthdate
		{
			get { return _birthdate;}
			set { _birthdate = value;}
		}

		[DataMember]
		public byte age
		{
			get { return _age;}
			set { _age = value;}
		}

		[DataMember]
		public string idcard
		{
			get { return _idcard;}
			set { _idcard = value;}
		}

		[DataMember]
		public string telnumber
		{
			get { return _telnumber;}
			set { _telnumber = value;}
		}

		[DataMember]
		public string email
		{
			get { return _email;}
			set { _email = value;}
		}

		[DataMember]
		public string usertags
		{
			get { return _usertags;}
			set { _usertags = value;}
		}

		[DataMember]
		public byte user_state
		{
			get { return _user_state;}
			set { _user_state = value;}
		}

		[DataMember]
		public bool master
		{
			get { return _master;}
			set { _master = value;}
		}

		[DataMember]
		public string password
		{
			get { return _password;}
			set { _password = value;}
		}

		/// <summary>
		/// app_state is an int, unlike the byte status fields. Input without it deserializes as 0
		/// rather than DefaultValue.DefaultValueForInt.
		/// </summary>
		[DataMember]
		public int app_state
		{
			get { return _app_state;}
			set { _app_state = value;}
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
