/*
 * Holds one adjustment record as a mutable data contract for DataContractSerializer. Each private
 * field starts as an empty string, false, or a sentinel from DefaultValue. A [DataMember] property
 * reads or writes each field directly, with no checks. No method ties fields together, so a flag
 * such as IsApproved, its date and its reason are set independently, in any order. The serializer
 * creates instances without running constructors or field initializers, so members missing from
 * incoming data come back as null, zero, false or DateTime.MinValue rather than these defaults.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
	public class CadreAdjustmentRecord
	{
		/// <summary>
		/// Field initializers run only for objects built with new; deserialized objects skip this
		/// constructor and the initializers below.
		/// </summary>
		public CadreAdjustmentRecord()
		{
		}
		
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _gsdwid = string.Empty;
		/// <summary>
		/// _nf starts from DefaultValue.DefaultValueForInt, so code can tell that Year was never
		/// set only by comparing it with that same value.
		/// </summary>
		private int _nf = DefaultValue.DefaultValueForInt;
		private string _bh = string.Empty;
		private string _gwezaid = string.Empty;
		private string _etid = string.Empty;
		private string _hkdz_dqid = string.Empty;
		private string _hkdz_dqfhmc = string.Empty;
		private string _hkdz_mx = string.Empty;
		private string _jtzz_dqid = string.Empty;
		private string _jtzz_dqfhmc = string.Empty;
		private string _jtzz_mx = string.Empty;
		private string _glys = string.Empty;
		private string _zhg = string.Empty;
		private bool _ja = false;
		/// <summary>
		/// DateTime cannot be null, so the null-date sentinel from DefaultValue marks an unset
		/// date, and "no date" checks must compare against it rather than against null.
		/// </summary>
		private DateTime _jarq = DefaultValue.DefaultValueForNullDate;
		private string _jayy = string.Empty;
		private bool _zc = false;
		private DateTime _zcrq = DefaultValue.DefaultValueForNullDate;
		private string _zcyy = string.Empty;
		private string _hklb = string.Empty;
		private bool _yey = false;
		private string _yeyid = string.Empty;
		private string _yeymc = string.Empty;
		private DateTime _rysj = DefaultValue.DefaultValueForNullDate;
		private bool _sd = false;
		private DateTime _sdsj = DefaultValue.DefaultValueForNullDate;
		private string _sdczyxm = string.Empty;
		/// <summary>
		/// Byte fields hold 0 to 255; an int cast into one in unchecked code wraps, so (byte)260
		/// becomes 4, while a checked cast throws OverflowException.
		/// </summary>
		private byte _sdczyjb = DefaultValue.DefaultValueForByte;
		private bool _js = false;
		private DateTime _jssj = DefaultValue.DefaultValueForNullDate;
		private string _jsczyxm = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _dwid = string.Empty;
		private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
		private string _scczyxm = string.Empty;

		/// <summary>
		/// No Name argument is given, so the serialized member name is the property name, and
		/// renaming UserId or any sibling property changes the contract for every peer.
		/// </summary>
		[DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}

		[DataMember]
		public string IncidentId
		{
			get { return _sjid; }
			set { _sjid = value; }
		}

		[DataMember]
		public string ManagingUnitId
		{
			get { return _gsdwid; }
			set { _gsdwid = value; }
		}

		[DataMember]
		public int Year
		{
			get { return _nf; }
			set { _nf = value; }
		}

		[DataMember]
		public string Number
		{
			get { return _bh; }
			set { _bh = value; }
		}

		[DataMember]
		public string CadreFileId
		{
			get { return _gwezaid; }
			set { _gwezaid = value; }
		}

		[DataMember]
		public string CaseId
		{
			get { return _etid; }
			set { _etid = value; }
		}

		[DataMember]
		public string RegisteredAreaId
		{
			get { return _hkdz_dqid; }
			set { _hkdz_dqid = value; }
		}

		[DataMember]
		public string RegisteredAreaName
		{
			get { return _hkdz_dqfhmc; }
			set { _hkdz_dqfhmc = value; }
		}

		[DataMember]
		public string RegisteredAddress
		{
			get { return _hkdz_mx; }
			set { _hkdz_mx = value; }
		}

		[DataMember]
		public string ResidenceAreaId
		{
			get { return _jtzz_dqid; }
			set { _jtzz_dqid = value; }
		}

		[DataMember]
		public string ResidenceAreaName
		{
			get { return _jtzz_dqfhmc; }
			set { _jtzz_dqfhmc = value; }
		}

		[DataMember]
		public string ResidenceAddress
		{
			get { return _jtzz_mx; }
			set { _jtzz_mx = value; }
		}

		[DataMember]
		public string ManagerName
		{
			get { return _glys; }
			set { _glys = value; }
		}

		[DataMember]
		public string ResponsibleOfficer
		{
			get { return _zhg; }
			set { _zhg = value; }
		}

		/// <summary>
		/// IsApproved, ApprovalDate and ApprovalReason are stored separately; setting the flag
		/// leaves the date at its sentinel until a caller assigns it.
		/// </summary>
		[DataMember]
		public bool IsApproved
		{
			get { return _ja; }
			set { _ja = value; }
		}

		[DataMember]
		public DateTime ApprovalDate
		{
			get { return _jarq; }
			set { _jarq = value; }
		}

		[DataMember]
		public string ApprovalReason
		{
			get { return _jayy; }
			set { _jayy = value; }
		}

		[DataMember]
		public bool IsRegistered
		{
			get { return _zc; }
			set { _zc = value; }
		}

		[DataMember]
		public DateTime RegistrationDate
		{
			get { return _zcrq; }
			set { _zcrq = value; }
		}

		[DataMember]
		public string RegistrationReason
		{
			get { return _zcyy; }
			set { _zcyy = value; }
		}

		[DataMember]
		public string RegistrationType
		{
			get { return _hklb; }
			set { _hklb = value; }
		}

		[DataMember]
		public bool IsConcluded
		{
			get { return _yey; }
			set { _yey = value; }
		}

		[DataMember]
		public string ConclusionId
		{
			get { return _yeyid; }
			set { _yeyid = value; }
		}

		[DataMember]
		public string ConclusionName
		{
			get { return _yeymc; }
			set { _yeymc = value; }
		}

		[DataMember]
		public DateTime EnrollmentTime
		{
			get { return _rysj; }
			set { _rysj = value; }
		}

		[DataMember]
		public bool IsSealed
		{
			get { return _sd; }
			set { _sd = value; }
		}

		[DataMember]
		public DateTime SealTime
		{
			get { return _sdsj; }
			set { _sdsj = value; }
		}

		[DataMember]
		public string SealedByName
		{
			get { return _sdczyxm; }
			set { _sdczyxm = value; }
		}

		[DataMember]
		public byte SealedByLevel
		{
			get { return _sdczyjb; }
			set { _sdczyjb = value; }
		}

		[DataMember]
		public bool IsClosed
		{
			get { return _js; }
			set { _js = value; }
		}

		[DataMember]
		public DateTime ClosedTime
		{
			get { return _jssj; }
			set { _jssj = value; }
		}

		[DataMember]
		public string ClosedByName
		{
			get { return _jsczyxm; }
			set { _jsczyxm = value; }
		}

		/// <summary>
		/// Status is a raw byte with no range check; any value from 0 to 255 is accepted and
		/// serialized as is.
		/// </summary>
		[DataMember]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}

		[DataMember]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}

		/// <summary>
		/// Setting DeletedDate does not change Status or any other member; callers must update
		/// related fields themselves.
		/// </summary>
		[DataMember]
		public DateTime DeletedDate
		{
			get { return _scrq; }
			set { _scrq = value; }
		}

		/// <summary>
		/// Like every property here, DeletedByName accepts null, which replaces the empty-string
		/// default and is written out as a nil element.
		/// </summary>
		[DataMember]
		public string DeletedByName
		{
			get { return _scczyxm; }
			set { _scczyxm = value; }
		}
	}
}
