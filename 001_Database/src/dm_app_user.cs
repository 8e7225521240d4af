/*
 * Holds one user account: user id, mobile number, binding flag, full name, password text, status
 * and last-modified time, plus a nickname and four image paths. Only the first seven properties
 * are data members. Every property stores its value without checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
		public class dm_app_user
	{
		public dm_app_user()
		{}

	    #region Model
		/// <summary>
		/// userid keeps lower-case naming, which is also its serialized member name.
		/// </summary>
		private string _userid=string.Empty;
		private string _mobileNumber=string.Empty;
		private bool _isBound=false;
		private string _fullName=string.Empty;
		private string _password=string.Empty;
		private byte _status=DefaultValue.DefaultValueForByte;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		private string _nickname=string.Empty;
		private string _face_img=string.Empty;
		private string _cover_img=string.Empty;
		private string _face_img_ori=string.Empty;
		private string _cover_img_ori=string.Empty;
		[DataMember]
		public string userid
		{
			set{ _userid=value;}
			get{return _userid;}
		}
		[DataMember]
		public string MobileNumber
		{
			set{ _mobileNumber=value;}
			get{return _mobileNumber;}
		}
		[DataMember]
		public bool IsBound
		{
			set{ _isBound=value;}
			get{return _isBound;}
		}
		[DataMember]
		public string FullName
		{
			set{ _fullName=value;}
			get{return _fullName;}
		}
		[DataMember]
		public string Password
		{
			set{ _password=value;}
			get{return _password;}
		}
		[DataMember]
		public byte Status
		{
			set{ _status=value;}
			get{return _status;}
		}
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		/// <summary>
		/// Nickname and the four image properties after it have no [DataMember], so serialization
		/// drops them. Because DataContractSerializer skips initializers, a deserialized user
		/// carries null here, not string.Empty.
		/// </summary>
		public string Nickname
		{
			set{ _nickname=value;}
			get{return _nickname;}
		}
		public string cover_img
		{
			set{ _cover_img=value;}
			get{return _cover_img;}
		}
		public string face_img
		{
			set{ _face_img=value;}
			get{return _face_img;}
		}
		public string cover_img_ori
		{
			set{ _cover_img_ori=value;}
			get{return _cover_img_ori;}
		}
		public string face_img_ori
		{
			set{ _face_img_ori=value;}
			get{return _face_img_ori;}
		}
		#endregion Model

	}
}
