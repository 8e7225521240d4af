/*
 * Holds one log record with the log header shared by CommonPhraseLog and SystemMenuLog, followed
 * by menu columns. Besides the columns in SystemMenuLog, it adds SortOrder, UsableState and
 * UnitId, and it has no DepartmentId. Every property is a plain get/set over one private field,
 * and the [DataMember] attributes make the property names the serialized member names. Defaults
 * come from field initializers, so they hold only for objects created with the constructor, not
 * for ones produced by DataContractSerializer.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using System.Xml.Serialization;
using eroStandComm;
using eroStandComm.Json;
using Database;
using dbAccess;

namespace Database
{
	/// <summary>
	/// Opt-in contract: only [DataMember] properties travel, ordered alphabetically by name. A name
	/// that matches one in SystemMenuLog (for example MenuId or StateCode) therefore carries the
	/// same member name in both contracts.
	/// </summary>
	[DataContract]
	public class rz_dm_xtgl_cd_extend
	{
		private string _rzid = string.Empty;
		private string _czyid = string.Empty;
		private string _czyxm = string.Empty;
		private DateTime _rq = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _rzbz = string.Empty;
		private string _yhid = string.Empty;
		/// <summary>
		/// _cdid (MenuId), _cdid_f and _isParent are independent values. Setting one does not
		/// update the others.
		/// </summary>
		private string _cdid = string.Empty;
		private string _cdid_f = string.Empty;
		private bool _isParent = false;
		private string _dm = string.Empty;
		private string _jc = string.Empty;
		private string _qc = string.Empty;
		private string _address = string.Empty;
		private string _icon = string.Empty;
		private string _dxdm = string.Empty;
		private string _czfs = string.Empty;
		private string _url = string.Empty;
		/// <summary>
		/// _xh (SortOrder) and _mkid (ModuleId) start at DefaultValue.DefaultValueForInt on
		/// construction but at 0 after deserializing input that lacks them. For example, a record
		/// read from data without ModuleId does not hold the same value as a freshly constructed
		/// one.
		/// </summary>
		private int _xh = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// _syzt backs UsableState, a bool kept apart from the byte StateCode in _zt. Neither
		/// setter touches the other.
		/// </summary>
		private bool _syzt = false;
		private int _mkid = DefaultValue.DefaultValueForInt;
		private string _yycx = string.Empty;
		/// <summary>
		/// _dwid backs UnitId, which SystemMenuLog lacks. Mapping a SystemMenuLog into this type
		/// leaves it empty unless set explicitly.
		/// </summary>
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public rz_dm_xtgl_cd_extend()
		{
		}

		[DataMember]
		public string LogId
		{
			get { return _rzid;}
			set { _rzid = value;}
		}

		[DataMember]
		public string OperatorId
		{
			get { return _czyid;}
			set { _czyid = value;}
		}

		[DataMember]
		public string OperatorName
		{
			get { return _czyxm;}
			set { _czyxm = value;}
		}

		[DataMember]
		public DateTime LogDate
		{
			get { return _rq;}
			set { _rq = value;}
		}

		[DataMember]
		public string status
		{
			get { return _status;}
			set { _status = value;}
		}

		[DataMember]
		public string LogRemark
		{
			get { return _rzbz;}
			set { _rzbz = value;}
		}

		[DataMember]
		public string UserKey
		{
			get { return _yhid;}
			set { _yhid = value;}
		}

		[DataMember]
		public string MenuId
		{
			get { return _cdid;}
			set { _cdid = value;}
		}

		[DataMember]
		public string cdid_f
		{
			get { return _cdid_f;}
			set { _cdid_f = value;}
		}

		[DataMember]
		public bool isParent
		{
			get { return _isParent;}
			set { _isParent = value;}
		}

		[DataMember]
		public string Code
		{
			get { return _dm;}
			set { _dm = value;}
		}

		[DataMember]
		public string ShortName
		{
			get { return _jc;}
			set { _jc = value;}
		}

		[DataMember]
		public string FullName
		{
			get { return _qc;}
			set { _qc = value;}
		}

		[DataMember]
		public string address
		{
			get { return _address;}
			set { _address = value;}
		}

		[DataMember]
		public string icon
		{
			get { return _icon;}
			set { _icon = value;}
		}

		[DataMember]
		public string ObjectCode
		{
			get { return _dxdm;}
			set { _dxdm = value;}
		}

		[DataMember]
		public string OperationType
		{
			get { return _czfs;}
			set { _czfs = value;}
		}

		[DataMember]
		public string url
		{
			get { return _url;}
			set { _url = value;}
		}

		[DataMember]
		public int SortOrder
		{
			get { return _xh;}
			set { _xh = value;}
		}

		/// <summary>
		/// Defaults to false, so a record whose flag is never set reads as not usable.
		/// </summary>
		[DataMember]
		public bool UsableState
		{
			get { return _syzt;}
			set { _syzt = value;}
		}

		[DataMember]
		public int ModuleId
		{
			get { return _mkid;}
			set { _mkid = value;}
		}

		[DataMember]
		public string AppQuery
		{
			get { return _yycx;}
			set { _yycx = value;}
		}

		[DataMember]
		public string UnitId
		{
			get { return _dwid;}
			set { _dwid = value;}
		}

		[DataMember]
		public byte StateCode
		{
			get { return _zt;}
			set { _zt = value;}
		}

		/// <summary>
		/// Only its own setter changes this value. It starts at
		/// DefaultValue.DefaultValueForNullDate.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
