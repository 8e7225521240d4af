/*
 * Holds one follow-up summary record as a data-contract object. Every private field is initialised
 * to string.Empty, false or a DefaultValue constant and is exposed through a [DataMember] property
 * that only stores and returns it. The follow-up result is a single string. Beside it sit a flag
 * with reason name, reason id and note strings, followed by fill-in date, unit and filler fields.
 * Nothing checks that these values agree with one another.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;	
using eroStandComm ;

namespace Database
{
	/// <summary>
	/// Serialized member names are the property names exactly as written, so the mixed casing of
	/// need_jyzd, dy_tbrid, status and last_modified is part of the contract.
	/// </summary>
	[DataContract]
	
	
	public class FollowUpResultRecord
	{
		/// <summary>
		/// DataContractSerializer creates objects without calling this constructor or the field
		/// initializers. A member missing from the payload therefore deserializes as null, false or
		/// DateTime.MinValue.
		/// </summary>
		public FollowUpResultRecord()
		{}
		#region Model
		private string _rzid=string.Empty;
		private string _czyid=string.Empty;
		private string _czyxm=string.Empty;
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		private string _status=string.Empty;
		private string _rzbz=string.Empty;
		private string _yhid=string.Empty;
		private string _dyid=string.Empty;
		private string _daid=string.Empty;
		/// <summary>
		/// Unlike the detail class, which has separate result and result-code properties, _dyjg
		/// holds the result as one free string.
		/// </summary>
		private string _dyjg=string.Empty;
		/// <summary>
		/// _need_jyzd is independent of the three _zz_jyzd_ strings. Leaving it false does not
		/// empty them, and setting it true does not require them.
		/// </summary>
		private bool _need_jyzd=false;
		private string _zz_jyzd_jcyy=string.Empty;
		private string _zz_jyzd_jcyyid=string.Empty;
		private string _zz_jyzd_sm=string.Empty;
		private string _dy_bz=string.Empty;
		/// <summary>
		/// Since DateTime is non-nullable, a fill date that was never set reads as
		/// DefaultValue.DefaultValueForNullDate.
		/// </summary>
		private DateTime _dy_tbrq=DefaultValue.DefaultValueForNullDate;
		private string _dy_tbdwid=string.Empty;
		private string _dy_tbdwmc=string.Empty;
		private string _dy_tbr=string.Empty;
		private string _dy_tbrid=string.Empty;
		private string _dwid=string.Empty;
		/// <summary>
		/// Being a byte, State is limited to 0 through 255.
		/// </summary>
		private byte _zt=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// _last_modified is never refreshed by the other setters. It changes only when it is
		/// assigned directly.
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
		public string FollowUpId
		{
			set{ _dyid=value;}
			get{return _dyid;}
		}
		[DataMember]
		public string ArchiveId
		{
			set{ _daid=value;}
			get{return _daid;}
		}
		[DataMember]
		public string FollowUpResult
		{
			set{ _dyjg=value;}
			get{return _dyjg;}
		}
		/// <summary>
		/// Any setter here also accepts null, which overwrites the empty-string default.
		/// </summary>
		[DataMember]
		public bool need_jyzd
		{
			set{ _need_jyzd=value;}
			get{return _need_jyzd;}
		}
		[DataMember]
		public string HealthGuidanceReasonName
		{
			set{ _zz_jyzd_jcyy=value;}
			get{return _zz_jyzd_jcyy;}
		}
		[DataMember]
		public string HealthGuidanceReasonId
		{
			set{ _zz_jyzd_jcyyid=value;}
			get{return _zz_jyzd_jcyyid;}
		}
		[DataMember]
		public string HealthGuidanceNote
		{
			set{ _zz_jyzd_sm=value;}
			get{return _zz_jyzd_sm;}
		}
		[DataMember]
		public string FollowUpRemark
		{
			set{ _dy_bz=value;}
			get{return _dy_bz;}
		}
		[DataMember]
		public DateTime FollowUpFillDate
		{
			set{ _dy_tbrq=value;}
			get{return _dy_tbrq;}
		}
		[DataMember]
		public string FollowUpUnitId
		{
			set{ _dy_tbdwid=value;}
			get{return _dy_tbdwid;}
		}
		[DataMember]
		public string FollowUpUnitName
		{
			set{ _dy_tbdwmc=value;}
			get{return _dy_tbdwmc;}
		}
		[DataMember]
		public string FollowUpFillerName
		{
			set{ _dy_tbr=value;}
			get{return _dy_tbr;}
		}
		[DataMember]
		public string dy_tbrid
		{
			set{ _dy_tbrid=value;}
			get{return _dy_tbrid;}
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
