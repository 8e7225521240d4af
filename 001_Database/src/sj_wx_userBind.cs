/*
 * Holds one binding record that links a user key, userid and ProfileId to up to three card numbers
 * (emcard, visitcard, healthcard), along with hospital ids and names, a patient id, the bind time
 * and a defaultcard flag. Each card number has its own bool state field. All members are plain
 * get/set properties serialized under their property names through [DataMember], with no
 * validation or cross-checks.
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
	[DataContract]
	public class sj_wx_userBind
	{
		private string _yhid = string.Empty;
		private string _userid = string.Empty;
		private string _sjid = string.Empty;
		/// <summary>
		/// Each card string has a separate state bool. Setting a card number does not set its flag,
		/// so a record can hold a number while its flag is still false, or the reverse.
		/// </summary>
		private bool _emcardstate = false;
		private string _emcard = string.Empty;
		private bool _visitcardstate = false;
		private string _visitcard = string.Empty;
		private bool _healthcardstate = false;
		private string _healthcard = string.Empty;
		/// <summary>
		/// hospitalId and hospitalName are stored separately. The class does not derive the name
		/// from the id.
		/// </summary>
		private string _hospitalId = string.Empty;
		private string _hospitalName = string.Empty;
		private string _patientid = string.Empty;
		/// <summary>
		/// bindtime starts at DefaultValue.DefaultValueForNullDate and is not filled in
		/// automatically when the cards are set.
		/// </summary>
		private DateTime _bindtime = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// defaultcard is stored per record. This class does nothing to keep it set on only one of
		/// a user's bindings.
		/// </summary>
		private bool _defaultcard = false;
		/// <summary>
		/// _zt (StateCode) is a byte separate from the three card state bools.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		public sj_wx_userBind()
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
		public bool emcardstate
		{
			get { return _emcardstate;}
			set { _emcardstate = value;}
		}

		[DataMember]
		public string emcard
		{
			get { return _emcard;}
			set { _emcard = value;}
		}

		[DataMember]
		public bool visitcardstate
		{
			get { return _visitcardstate;}
			set { _visitcardstate = value;}
		}

		[DataMember]
		public string visitcard
		{
			get { return _visitcard;}
			set { _visitcard = value;}
		}

		[DataMember]
		public bool healthcardstate
		{
			get { return _healthcardstate;}
			set { _healthcardstate = value;}
		}

		[DataMember]
		public string healthcard
		{
			get { return _healthcard;}
			set { _healthcard = value;}
		}

		[DataMember]
		public string hospitalId
		{
			get { return _hospitalId;}
			set { _hospitalId = value;}
		}

		[DataMember]
		public string hospitalName
		{
			get { return _hospitalName;}
			set { _hospitalName = value;}
		}

		[DataMember]
		public string patientid
		{
			get { return _patientid;}
			set { _patientid = value;}
		}

		[DataMember]
		public DateTime bindtime
		{
			get { return _bindtime;}
			set { _bindtime = value;}
		}

		[DataMember]
		public bool defaultcard
		{
			get { return _defaultcard;}
			set { _defaultcard = value;}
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
