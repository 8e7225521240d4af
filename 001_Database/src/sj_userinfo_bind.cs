/*
 * Holds one binding record that links a UserId to a PersonId and an openid, along with name,
 * gender, bind date, staff flags, image, remarks and status, as a data contract. Properties are
 * plain get/set over backing fields marked DataMember, and nothing checks that the linked ids
 * exist or agree with each other.
 */
using System;
using eroStandComm;
using eroStandComm.CommHelper.Local;
using eroStandComm.CommEnum;

namespace Database
{
	/// <summary>
	/// POCO类
	/// 表名:sj_userinfo_bind
	/// </summary>
	[System.Runtime.Serialization.DataContract]
	public class sj_userinfo_bind
	{
		#region 读写字段

		/// <summary>
		/// 用户id（sj_user_info）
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

		/// <summary>
		/// PersonId, Subscriber, dybid and StaffId are optional strings that default to
		/// string.Empty. DataMember leaves IsRequired false, so a payload may omit any of them.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string PersonId
		{
			get{ return _PersonId;}
			set
			{
				_PersonId = value;
			}
		}
		private string _PersonId =string.Empty;

		/// <summary>
		/// 用户的唯一标识
		/// </summary>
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

		[System.Runtime.Serialization.DataMember]
		public string Subscriber
		{
			get{ return _Subscriber;}
			set
			{
				_Subscriber = value;
			}
		}
		private string _Subscriber =string.Empty;

		[System.Runtime.Serialization.DataMember]
		public string dybid
		{
			get{ return _dybid;}
			set
			{
				_dybid = value;
			}
		}
		private string _dybid =string.Empty;

		/// <summary>
		/// 姓名
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string FullName
		{
			get{ return _FullName;}
			set
			{
				_FullName = value;
			}
		}
		private string _FullName =string.Empty;

		/// <summary>
		/// 性别
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Gender
		{
			get{ return _Gender;}
			set
			{
				_Gender = value;
			}
		}
		/// <summary>
		/// Text here, while sj_userinfo.Gender is an int. Values copied between the two classes
		/// need conversion.
		/// </summary>
		private string _Gender =string.Empty;

		/// <summary>
		/// 日期
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime BindDate
		{
			get{ return _BindDate;}
			set
			{
				_BindDate = value;
			}
		}
		/// <summary>
		/// Starts at DefaultValue.DefaultValueForNullDate when constructed, but holds
		/// default(DateTime) after deserializing a payload that omits it.
		/// </summary>
		private DateTime _BindDate =DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// Tag
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string Tag
		{
			get{ return _Tag;}
			set
			{
				_Tag = value;
			}
		}
		private string _Tag =string.Empty;

		/// <summary>
		/// IsStaff and StaffId are set separately. IsStaff may be true while StaffId stays empty,
		/// and the reverse is also possible.
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public bool IsStaff
		{
			get{ return _IsStaff;}
			set
			{
				_IsStaff = value;
			}
		}
		private bool _IsStaff =false;

		/// <summary>
		/// 是否检查
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public bool gzry_check
		{
			get{ return _gzry_check;}
			set
			{
				_gzry_check = value;
			}
		}
		private bool _gzry_check =false;

		[System.Runtime.Serialization.DataMember]
		public string StaffId
		{
			get{ return _StaffId;}
			set
			{
				_StaffId = value;
			}
		}
		private string _StaffId =string.Empty;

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
		/// 人员图片
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string ImageUrl
		{
			get{ return _ImageUrl;}
			set
			{
				_ImageUrl = value;
			}
		}
		private string _ImageUrl =string.Empty;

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
		/// Changes only when assigned. Updating other properties leaves this timestamp unchanged.
		/// </summary>
		private DateTime _last_modified =DefaultValue.DefaultValueForNullDate;

		#endregion

		#region 构造函数

		/// <summary>
		/// Runs the field initializers. The data contract deserializer skips this constructor.
		/// </summary>
		public sj_userinfo_bind()
		{
		}
		#endregion
	}
}
