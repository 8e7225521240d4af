/*
 * Holds one service item as a data contract. It has identifier strings exposed as UserId,
 * IncidentId and CaseId, service time and unit, code, name and a decimal point value, plus
 * deletion details, upload and void flags. Each [DataMember] property passes straight through to a
 * field initialized to an empty string, false, or a DefaultValue sentinel, with no validation or
 * derived values. DataContractSerializer does not run those initializers, so members missing from
 * incoming data come back as null, zero, false or DateTime.MinValue.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
	public class ServiceItemRecord
	{
		public ServiceItemRecord()
		{
		}
		
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _etid = string.Empty;
		private string _fwlb = string.Empty;
		private DateTime _fwsj = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// _nl is a byte paired with the _nldw string. Number and unit are set separately, nothing
		/// checks that AgeUnit is filled when Age is, and no conversion between units happens here.
		/// </summary>
		private byte _nl = DefaultValue.DefaultValueForByte;
		private string _nldw = string.Empty;
		private string _fwdwid = string.Empty;
		private string _fwdwmc = string.Empty;
		private string _sjb = string.Empty;
		private string _sjbid = string.Empty;
		private string _xmid = string.Empty;
		private string _sdmc = string.Empty;
		private string _sd = string.Empty;
		/// <summary>
		/// SequenceNo is a byte, so positions past 255 cannot be stored; in unchecked code
		/// (byte)256 wraps to 0.
		/// </summary>
		private byte _xh = DefaultValue.DefaultValueForByte;
		private string _dm = string.Empty;
		private bool _bfxm = false;
		private string _mc = string.Empty;
		/// <summary>
		/// Points is a decimal, so a value like 0.1 is held exactly rather than approximated as
		/// with double. It starts from DefaultValue.DefaultValueForDecimal.
		/// </summary>
		private decimal _jf = DefaultValue.DefaultValueForDecimal;
		private string _dwid = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// _bbh holds a DateTime although it is exposed as VersionNumber. Nothing here changes it
		/// when other members change, so any versioning must set it explicitly.
		/// </summary>
		private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private string _cjczyxm = string.Empty;
		private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
		private string _scyy = string.Empty;
		private string _scczyid = string.Empty;
		private string _scczyxm = string.Empty;
		private string _jqid = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private bool _tb_ysc = false;
		private bool _zfxm = false;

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
		public string CaseId
		{
			get { return _etid; }
			set { _etid = value; }
		}

		[DataMember]
		public string ServiceCategory
		{
			get { return _fwlb; }
			set { _fwlb = value; }
		}

		[DataMember]
		public DateTime ServiceTime
		{
			get { return _fwsj; }
			set { _fwsj = value; }
		}

		[DataMember]
		public byte Age
		{
			get { return _nl; }
			set { _nl = value; }
		}

		[DataMember]
		public string AgeUnit
		{
			get { return _nldw; }
			set { _nldw = value; }
		}

		[DataMember]
		public string ServiceUnitId
		{
			get { return _fwdwid; }
			set { _fwdwid = value; }
		}

		[DataMember]
		public string ServiceUnitName
		{
			get { return _fwdwmc; }
			set { _fwdwmc = value; }
		}

		[DataMember]
		public string IncidentBook
		{
			get { return _sjb; }
			set { _sjb = value; }
		}

		[DataMember]
		public string IncidentBookId
		{
			get { return _sjbid; }
			set { _sjbid = value; }
		}

		[DataMember]
		public string ItemId
		{
			get { return _xmid; }
			set { _xmid = value; }
		}

		[DataMember]
		public string LocationName
		{
			get { return _sdmc; }
			set { _sdmc = value; }
		}

		[DataMember]
		public string Location
		{
			get { return _sd; }
			set { _sd = value; }
		}

		[DataMember]
		public byte SequenceNo
		{
			get { return _xh; }
			set { _xh = value; }
		}

		[DataMember]
		public string Code
		{
			get { return _dm; }
			set { _dm = value; }
		}

		[DataMember]
		public bool IsPartial
		{
			get { return _bfxm; }
			set { _bfxm = value; }
		}

		[DataMember]
		public string Name
		{
			get { return _mc; }
			set { _mc = value; }
		}

		[DataMember]
		public decimal Points
		{
			get { return _jf; }
			set { _jf = value; }
		}

		[DataMember]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}

		[DataMember]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}

		[DataMember]
		public DateTime VersionNumber
		{
			get { return _bbh; }
			set { _bbh = value; }
		}

		[DataMember]
		public DateTime CreatedDate
		{
			get { return _cjrq; }
			set { _cjrq = value; }
		}

		[DataMember]
		public string CreatedByName
		{
			get { return _cjczyxm; }
			set { _cjczyxm = value; }
		}

		/// <summary>
		/// DeletedDate, DeleteReason, DeletedById and DeletedByName are independent; setting them
		/// does not alter Status or IsVoided.
		/// </summary>
		[DataMember]
		public DateTime DeletedDate
		{
			get { return _scrq; }
			set { _scrq = value; }
		}

		[DataMember]
		public string DeleteReason
		{
			get { return _scyy; }
			set { _scyy = value; }
		}

		[DataMember]
		public string DeletedById
		{
			get { return _scczyid; }
			set { _scczyid = value; }
		}

		[DataMember]
		public string DeletedByName
		{
			get { return _scczyxm; }
			set { _scczyxm = value; }
		}

		[DataMember]
		public string AlarmId
		{
			get { return _jqid; }
			set { _jqid = value; }
		}

		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

		/// <summary>
		/// IsUploaded and IsVoided are plain flags with no tie to Status or DeletedDate; setting
		/// one changes nothing else.
		/// </summary>
		[DataMember]
		public bool IsUploaded
		{
			get { return _tb_ysc; }
			set { _tb_ysc = value; }
		}

		[DataMember]
		public bool IsVoided
		{
			get { return _zfxm; }
			set { _zfxm = value; }
		}
	}
}
