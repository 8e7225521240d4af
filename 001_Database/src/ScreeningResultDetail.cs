/*
 * Holds one screening detail row as a data-contract object. Each private field starts at
 * string.Empty, false or a DefaultValue constant and is exposed by a [DataMember] property that
 * stores and returns it unchanged. Besides the shared id, operator, unit, state and timestamp
 * fields, it carries a blood-routine flag, a report number and result, six decimal blood indices,
 * and a check date, reason and two further strings. No index is computed from another, and no
 * field is checked against the flag.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;	
using eroStandComm ;

namespace Database
{
	/// <summary>
	/// The serialized names are the property names verbatim, so the lowercase xcg_jcys, xcg_jcysid,
	/// status and last_modified must keep that spelling for existing consumers to keep matching.
	/// </summary>
	[DataContract]
	
	
	public class ScreeningResultDetail
	{
		/// <summary>
		/// The constructor adds nothing beyond the field initializers. Neither runs when
		/// DataContractSerializer deserializes an instance, so absent members become null, false, 0
		/// or DateTime.MinValue.
		/// </summary>
		public ScreeningResultDetail()
		{}
		#region Model
		private string _rzid=string.Empty;
		private string _czyid=string.Empty;
		private string _czyxm=string.Empty;
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		private string _status=string.Empty;
		private string _rzbz=string.Empty;
		private string _yhid=string.Empty;
		/// <summary>
		/// _csid holds the screening id as a plain string. The object keeps no reference to any
		/// screening record, only this value.
		/// </summary>
		private string _csid=string.Empty;
		private string _daid=string.Empty;
		private string _grid=string.Empty;
		/// <summary>
		/// _xcg is stored on its own. A false flag does not clear the report, result or index
		/// fields, and a true flag does not require them.
		/// </summary>
		private bool _xcg=false;
		private string _xcg_bbh=string.Empty;
		private string _xcg_jg=string.Empty;
		/// <summary>
		/// Each index defaults to DefaultValue.DefaultValueForDecimal because decimal cannot be
		/// null. MeanCorpuscularHemoglobinConcentration, for instance, is not derived from
		/// Hemoglobin or the other indices and stays at that constant until it is set.
		/// </summary>
		private decimal _hgb=DefaultValue.DefaultValueForDecimal;
		private decimal _mcv=DefaultValue.DefaultValueForDecimal;
		private decimal _mch=DefaultValue.DefaultValueForDecimal;
		private decimal _mchc=DefaultValue.DefaultValueForDecimal;
		private decimal _rbc=DefaultValue.DefaultValueForDecimal;
		private decimal _rdw=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The check date begins at DefaultValue.DefaultValueForNullDate, and only a comparison
		/// with that constant reveals that it was never set.
		/// </summary>
		private DateTime _xcg_jcrq=DefaultValue.DefaultValueForNullDate;
		private string _xcg_jcyy=string.Empty;
		private string _xcg_jcyyid=string.Empty;
		private string _xcg_jcys=string.Empty;
		private string _xcg_jcysid=string.Empty;
		private string _bz=string.Empty;
		private string _dwid=string.Empty;
		/// <summary>
		/// State is a byte, so it is confined to 0 through 255.
		/// </summary>
		private byte _zt=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// last_modified is updated only by direct assignment. Changing other properties leaves it
		/// as it was.
		/// </summary>
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Any string setter accepts null and overwrites the empty default, so consumers should not
		/// rely on non-null strings.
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
		public string ItemId
		{
			set{ _grid=value;}
			get{return _grid;}
		}
		[DataMember]
		public bool BloodRoutineDone
		{
			set{ _xcg=value;}
			get{return _xcg;}
		}
		[DataMember]
		public string BloodRoutineReportNo
		{
			set{ _xcg_bbh=value;}
			get{return _xcg_bbh;}
		}
		[DataMember]
		public string BloodRoutineResult
		{
			set{ _xcg_jg=value;}
			get{return _xcg_jg;}
		}
		[DataMember]
		public decimal Hemoglobin
		{
			set{ _hgb=value;}
			get{return _hgb;}
		}
		[DataMember]
		public decimal MeanCorpuscularVolume
		{
			set{ _mcv=value;}
			get{return _mcv;}
		}
		[DataMember]
		public decimal MeanCorpuscularHemoglobin
		{
			set{ _mch=value;}
			get{return _mch;}
		}
		[DataMember]
		public decimal MeanCorpuscularHemoglobinConcentration
		{
			set{ _mchc=value;}
			get{return _mchc;}
		}
		[DataMember]
		public decimal RedBloodCellCount
		{
			set{ _rbc=value;}
			get{return _rbc;}
		}
		[DataMember]
		public decimal RedCellDistributionWidth
		{
			set{ _rdw=value;}
			get{return _rdw;}
		}
		[DataMember]
		public DateTime BloodRoutineCheckDate
		{
			set{ _xcg_jcrq=value;}
			get{return _xcg_jcrq;}
		}
		[DataMember]
		public string BloodRoutineCheckReason
		{
			set{ _xcg_jcyy=value;}
			get{return _xcg_jcyy;}
		}
		[DataMember]
		public string BloodRoutineCheckReasonId
		{
			set{ _xcg_jcyyid=value;}
			get{return _xcg_jcyyid;}
		}
		[DataMember]
		public string xcg_jcys
		{
			set{ _xcg_jcys=value;}
			get{return _xcg_jcys;}
		}
		[DataMember]
		public string xcg_jcysid
		{
			set{ _xcg_jcysid=value;}
			get{return _xcg_jcysid;}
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
