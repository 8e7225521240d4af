/*
 * Holds one group record with id, name, a count, descriptive text and audit fields as a data
 * contract. Each property reads or writes its private field directly, so the class keeps no rules
 * between values.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContract]
	public class dm_zsk_group
	{
		string _userId = string.Empty;
		string _groupid = string.Empty;
		string _groupname = string.Empty;
		/// <summary>
		/// totalnum is a stored int, not computed from anything in this class, so it changes only
		/// when a caller sets it and stays accurate only while that caller keeps it current.
		/// </summary>
		int _totalnum = DefaultValue.DefaultValueForInt;
		string _groupinfo = string.Empty;
		string _remark = string.Empty;
		string _orgId = string.Empty;
		byte _status = DefaultValue.DefaultValueForByte;
		DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
		string _creator = string.Empty;
		string _cjrid = string.Empty;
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
		/// <summary>
		/// groupid and groupname have the same names and types as the matching properties on
		/// KnowledgeArticle, but nothing in either class ties the two together.
		/// </summary>
		[DataMember]
		public string groupid
		{
			get
			{
				return _groupid;
			}

			set
			{
				_groupid = value;
			}
		}
		[DataMember]
		public string groupname
		{
			get
			{
				return _groupname;
			}

			set
			{
				_groupname = value;
			}
		}
		[DataMember]
		public int totalnum
		{
			get
			{
				return _totalnum;
			}

			set
			{
				_totalnum = value;
			}
		}
		[DataMember]
		public string groupinfo
		{
			get
			{
				return _groupinfo;
			}

			set
			{
				_groupinfo = value;
			}
		}
		[DataMember]
		public string Remark
		{
			get
			{
				return _remark;
			}

			set
			{
				_remark = value;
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
