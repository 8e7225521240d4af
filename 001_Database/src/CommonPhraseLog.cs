/*
 * Holds one log record for a template entry as a plain data-contract object. Each private field
 * gets a default when the object is constructed, and each public property reads or writes exactly
 * one field with no checks. Because the [DataMember] properties, not the fields, form the
 * serialized shape, the property names are the wire names, and renaming one changes the contract.
 * The first seven members (LogId through UserKey) match the log header in SystemMenuLog and
 * rz_dm_xtgl_cd_extend.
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
	/// Serialization is opt-in: only [DataMember] properties are written. With no Order given,
	/// DataContractSerializer emits them in alphabetical order, so moving a property in the file
	/// does not change the output.
	/// </summary>
	[DataContract]
	public class CommonPhraseLog
	{
		/// <summary>
		/// Strings start as string.Empty only on objects built through the constructor.
		/// DataContractSerializer deserialization skips field initializers, so a member missing
		/// from the input is left null.
		/// </summary>
		private string _rzid = string.Empty;
		private string _czyid = string.Empty;
		private string _czyxm = string.Empty;
		/// <summary>
		/// On a constructed record, an unset date equals DefaultValue.DefaultValueForNullDate. A
		/// deserialized record that lacks the member holds default(DateTime) instead.
		/// </summary>
		private DateTime _rq = DefaultValue.DefaultValueForNullDate;
		private string _status = string.Empty;
		private string _rzbz = string.Empty;
		private string _yhid = string.Empty;
		private string _mbid = string.Empty;
		private string _mbmc = string.Empty;
		private string _ywsx = string.Empty;
		/// <summary>
		/// _xh backs SortOrder and _zt backs StateCode. Both start from the shared DefaultValue
		/// constants rather than literals.
		/// </summary>
		private int _xh = DefaultValue.DefaultValueForInt;
		private string _bzsm = string.Empty;
		/// <summary>
		/// _ty backs IsDisabled and starts false, so a new record reads as enabled until set.
		/// </summary>
		private bool _ty = false;
		private string _cjys = string.Empty;
		private string _cjksmc = string.Empty;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public CommonPhraseLog()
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

		/// <summary>
		/// The lowercase name is the serialized member name. It is distinct from StateCode, which
		/// carries the byte in _zt.
		/// </summary>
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
		public string TemplateId
		{
			get { return _mbid;}
			set { _mbid = value;}
		}

		[DataMember]
		public string TemplateName
		{
			get { return _mbmc;}
			set { _mbmc = value;}
		}

		[DataMember]
		public string BusinessScope
		{
			get { return _ywsx;}
			set { _ywsx = value;}
		}

		[DataMember]
		public int SortOrder
		{
			get { return _xh;}
			set { _xh = value;}
		}

		[DataMember]
		public string Remark
		{
			get { return _bzsm;}
			set { _bzsm = value;}
		}

		[DataMember]
		public bool IsDisabled
		{
			get { return _ty;}
			set { _ty = value;}
		}

		[DataMember]
		public string CreatorStaff
		{
			get { return _cjys;}
			set { _cjys = value;}
		}

		[DataMember]
		public string CreatorDepartmentName
		{
			get { return _cjksmc;}
			set { _cjksmc = value;}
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

		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
