/*
 * Holds one tag type record with id, ParentId, name, code and ordering as a data contract;
 * properties are plain accessors over private fields.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContract]
	public class dm_zsk_tagtype
	{
		string _userId = string.Empty;
		string _id = string.Empty;
		string _parentId = string.Empty;
		string _name = string.Empty;
		string _code = string.Empty;
		int _sortOrder = DefaultValue.DefaultValueForInt;
		bool _isLeaf = false;
		bool _isDisabled = false;
		string _remark = string.Empty;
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
		public string id
		{
			get
			{
				return _id;
			}

			set
			{
				_id = value;
			}
		}
		/// <summary>
		/// ParentId is a plain string the class never checks, so code that builds a tree from these
		/// records must handle a ParentId that matches no id or that equals the record's own id.
		/// </summary>
		[DataMember]
		public string ParentId
		{
			get
			{
				return _parentId;
			}

			set
			{
				_parentId = value;
			}
		}
		[DataMember]
		public string Name
		{
			get
			{
				return _name;
			}

			set
			{
				_name = value;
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
		/// <summary>
		/// isLeaf is a stored flag, not derived from whether other records point here through
		/// ParentId, so callers must update it when children are added or removed.
		/// </summary>
		[DataMember]
		public bool isLeaf
		{
			get
			{
				return _isLeaf;
			}

			set
			{
				_isLeaf = value;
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
