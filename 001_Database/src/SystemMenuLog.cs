/*
 * Holds one log record that pairs the same log header as CommonPhraseLog (LogId through UserKey)
 * with a copy of menu columns: ids, codes, names, address, icon, url, module and department. Each
 * property gets or sets one private field without validation, and the [DataMember] attributes make
 * the property names the serialized names. rz_dm_xtgl_cd_extend carries nearly the same menu
 * columns but adds SortOrder, UsableState and UnitId and lacks DepartmentId, so copying between
 * the two must handle those members by hand.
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
	/// Only [DataMember] properties are serialized, in alphabetical order by name because no Order
	/// is set. Mixed-case names such as url, address and cdid_f are written exactly as spelled.
	/// </summary>
	[DataContract]
	public class SystemMenuLog
	{
		private string _rzid = string.Empty;
		private string _czyid = string.Empty;
		private string _czyxm = string.Empty;
		private DateTime _rq = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _rzbz = string.Empty;
		private string _yhid = string.Empty;
		/// <summary>
		/// _cdid backs MenuId and _cdid_f backs cdid_f. The class keeps no link between them or
		/// with isParent, so whoever fills the record decides whether they agree.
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
		/// <summary>
		/// _zt (StateCode) and _mkid (ModuleId) start from the DefaultValue constants, while _ksid
		/// (DepartmentId) starts as an empty string.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _url = string.Empty;
		private int _mkid = DefaultValue.DefaultValueForInt;
		private string _yycx = string.Empty;
		private string _ksid = string.Empty;
		/// <summary>
		/// last_modified is set only through its setter. No other setter stamps it, so changing a
		/// property leaves it untouched.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public SystemMenuLog()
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

		/// <summary>
		/// The property name equals the field name without its underscore, so the wire name is
		/// cdid_f.
		/// </summary>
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
		public byte StateCode
		{
			get { return _zt;}
			set { _zt = value;}
		}

		[DataMember]
		public string url
		{
			get { return _url;}
			set { _url = value;}
		}

		/// <summary>
		/// ModuleId is an int, unlike the string ids around it. Input that omits it deserializes as
		/// 0, whereas a constructed object holds DefaultValue.DefaultValueForInt.
		/// </summary>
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
		public string DepartmentId
		{
			get { return _ksid;}
			set { _ksid = value;}
		}

		/// <summary>
		/// On a constructed object this starts at DefaultValue.DefaultValueForNullDate, the same
		/// marker as LogDate.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
