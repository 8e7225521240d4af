/*
 * Records one entry for a user, keyed by RecordId: the owning userid, business type, identity
 * number, disabled flag, status and last-modified time, plus a bound state with bind and unbind
 * times. Properties store values without checks, so IsBound is not tied to BindTime or UnbindTime.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
		public class dm_app_user_mx
	{
		public dm_app_user_mx()
		{}

	    #region Model
		private string _recordId=string.Empty;
		private string _userid=string.Empty;
		private string _businessType=string.Empty;
		private string _identityNumber=string.Empty;
		private bool _isDisabled=false;
		private byte _status=DefaultValue.DefaultValueForByte;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		private bool _isBound=false;
		private DateTime _bindTime=DefaultValue.DefaultValueForNullDate;
		private DateTime _unbindTime=DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string RecordId
		{
			set{ _recordId=value;}
			get{return _recordId;}
		}
		[DataMember]
		public string userid
		{
			set{ _userid=value;}
			get{return _userid;}
		}
		[DataMember]
		public string BusinessType
		{
			set{ _businessType=value;}
			get{return _businessType;}
		}
		[DataMember]
		public string IdentityNumber
		{
			set{ _identityNumber=value;}
			get{return _identityNumber;}
		}
		[DataMember]
		public bool IsDisabled
		{
			set{ _isDisabled=value;}
			get{return _isDisabled;}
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
		/// IsBound, BindTime and UnbindTime have no [DataMember], so DataContractSerializer omits
		/// them. A deserialized entry therefore has false and the default DateTime here, not the
		/// DefaultValue dates.
		/// </summary>
		public bool IsBound
		{
			set{ _isBound=value;}
			get{return _isBound;}
		}
		public DateTime BindTime
		{
			set{ _bindTime=value;}
			get{return _bindTime;}
		}
		public DateTime UnbindTime
		{
			set{ _unbindTime=value;}
			get{return _unbindTime;}
		}
		#endregion Model

	}
}
