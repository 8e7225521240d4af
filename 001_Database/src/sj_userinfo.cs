/*
 * Holds one user record as a data contract: a UserId plus profile fields such as openid, nickname,
 * gender, language, location, avatar URL, privilege text, phone, email, remarks and status. Each
 * property is a plain get/set over a backing field marked DataMember, and no property validates
 * its value or touches another.
 */
using System;
using eroStandComm;
using eroStandComm.CommHelper.Local;
using eroStandComm.CommEnum;

namespace Database
{
	/// <summary>
	/// POCO类
	/// 表名:sj_userinfo
	/// </summary>
	[System.Runtime.Serialization.DataContract]
	public class sj_userinfo
	{
		#region 读写字段

		/// <summary>
		/// 用户id
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UserId
		{
			get{ return _UserId;}
			set
			{
				_UserId = value;
			}
		}
		private string _UserId =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string openid
		{
			get{ return _openid;}
			set
			{
				_openid = value;
			}
		}
		private string _openid =string.Empty;

		/// <summary>
		/// 用户ID（old）
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string userid
		{
			// UserId and userid differ only in letter case. C# and data contract member names are
			// case-sensitive, so these are two distinct members serialized under two names, and
			// neither is copied into the other.
			get{ return _userid;}
			set
			{
				_userid = value;
			}
		}
		private string _userid =string.Empty;

		/// <summary>
		/// 昵称
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string nickname
		{
			get{ return _nickname;}
			set
			{
				_nickname = value;
			}
		}
		private string _nickname =string.Empty;

		/// <summary>
		/// 用户性别，值为1时是男性，值为2时是女性，值为0时是未知
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int Gender
		{
			// An int here but a string in sj_userinfo_bind, so the two Gender values can be
			// compared only after conversion. Values outside 0 to 2 are not rejected.
			get{ return _Gender;}
			set
			{
				_Gender = value;
			}
		}
		private int _Gender =DefaultValue.DefaultValueForInt;

		/// <summary>
		/// 用户的语言，简体中文为zh_CN
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string language
		{
			get{ return _language;}
			set
			{
				_language = value;
			}
		}
		private string _language =string.Empty;

		/// <summary>
		/// 用户所在城市
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string City
		{
			get{ return _City;}
			set
			{
				_City = value;
			}
		}
		private string _City =string.Empty;

		/// <summary>
		/// 用户所在省份
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string province
		{
			get{ return _province;}
			set
			{
				_province = value;
			}
		}
		private string _province =string.Empty;

		/// <summary>
		/// 用户所在国家
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string country
		{
			get{ return _country;}
			set
			{
				_country = value;
			}
		}
		private string _country =string.Empty;

		/// <summary>
		/// 用户头像，最后一个数值代表正方形头像大小（有0、46、64、96、132数值可选，0代表640*640正方形头像），用户没有头像时该项为空。若用户更换头像，原有头像URL将失效。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string headimgurl
		{
			// Stored exactly as given. The URL is not checked here and is not refreshed when it
			// stops working.
			get{ return _headimgurl;}
			set
			{
				_headimgurl = value;
			}
		}
		private string _headimgurl =string.Empty;

		/// <summary>
		/// 用户特权信息，json 数组，如微信沃卡用户为（chinaunicom）
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string privilege
		{
			// Held as one string. The JSON array is not parsed here, so readers must deserialize
			// it themselves.
			get{ return _privilege;}
			set
			{
				_privilege = value;
			}
		}
		private string _privilege =string.Empty;

		/// <summary>
		/// 电话
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string telnum
		{
			get{ return _telnum;}
			set
			{
				_telnum = value;
			}
		}
		private string _telnum =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string email
		{
			get{ return _email;}
			set
			{
				_email = value;
			}
		}
		private string _email =string.Empty;

		/// <summary>
		/// 备注
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Remarks
		{
			get{ return _Remarks;}
			set
			{
				_Remarks = value;
			}
		}
		private string _Remarks =string.Empty;

		/// <summary>
		/// 状态
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public byte Status
		{
			get{ return _Status;}
			set
			{
				_Status = value;
			}
		}
		private byte _Status =DefaultValue.DefaultValueForByte;

		/// <summary>
		/// 最近修改的时间戳（标准字段）
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime last_modified
		{
			get{ return _last_modified;}
			set
			{
				_last_modified = value;
			}
		}
		/// <summary>
		/// Starts at DefaultValue.DefaultValueForNullDate only when the constructor runs. It
		/// changes only when it is assigned.
		/// </summary>
		private DateTime _last_modified =DefaultValue.DefaultValueForNullDate;

		#endregion

		#region 构造函数

		/// <summary>
		/// Runs the field initializers. Data contract deserialization bypasses it, so any member
		/// missing from a payload stays null or default instead.
		/// </summary>
		public sj_userinfo()
		{
		}
		#endregion
	}
}
