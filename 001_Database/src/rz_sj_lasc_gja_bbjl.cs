/*
 * Holds one record of string identifiers, report fields and remarks, plus a log date, a byte
 * status code and a last-modified date. Each value sits in a private field exposed through a
 * [DataMember] property, so a DataContractSerializer carries it. The class shares its first eight
 * members, and its OrgId, StatusCode and last_modified members, with ProcessLogRecord. It is still
 * a separate class with no common base, so the two cannot stand in for each other.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// Serialized member names come from the property names, so the lower-case seeinfo, repidea,
	/// servgrp and testgroup appear in the data exactly as written.
	/// </summary>
	[DataContract]
	public class rz_sj_lasc_gja_bbjl 
	{

		private string _logId = string.Empty;

		private string _operatorId = string.Empty;

		private string _operatorName = string.Empty;

		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;

		private string _status = string.Empty;

		private string _logNote = string.Empty;

		private string _userId = string.Empty;

		private string _registerId = string.Empty;

		private string _reportType = string.Empty;

		private string _reportNumber = string.Empty;

		private string _systemNumber = string.Empty;

		private string _seeinfo = string.Empty;

		private string _repidea = string.Empty;

		private string _servgrp = string.Empty;

		private string _testgroup = string.Empty;

		private string _remarks = string.Empty;

		private string _orgId = string.Empty;

		private byte _statusCode = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// As with the other fields, this initializer is skipped when a DataContractSerializer
		/// creates the object. A missing last_modified therefore arrives as default(DateTime), not
		/// DefaultValue.DefaultValueForNullDate.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public rz_sj_lasc_gja_bbjl()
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

		/// <summary>
		/// Report type and both numbers are free strings; no format or uniqueness is checked.
		/// </summary>
		[DataMember]
		public string ReportType
		{
			get 
			{
				return _reportType; 
			}
			set 
			{ 
				_reportType = value;
			}
		}

		[DataMember]
		public string ReportNumber
		{
			get 
			{
				return _reportNumber; 
			}
			set 
			{ 
				_reportNumber = value;
			}
		}

		[DataMember]
		public string SystemNumber
		{
			get 
			{
				return _systemNumber; 
			}
			set 
			{ 
				_systemNumber = value;
			}
		}

		[DataMember]
		public string seeinfo
		{
			get 
			{
				return _seeinfo; 
			}
			set 
			{ 
				_seeinfo = value;
			}
		}

		[DataMember]
		public string repidea
		{
			get 
			{
				return _repidea; 
			}
			set 
			{ 
				_repidea = value;
			}
		}

		[DataMember]
		public string servgrp
		{
			get 
			{
				return _servgrp; 
			}
			set 
			{ 
				_servgrp = value;
			}
		}

		[DataMember]
		public string testgroup
		{
			get 
			{
				return _testgroup; 
			}
			set 
			{ 
				_testgroup = value;
			}
		}

		[DataMember]
		public string Remarks
		{
			get 
			{
				return _remarks; 
			}
			set 
			{ 
				_remarks = value;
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

		/// <summary>
		/// StatusCode holds 0 to 255, and no code links it to the string status property; neither
		/// setter touches the other.
		/// </summary>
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
