/*
 * Holds one submitted personal profile waiting for review. It carries identity and contact fields,
 * a residence address split into four strings, image and file references, and a review block:
 * examine, examinetime, examinedoc, examinedocid, examinestatus and examineresult. UnitId,
 * StateCode and last_modified follow. Each property is a plain get/set over one field, serialized
 * under the property name through [DataMember]. The class runs no logic, so whatever fills it must
 * keep the review fields consistent with one another.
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
	/// Only [DataMember] properties are written, ordered alphabetically by name. The camelCase
	/// names such as cardType and guardianPhone are the exact wire names.
	/// </summary>
	[DataContract]
	public class sj_wx_userExamine
	{
		private string _yhid = string.Empty;
		private string _userid = string.Empty;
		private string _sjid = string.Empty;
		private string _name = string.Empty;
		private string _sex = string.Empty;
		private string _nationality = string.Empty;
		private string _nation = string.Empty;
		/// <summary>
		/// birthdate starts at DefaultValue.DefaultValueForNullDate on construction, but at
		/// default(DateTime) when deserialized from input without it. Code that checks for an unset
		/// date has to treat both values as unset.
		/// </summary>
		private DateTime _birthdate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// cardType and cardNumber are free strings. Nothing here checks that the number fits the
		/// type.
		/// </summary>
		private string _cardType = string.Empty;
		private string _cardNumber = string.Empty;
		private string _phone = string.Empty;
		/// <summary>
		/// The residence address is four separate strings: the area name (_hkdz_dqfhmc), two ids
		/// and a detail text. Nothing derives the name from the ids, so they can disagree.
		/// </summary>
		private string _hkdz_dqfhmc = string.Empty;
		private string _hkdz_arrdqid = string.Empty;
		private string _hkdz_dqid = string.Empty;
		private string _hkdz_mx = string.Empty;
		private string _education = string.Empty;
		private string _occupation = string.Empty;
		private string _guardianName = string.Empty;
		private string _guardianPhone = string.Empty;
		/// <summary>
		/// headimg and fileurl are stored as plain strings, with no format or existence check.
		/// </summary>
		private string _headimg = string.Empty;
		private string _fileurl = string.Empty;
		/// <summary>
		/// createtime is not stamped by the constructor. It holds the null-date marker until a
		/// caller sets it.
		/// </summary>
		private DateTime _createtime = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// examine is a bool, while examinestatus and examineresult are free strings. The setters
		/// do not keep them in step, so a record can have examine true while its status is still
		/// empty.
		/// </summary>
		private bool _examine = false;
		/// <summary>
		/// examinetime keeps DefaultValue.DefaultValueForNullDate until set, including when examine
		/// is switched to true.
		/// </summary>
		private DateTime _examinetime = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// examinedoc and examinedocid are a name and an id stored separately. Setting one leaves
		/// the other unchanged.
		/// </summary>
		private string _examinedoc = string.Empty;
		private string _examinedocid = string.Empty;
		private string _examinestatus = string.Empty;
		private string _examineresult = string.Empty;
		/// <summary>
		/// _dwid backs UnitId and _zt backs StateCode. StateCode is a byte status kept apart from
		/// the review fields above.
		/// </summary>
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public sj_wx_userExamine()
		{
		}

		[DataMember]
		public string UserKey
		{
			get { return _yhid;}
			set { _yhid = value;}
		}

		[DataMember]
		public string userid
		{
			get { return _userid;}
			set { _userid = value;}
		}

		[DataMember]
		public string ProfileId
		{
			get { return _sjid;}
			set { _sjid = value;}
		}

		[DataMember]
		public string name
		{
			get { return _name;}
			set { _name = value;}
		}

		[DataMember]
		public string sex
		{
			get { return _sex;}
			set { _sex = value;}
		}

		[DataMember]
		public string nationality
		{
			get { return _nationality;}
			set { _nationality = value;}
		}

		[DataMember]
		public string nation
		{
			get { return _nation;}
			set { _nation = value;}
		}

		[DataMember]
		public DateTime birthdate
		{
			get { return _birthdate;}
			set { _birthdate = value;}
		}

		[DataMember]
		public string cardType
		{
			get { return _cardType;}
			set { _cardType = value;}
		}

		[DataMember]
		public string cardNumber
		{
			get { return _cardNumber;}
			set { _cardNumber = value;}
		}

		[DataMember]
		public string phone
		{
			get { return _phone;}
			set { _phone = value;}
		}

		[DataMember]
		public string ResidenceAreaName
		{
			get { return _hkdz_dqfhmc;}
			set { _hkdz_dqfhmc = value;}
		}

		[DataMember]
		public string ResidenceDistrictId
		{
			get { return _hkdz_arrdqid;}
			set { _hkdz_arrdqid = value;}
		}

		[DataMember]
		public string ResidenceRegionId
		{
			get { return _hkdz_dqid;}
			set { _hkdz_dqid = value;}
		}

		[DataMember]
		public string ResidenceDetail
		{
			get { return _hkdz_mx;}
			set { _hkdz_mx = value;}
		}

		[DataMember]
		public string education
		{
			get { return _education;}
			set { _education = value;}
		}

		[DataMember]
		public string occupation
		{
			get { return _occupation;}
			set { _occupation = value;}
		}

		[DataMember]
		public string guardianName
		{
			get { return _guardianName;}
			set { _guardianName = value;}
		}

		[DataMember]
		public string guardianPhone
		{
			get { return _guardianPhone;}
			set { _guardianPhone = value;}
		}

		[DataMember]
		public string headimg
		{
			get { return _headimg;}
			set { _headimg = value;}
		}

		[DataMember]
		public string fileurl
		{
			get { return _fileurl;}
			set { _fileurl = value;}
		}

		[DataMember]
		public DateTime createtime
		{
			get { return _createtime;}
			set { _createtime = value;}
		}

		[DataMember]
		public bool examine
		{
			get { return _examine;}
			set { _examine = value;}
		}

		[DataMember]
		public DateTime examinetime
		{
			get { return _examinetime;}
			set { _examinetime = value;}
		}

		[DataMember]
		public string examinedoc
		{
			get { return _examinedoc;}
			set { _examinedoc = value;}
		}

		[DataMember]
		public string examinedocid
		{
			get { return _examinedocid;}
			set { _examinedocid = value;}
		}

		[DataMember]
		public string examinestatus
		{
			get { return _examinestatus;}
			set { _examinestatus = value;}
		}

		[DataMember]
		public string examineresult
		{
			get { return _examineresult;}
			set { _examineresult = value;}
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
		/// last_modified changes only through this setter. Editing the review fields does not
		/// update it.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}
	}
}
