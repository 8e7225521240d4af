/*
 * Holds one rejected newborn screening entry as a serializable record. It carries registration and
 * entity identifiers, the child's name, gender, birth date, screening result text and code, and
 * body weight. It also records the program, who reported the entry and from which unit, the
 * rejection reason and handling method, who registered it, and a status byte. It has only
 * field-backed properties and no logic. Properties that share names with sj_xsesc_cxk, such as
 * PersonName, ScreeningResult and ReportUnitId, are not linked to that class in any way, so
 * callers must copy them across.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database	
{
	[DataContract]
	public class NewbornScreeningRejection	
	{
		public NewbornScreeningRejection ()
		{
		}
		
		private string _yhid = string.Empty;
		[DataMember]
		public string UserId
		{
		  get { return _yhid; }
		  set { _yhid = value; }
		}

		private string _djid = string.Empty;
		[DataMember]
		public string RegistrationId
		{
		  get { return _djid; }
		  set { _djid = value; }
		}

		private string _etid = string.Empty;
		[DataMember]
		public string EntityId
		{
		  get { return _etid; }
		  set { _etid = value; }
		}

		private string _xm = string.Empty;
		[DataMember]
		public string PersonName
		{
		  get { return _xm; }
		  set { _xm = value; }
		}

		private string _xb = string.Empty;
		[DataMember]
		public string Gender
		{
		  get { return _xb; }
		  set { _xb = value; }
		}

		private DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime BirthDate
		{
		  get { return _csrq; }
		  set { _csrq = value; }
		}

		/// <summary>
		/// ScreeningResult holds a string and ScreeningResultCode holds an int for what is named as
		/// the same result. Neither is derived from the other, so updating one leaves the other
		/// stale.
		/// </summary>
		private string _csyz = string.Empty;
		[DataMember]
		public string ScreeningResult
		{
		  get { return _csyz; }
		  set { _csyz = value; }
		}

		private int _csyz2 = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int ScreeningResultCode
		{
		  get { return _csyz2; }
		  set { _csyz2 = value; }
		}

		/// <summary>
		/// BodyWeight is a decimal, and this class enforces no unit or range on it.
		/// </summary>
		private decimal _cstz = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal BodyWeight
		{
		  get { return _cstz; }
		  set { _cstz = value; }
		}

		private string _xkid = string.Empty;
		[DataMember]
		public string ProgramId
		{
		  get { return _xkid; }
		  set { _xkid = value; }
		}

		private string _xklx = string.Empty;
		[DataMember]
		public string ProgramType
		{
		  get { return _xklx; }
		  set { _xklx = value; }
		}

		private DateTime _cxsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ReportTime
		{
		  get { return _cxsj; }
		  set { _cxsj = value; }
		}

		private string _cxdwid = string.Empty;
		[DataMember]
		public string ReportUnitId
		{
		  get { return _cxdwid; }
		  set { _cxdwid = value; }
		}

		private string _cxdwmc = string.Empty;
		[DataMember]
		public string ReportUnitName
		{
		  get { return _cxdwmc; }
		  set { _cxdwmc = value; }
		}

		/// <summary>
		/// cxysid and ReporterName are separate id and name strings that nothing here keeps
		/// consistent, and the same holds for RegisterStaffId and RegisterStaffName. An empty id
		/// alongside a filled name is accepted.
		/// </summary>
		private string _cxysid = string.Empty;
		[DataMember]
		public string cxysid
		{
		  get { return _cxysid; }
		  set { _cxysid = value; }
		}

		private string _cxys = string.Empty;
		[DataMember]
		public string ReporterName
		{
		  get { return _cxys; }
		  set { _cxys = value; }
		}

		private string _bhgyy = string.Empty;
		[DataMember]
		public string RejectionReason
		{
		  get { return _bhgyy; }
		  set { _bhgyy = value; }
		}

		private string _clfs = string.Empty;
		[DataMember]
		public string HandlingMethod
		{
		  get { return _clfs; }
		  set { _clfs = value; }
		}

		private string _djysid = string.Empty;
		[DataMember]
		public string RegisterStaffId
		{
		  get { return _djysid; }
		  set { _djysid = value; }
		}

		private string _djys = string.Empty;
		[DataMember]
		public string RegisterStaffName
		{
		  get { return _djys; }
		  set { _djys = value; }
		}

		private string _djdwid = string.Empty;
		[DataMember]
		public string djdwid
		{
		  get { return _djdwid; }
		  set { _djdwid = value; }
		}

		private string _djdwmc = string.Empty;
		[DataMember]
		public string RegisterUnitName
		{
		  get { return _djdwmc; }
		  set { _djdwmc = value; }
		}

		/// <summary>
		/// RegisterDate, ReportTime and BirthDate all start at the null-date default. They change
		/// only when a caller, or deserialized data that includes them, supplies a value.
		/// </summary>
		private DateTime _djrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime RegisterDate
		{
		  get { return _djrq; }
		  set { _djrq = value; }
		}

		private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public Byte Status
		{
		  get { return _zt; }
		  set { _zt = value; }
		}

		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime last_modified
		{
		  get { return _last_modified; }
		  set { _last_modified = value; }
		}
	}
}
