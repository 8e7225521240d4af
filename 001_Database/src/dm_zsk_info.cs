/*
 * Holds one record keyed by RecordId with a KnowledgeId, a SortOrder and the infotype, pinfo and
 * info strings, as a data contract of plain get and set properties over private fields.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	[DataContract]
	public class dm_zsk_info
	{
		string _userId = string.Empty;
		string _recordId = string.Empty;
		string _knowledgeId = string.Empty;
		/// <summary>
		/// SortOrder starts from DefaultValue.DefaultValueForInt and is not checked for uniqueness,
		/// so two records with the same KnowledgeId may share a SortOrder and any tie-break is left
		/// to the reader.
		/// </summary>
		int _sortOrder = DefaultValue.DefaultValueForInt;
		string _infotype = string.Empty;
		string _pinfo = string.Empty;
		string _info = string.Empty;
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
		public string infotype
		{
			get
			{
				return _infotype;
			}

			set
			{
				_infotype = value;
			}
		}
		/// <summary>
		/// pinfo and info are independent strings; nothing here relates one to the other or limits
		/// their length.
		/// </summary>
		[DataMember]
		public string pinfo
		{
			get
			{
				return _pinfo;
			}

			set
			{
				_pinfo = value;
			}
		}
		[DataMember]
		public string info
		{
			get
			{
				return _info;
			}

			set
			{
				_info = value;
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
