/*
 * Holds one follow-up detail row as a plain data-contract object. Each private field starts at
 * string.Empty, false or a DefaultValue constant, and a matching public [DataMember] property does
 * nothing but store and return it. No property validates, converts or derives anything, so an
 * instance holds exactly what callers last assigned. The id and operator fields at the top and the
 * UnitId, State and last_modified fields at the end have the same layout as the other record
 * classes in this namespace. The fields in between carry the follow-up report, its result and
 * code, the hemoglobin readings, and the check date and reason.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;	
using eroStandComm ;

namespace Database
{
	/// <summary>
	/// DataContractSerializer writes only members tagged [DataMember], and it uses each property's
	/// exact name, case included. Renaming a property such as status or last_modified therefore
	/// changes the serialized contract. The private fields are never serialized themselves.
	/// </summary>
	[DataContract]
	
	
	public class FollowUpResultDetail
	{
		/// <summary>
		/// The constructor is empty because the field initializers supply every default.
		/// DataContractSerializer builds instances without running constructors or initializers, so
		/// if a payload omits a member, that member stays null, 0, false or DateTime.MinValue
		/// rather than taking the defaults below.
		/// </summary>
		public FollowUpResultDetail()
		{}
		#region Model
		private string _rzid=string.Empty;
		private string _czyid=string.Empty;
		private string _czyxm=string.Empty;
		/// <summary>
		/// DateTime cannot be null, so an unset date can only be recognised by comparing it with
		/// DefaultValue.DefaultValueForNullDate.
		/// </summary>
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		private string _status=string.Empty;
		private string _rzbz=string.Empty;
		private string _yhid=string.Empty;
		private string _dyid=string.Empty;
		private string _daid=string.Empty;
		private string _grid=string.Empty;
		/// <summary>
		/// _dy is not tied to the report, result or hemoglobin fields. Setting it to false clears
		/// none of them, and nothing requires it to be true before they are filled.
		/// </summary>
		private bool _dy=false;
		private string _dy_bbh=string.Empty;
		private string _dy_jg=string.Empty;
		private string _dy_jgdm=string.Empty;
		/// <summary>
		/// Each decimal reading starts at DefaultValue.DefaultValueForDecimal. Because decimal is
		/// non-nullable, comparing with that constant is the only way to tell a missing reading
		/// from a recorded one.
		/// </summary>
		private decimal _hba=DefaultValue.DefaultValueForDecimal;
		private decimal _hbf=DefaultValue.DefaultValueForDecimal;
		private decimal _hba2=DefaultValue.DefaultValueForDecimal;
		private decimal _hbh=DefaultValue.DefaultValueForDecimal;
		private decimal _hbe=DefaultValue.DefaultValueForDecimal;
		private decimal _hgb=DefaultValue.DefaultValueForDecimal;
		private DateTime _dy_jcrq=DefaultValue.DefaultValueForNullDate;
		private string _dy_jcyy=string.Empty;
		private string _dy_jcyyid=string.Empty;
		private string _dy_jcys=string.Empty;
		private string _dy_jcysid=string.Empty;
		private string _bz=string.Empty;
		private string _dwid=string.Empty;
		/// <summary>
		/// Because _zt is a byte, State can hold only 0 through 255.
		/// </summary>
		private byte _zt=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// No other setter updates _last_modified. It changes only when last_modified itself is
		/// assigned.
		/// </summary>
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Every setter accepts null. That replaces the string.Empty default, so readers cannot
		/// assume strings are non-null once they have been set.
		/// </summary>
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
		public string ItemId
		{
			set{ _grid=value;}
			get{return _grid;}
		}
		[DataMember]
		public bool FollowUpDone
		{
			set{ _dy=value;}
			get{return _dy;}
		}
		[DataMember]
		public string FollowUpReportNo
		{
			set{ _dy_bbh=value;}
			get{return _dy_bbh;}
		}
		[DataMember]
		public string FollowUpResult
		{
			set{ _dy_jg=value;}
			get{return _dy_jg;}
		}
		[DataMember]
		public string FollowUpResultCode
		{
			set{ _dy_jgdm=value;}
			get{return _dy_jgdm;}
		}
		[DataMember]
		public decimal HemoglobinA
		{
			set{ _hba=value;}
			get{return _hba;}
		}
		[DataMember]
		public decimal HemoglobinF
		{
			set{ _hbf=value;}
			get{return _hbf;}
		}
		[DataMember]
		public decimal HemoglobinA2
		{
			set{ _hba2=value;}
			get{return _hba2;}
		}
		[DataMember]
		public decimal HemoglobinH
		{
			set{ _hbh=value;}
			get{return _hbh;}
		}
		[DataMember]
		public decimal HemoglobinE
		{
			set{ _hbe=value;}
			get{return _hbe;}
		}
		[DataMember]
		public decimal Hemoglobin
		{
			set{ _hgb=value;}
			get{return _hgb;}
		}
		[DataMember]
		public DateTime FollowUpCheckDate
		{
			set{ _dy_jcrq=value;}
			get{return _dy_jcrq;}
		}
		[DataMember]
		public string FollowUpCheckReason
		{
			set{ _dy_jcyy=value;}
			get{return _dy_jcyy;}
		}
		[DataMember]
		public string FollowUpCheckReasonId
		{
			set{ _dy_jcyyid=value;}
			get{return _dy_jcyyid;}
		}
		/// <summary>
		/// dy_jcys and dy_jcysid keep these lowercase names in serialized output, which differs
		/// from the PascalCase names of their neighbours.
		/// </summary>
		[DataMember]
		public string dy_jcys
		{
			set{ _dy_jcys=value;}
			get{return _dy_jcys;}
		}
		[DataMember]
		public string dy_jcysid
		{
			set{ _dy_jcysid=value;}
			get{return _dy_jcysid;}
		}
		[DataMember]
		public string Remark
		{
			set{ _bz=value;}
			get{return _bz;}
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
