/*
 * Records one message subscription: the message category and code, the application and business
 * category, the subscriber's category and name, the subscription's own code and name, an in-use
 * flag, a last-modified time and a table name. All properties are stored values that
 * DataContractSerializer serializes.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
		public class SubscriptionInfo
	{
		public SubscriptionInfo()
		{}

	    #region Model
		private string _messageCategoryId=string.Empty;
		private string _applicationName=string.Empty;
		private string _businessCategory=string.Empty;
		private string _messageCode=string.Empty;
		private string _subscriberCategory=string.Empty;
		private string _subscriberName=string.Empty;
		private string _code=string.Empty;
		private string _name=string.Empty;
		/// <summary>
		/// IsInUse defaults to false, so a record built without setting it counts as not in use.
		/// </summary>
		private bool _isInUse=false;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// SubscriptionTable is declared last, but declaration order does not set wire order.
		/// Without an explicit Order, DataContractSerializer writes members alphabetically.
		/// </summary>
		private string _subscriptionTable=string.Empty;
		[DataMember]
		public string MessageCategoryId
		{
			set{ _messageCategoryId=value;}
			get{return _messageCategoryId;}
		}
		[DataMember]
		public string ApplicationName
		{
			set{ _applicationName=value;}
			get{return _applicationName;}
		}
		[DataMember]
		public string BusinessCategory
		{
			set{ _businessCategory=value;}
			get{return _businessCategory;}
		}
		[DataMember]
		public string MessageCode
		{
			set{ _messageCode=value;}
			get{return _messageCode;}
		}
		[DataMember]
		public string SubscriberCategory
		{
			set{ _subscriberCategory=value;}
			get{return _subscriberCategory;}
		}
		[DataMember]
		public string SubscriberName
		{
			set{ _subscriberName=value;}
			get{return _subscriberName;}
		}
		[DataMember]
		public string Code
		{
			set{ _code=value;}
			get{return _code;}
		}
		[DataMember]
		public string Name
		{
			set{ _name=value;}
			get{return _name;}
		}
		[DataMember]
		public bool IsInUse
		{
			set{ _isInUse=value;}
			get{return _isInUse;}
		}
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		[DataMember]
		public string SubscriptionTable
		{
			set{ _subscriptionTable=value;}
			get{return _subscriptionTable;}
		}
		#endregion Model

	}
}
