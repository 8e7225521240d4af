/*
 * Holds one screening summary record as a data-contract object. Private fields initialised to
 * string.Empty, false or a DefaultValue constant are exposed through [DataMember] properties that
 * only store and return them. The screening result is one string. Next to it are a need_dy flag
 * with reason name, reason id and note strings, a remark, and fill-in date, unit and filler
 * fields. The class enforces no relationship between the flag and those strings.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;	
using eroStandComm ;

namespace Database
{
	/// <summary>
	/// Each [DataMember] is serialized under its exact property name, including the lowercase
	/// need_dy, cs_tbrid, status and last_modified, so renaming any of them alters the contract.
	/// </summary>
	[DataContract]
	
	
	public class ScreeningResultRecord
	{
		/// <summary>
		/// DataContractSerializer creates instances without running this constructor or the
		/// initializers. Members left out of a payload therefore hold null, false or
		/// DateTime.MinValue rather than the defaults below.
		/// </summary>
		public ScreeningResultRecord()
		{}
		#region Model
		private string _rzid=string.Empty;
		private string _czyid=string.Empty;
		private string _czyxm=string.Empty;
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		private string _status=string.Empty;
		private string _rzbz=string.Empty;
		private string _yhid=string.Empty;
		private string _csid=string.Empty;
		private string _daid=string.Empty;
		/// <summary>
		/// _csjg is a single free string. No result code sits beside it, unlike the code field in
		/// the follow-up detail class.
		/// </summary>
		private string _csjg=string.Empty;
		/// <summary>
		/// _need_dy does not gate the _zz_dy_ strings. They can be filled while it is false, and
		/// they are not cleared when it changes.
		/// </summary>
		private bool _need_dy=false;
		private string _zz_dy_jcyy=string.Empty;
		private string _zz_dy_jcyyid=string.Empty;
		private string _zz_dy_sm=string.Empty;
		private string _cs_bz=string.Empty;
		/// <summary>
		/// An unassigned fill date reads as DefaultValue.DefaultValueForNullDate, since DateTime
		/// cannot be null.
		/// </summary>
		private DateTime _cs_tbrq=DefaultValue.DefaultValueForNullDate;
		private string _cs_tbdwid=string.Empty;
		private string _cs_tbdwmc=string.Empty;
		private string _cs_tbr=string.Empty;
		private string _cs_tbrid=string.Empty;
		private string _dwid=string.Empty;
		/// <summary>
		/// Because it is a byte, State holds only values from 0 to 255.
		/// </summary>
		private byte _zt=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// No setter refreshes _last_modified. It changes only through the last_modified property.
		/// </summary>
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string RecordId
		{
			set{ _rzid=value;}
			get{return _rzid;}
		}
		[DataMember]
		public string OperatorId
		{
			set{ _czyid=value;}
			get{return _czyid;}
		}
		[DataMember]
		public string OperatorName
		{
			set{ _czyxm=value;}
			get{return _czyxm;}
		}
		[DataMember]
		public DateTime RecordDate
		{
			set{ _rq=value;}
			get{return _rq;}
		}
		[DataMember]
		public string status
		{
			set{ _status=value;}
			get{return _status;}
		}
		[DataMember]
		public string RecordRemark
		{
			set{ _rzbz=value;}
			get{return _rzbz;}
		}
		[DataMember]
		public string UserId
		{
			set{ _yhid=value;}
			get{return _yhid;}
		}
		[DataMember]
		public string ScreeningId
		{
			set{ _csid=value;}
			get{return _csid;}
		}
		[DataMember]
		public string ArchiveId
		{
			set{ _daid=value;}
			get{return _daid;}
		}
		[DataMember]
		public string ScreeningResult
		{
			set{ _csjg=value;}
			get{return _csjg;}
		}
		[DataMember]
		public bool need_dy
		{
			set{ _need_dy=value;}
			get{return _need_dy;}
		}
		[DataMember]
		public string FollowUpReasonName
		{
			set{ _zz_dy_jcyy=value;}
			get{return _zz_dy_jcyy;}
		}
		[DataMember]
		public string FollowUpReasonId
		{
			set{ _zz_dy_jcyyid=value;}
			get{return _zz_dy_jcyyid;}
		}
		[DataMember]
		public string FollowUpNote
		{
			set{ _zz_dy_sm=value;}
			get{return _zz_dy_sm;}
		}
		[DataMember]
		public string ScreeningRemark
		{
			set{ _cs_bz=value;}
			get{return _cs_bz;}
		}
		[DataMember]
		public DateTime ScreeningFillDate
		{
			set{ _cs_tbrq=value;}
			get{return _cs_tbrq;}
		}
		[DataMember]
		public string ScreeningUnitId
		{
			set{ _cs_tbdwid=value;}
			get{return _cs_tbdwid;}
		}
		[DataMember]
		public string ScreeningUnitName
		{
			set{ _cs_tbdwmc=value;}
			get{return _cs_tbdwmc;}
		}
		[DataMember]
		public string ScreeningFillerName
		{
			set{ _cs_tbr=value;}
			get{return _cs_tbr;}
		}
		[DataMember]
		public string cs_tbrid
		{
			set{ _cs_tbrid=value;}
			get{return _cs_tbrid;}
		}
		[DataMember]
		public string UnitId
		{
			set{ _dwid=value;}
			get{return _dwid;}
		}
		[DataMember]
		public byte State
		{
			set{ _zt=value;}
			get{return _zt;}
		}
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		#endregion Model

	}
}
