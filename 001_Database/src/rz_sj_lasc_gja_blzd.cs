/*
 * Holds one record of item text, a creation date, and creator name and organisation fields. It
 * also carries the same identity, status and timestamp members as the other record types here,
 * each a private field behind a [DataMember] property. Values pass through unchanged. Nothing
 * links CreatedDate to LogDate or last_modified, or the creator organisation fields to OrgId.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContract]
	public class rz_sj_lasc_gja_blzd 
	{

		private string _logId = string.Empty;

		private string _operatorId = string.Empty;

		private string _operatorName = string.Empty;

		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;

		private string _status = string.Empty;

		private string _logNote = string.Empty;

		private string _userId = string.Empty;

		private string _registerId = string.Empty;

		private string _recordItem = string.Empty;

		private string _recordItemDetail = string.Empty;

		/// <summary>
		/// Starts at DefaultValue.DefaultValueForNullDate like the other dates here. To test for an
		/// unset date on a newly constructed record, compare against that constant, not
		/// default(DateTime).
		/// </summary>
		private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;

		private string _creatorName = string.Empty;

		private string _zdrid = string.Empty;

		private string _creatorOrgId = string.Empty;

		private string _creatorOrgName = string.Empty;

		private string _orgId = string.Empty;

		private byte _statusCode = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// The field initializers give a new record empty strings and the DefaultValue constants.
		/// Deserialization bypasses both this constructor and those initializers.
		/// </summary>
		public rz_sj_lasc_gja_blzd()
		{
		}

		[DataMember]
		public string LogId
		{
			get 
			{
				return _logId; 
			}
			set 
			{ 
				_logId = value;
			}
		}

		[DataMember]
		public string OperatorId
		{
			get 
			{
				return _operatorId; 
			}
			set 
			{ 
				_operatorId = value;
			}
		}

		[DataMember]
		public string OperatorName
		{
			get 
			{
				return _operatorName; 
			}
			set 
			{ 
				_operatorName = value;
			}
		}

		[DataMember]
		public DateTime LogDate
		{
			get 
			{
				return _logDate; 
			}
			set 
			{ 
				_logDate = value;
			}
		}

		[DataMember]
		public string status
		{
			get 
			{
				return _status; 
			}
			set 
			{ 
				_status = value;
			}
		}

		[DataMember]
		public string LogNote
		{
			get 
			{
				return _logNote; 
			}
			set 
			{ 
				_logNote = value;
			}
		}

		[DataMember]
		public string UserId
		{
			get 
			{
				return _userId; 
			}
			set 
			{ 
				_userId = value;
			}
		}

		[DataMember]
		public string RegisterId
		{
			get 
			{
				return _registerId; 
			}
			set 
			{ 
				_registerId = value;
			}
		}

		[DataMember]
		public string RecordItem
		{
			get 
			{
				return _recordItem; 
			}
			set 
			{ 
				_recordItem = value;
			}
		}

		/// <summary>
		/// RecordItemDetail is a separate free string. Nothing requires RecordItem to be set first
		/// or checks either length.
		/// </summary>
		[DataMember]
		public string RecordItemDetail
		{
			get 
			{
				return _recordItemDetail; 
			}
			set 
			{ 
				_recordItemDetail = value;
			}
		}

		[DataMember]
		public DateTime CreatedDate
		{
			get 
			{
				return _createdDate; 
			}
			set 
			{ 
				_createdDate = value;
			}
		}

		[DataMember]
		public string CreatorName
		{
			get 
			{
				return _creatorName; 
			}
			set 
			{ 
				_creatorName = value;
			}
		}

		/// <summary>
		/// zdrid is serialized under that exact lower-case name, so renaming the property would
		/// stop existing data from binding to it.
		/// </summary>
		[DataMember]
		public string zdrid
		{
			get 
			{
				return _zdrid; 
			}
			set 
			{ 
				_zdrid = value;
			}
		}

		[DataMember]
		public string CreatorOrgId
		{
			get 
			{
				return _creatorOrgId; 
			}
			set 
			{ 
				_creatorOrgId = value;
			}
		}

		[DataMember]
		public string CreatorOrgName
		{
			get 
			{
				return _creatorOrgName; 
			}
			set 
			{ 
				_creatorOrgName = value;
			}
		}

		[DataMember]
		public string OrgId
		{
			get 
			{
				return _orgId; 
			}
			set 
			{ 
				_orgId = value;
			}
		}

		[DataMember]
		public byte StatusCode
		{
			get 
			{
				return _statusCode; 
			}
			set 
			{ 
				_statusCode = value;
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
