/*
 * Carries one message record as a data contract, with recipient, title, body, send flags, the byte
 * field send_cs and dates, using plain accessors over private fields. Nothing here sends anything
 * or updates the send fields, so whatever handles delivery must set IsSent, send_sucess, send_cs
 * and send_rq itself. New instances start with both flags false.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContract]
	public class sj_message_send
	{
		string _userId = string.Empty;
		string _recordId = string.Empty;
		string _recipient = string.Empty;
		string _dybid = string.Empty;
		string _referenceId = string.Empty;
		string _title = string.Empty;
		string _message = string.Empty;
		/// <summary>
		/// IsSent and send_sucess are separate flags that the class never reconciles, so a record
		/// can hold any of the four combinations and readers should test the one they mean.
		/// </summary>
		bool _isSent = false;
		/// <summary>
		/// send_cs is a byte and holds only 0 to 255; incrementing it past 255 wraps to 0 in
		/// unchecked code and throws OverflowException in checked code.
		/// </summary>
		byte _send_cs = DefaultValue.DefaultValueForByte;
		bool _send_sucess = false;
		DateTime _send_rq = DefaultValue.DefaultValueForNullDate;
		string _orgId = string.Empty;
		string _creator = string.Empty;
		string _cjrid = string.Empty;
		DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		byte _status = DefaultValue.DefaultValueForByte;
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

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
		public string RecordId
		{
			get
			{
				return _recordId;
			}

			set
			{
				_recordId = value;
			}
		}
		[DataMember]
		public string Recipient
		{
			get
			{
				return _recipient;
			}

			set
			{
				_recipient = value;
			}
		}
		[DataMember]
		public string dybid
		{
			get
			{
				return _dybid;
			}

			set
			{
				_dybid = value;
			}
		}
		[DataMember]
		public string ReferenceId
		{
			get
			{
				return _referenceId;
			}

			set
			{
				_referenceId = value;
			}
		}
		[DataMember]
		public string title
		{
			get
			{
				return _title;
			}

			set
			{
				_title = value;
			}
		}
		[DataMember]
		public string message
		{
			get
			{
				return _message;
			}

			set
			{
				_message = value;
			}
		}
		[DataMember]
		public bool IsSent
		{
			get
			{
				return _isSent;
			}

			set
			{
				_isSent = value;
			}
		}
		[DataMember]
		public byte send_cs
		{
			get
			{
				return _send_cs;
			}

			set
			{
				_send_cs = value;
			}
		}
		/// <summary>
		/// send_sucess is serialized under exactly this name, so renaming it changes the member
		/// name that peers read and write.
		/// </summary>
		[DataMember]
		public bool send_sucess
		{
			get
			{
				return _send_sucess;
			}

			set
			{
				_send_sucess = value;
			}
		}
		[DataMember]
		public DateTime send_rq
		{
			get
			{
				return _send_rq;
			}

			set
			{
				_send_rq = value;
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
		public string Creator
		{
			get
			{
				return _creator;
			}

			set
			{
				_creator = value;
			}
		}
		[DataMember]
		public string cjrid
		{
			get
			{
				return _cjrid;
			}

			set
			{
				_cjrid = value;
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
		public byte Status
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
