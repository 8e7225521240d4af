/*
 * Carries one knowledge article record as a serializable data contract: private fields hold the
 * values and each public property, all marked DataMember, reads or writes its field directly with
 * no checks or side effects. Objects created with new start from empty strings, false, and the
 * shared constants in DefaultValue. Instances read by DataContractSerializer skip constructors and
 * field initializers, so any member missing from the payload comes back as null or the CLR default
 * instead. The class holds no logic of its own, so callers own every rule about which values are
 * valid.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContract]
	public class KnowledgeArticle
	{
		string _userId = string.Empty;
		string _knowledgeId = string.Empty;
		string _title = string.Empty;
		string _description = string.Empty;
		/// <summary>
		/// Numeric and date fields start from constants in DefaultValue rather than from their type
		/// defaults, so code that checks whether a value was supplied should compare with those
		/// same constants, not with zero or DateTime.MinValue.
		/// </summary>
		int _sortOrder = DefaultValue.DefaultValueForInt;
		string _groupid = string.Empty;
		string _groupname = string.Empty;
		string _code = string.Empty;
		string _badge = string.Empty;
		string _liststyle = string.Empty;
		string _viewimgurl = string.Empty;
		string _keywords = string.Empty;
		string _author = string.Empty;
		string _tags = string.Empty;
		string _tags_id = string.Empty;
		string _tags_pid = string.Empty;
		DateTime _publistime = DefaultValue.DefaultValueForNullDate;
		string _issueNo = string.Empty;
		/// <summary>
		/// Both counters are decimal, so code that copies them into an int must deal with
		/// fractional parts and with values beyond the int range itself.
		/// </summary>
		decimal _wordCount = DefaultValue.DefaultValueForDecimal;
		decimal _readCount = DefaultValue.DefaultValueForDecimal;
		int _itemNumber = DefaultValue.DefaultValueForInt;
		bool _isOriginal = false;
		string _yc_author = string.Empty;
		bool _isDisabled = false;
		string _orgId = string.Empty;
		string _remark = string.Empty;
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
		[DataMember]
		public string KnowledgeId
		{
			get
			{
				return _knowledgeId;
			}

			set
			{
				_knowledgeId = value;
			}
		}
		/// <summary>
		/// Data member names follow the property names exactly, including the lower-case ones such
		/// as title and description, so renaming a property to change its casing changes the
		/// serialized name and breaks peers that still use the old one.
		/// </summary>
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
		public string description
		{
			get
			{
				return _description;
			}

			set
			{
				_description = value;
			}
		}
		[DataMember]
		public int SortOrder
		{
			get
			{
				return _sortOrder;
			}

			set
			{
				_sortOrder = value;
			}
		}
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
		public string code
		{
			get
			{
				return _code;
			}

			set
			{
				_code = value;
			}
		}
		[DataMember]
		public string badge
		{
			get
			{
				return _badge;
			}

			set
			{
				_badge = value;
			}
		}
		[DataMember]
		public string liststyle
		{
			get
			{
				return _liststyle;
			}

			set
			{
				_liststyle = value;
			}
		}
		[DataMember]
		public string viewimgurl
		{
			get
			{
				return _viewimgurl;
			}

			set
			{
				_viewimgurl = value;
			}
		}
		[DataMember]
		public string keywords
		{
			get
			{
				return _keywords;
			}

			set
			{
				_keywords = value;
			}
		}
		[DataMember]
		public string author
		{
			get
			{
				return _author;
			}

			set
			{
				_author = value;
			}
		}
		[DataMember]
		public string tags
		{
			get
			{
				return _tags;
			}

			set
			{
				_tags = value;
			}
		}
		/// <summary>
		/// The three tag properties are separate strings and nothing here keeps them linked, so
		/// code that edits one must update the others itself.
		/// </summary>
		[DataMember]
		public string tags_id
		{
			get
			{
				return _tags_id;
			}

			set
			{
				_tags_id = value;
			}
		}
		[DataMember]
		public string tags_pid
		{
			get
			{
				return _tags_pid;
			}

			set
			{
				_tags_pid = value;
			}
		}
		[DataMember]
		public DateTime publistime
		{
			get
			{
				return _publistime;
			}

			set
			{
				_publistime = value;
			}
		}
		[DataMember]
		public string IssueNo
		{
			get
			{
				return _issueNo;
			}

			set
			{
				_issueNo = value;
			}
		}
		[DataMember]
		public decimal WordCount
		{
			get
			{
				return _wordCount;
			}

			set
			{
				_wordCount = value;
			}
		}
		[DataMember]
		public decimal ReadCount
		{
			get
			{
				return _readCount;
			}

			set
			{
				_readCount = value;
			}
		}
		[DataMember]
		public int ItemNumber
		{
			get
			{
				return _itemNumber;
			}

			set
			{
				_itemNumber = value;
			}
		}
		[DataMember]
		public bool IsOriginal
		{
			get
			{
				return _isOriginal;
			}

			set
			{
				_isOriginal = value;
			}
		}
		[DataMember]
		public string yc_author
		{
			get
			{
				return _yc_author;
			}

			set
			{
				_yc_author = value;
			}
		}
		[DataMember]
		public bool IsDisabled
		{
			get
			{
				return _isDisabled;
			}

			set
			{
				_isDisabled = value;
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
		/// <summary>
		/// Status is a byte, so any value stored here must lie between 0 and 255; narrowing a wider
		/// integer into it wraps in an unchecked context and throws in a checked one.
		/// </summary>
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
