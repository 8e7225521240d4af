/*
 * Stores one record of three byte scores, a free-text comment and a confirmation flag with its
 * date and confirmer, plus operator and log details, as DataContract properties with no logic.
 * Every DataMember is serialized under its property name, and the private fields only back those
 * properties.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	/// <summary>
	/// Without IsRequired, any DataMember may be missing from incoming data; deserialization then
	/// leaves that member at its type default rather than the initializer value.
	/// </summary>
	[DataContract]
	public class SatisfactionSurveyLog
	{
		
		private string _rzid=string.Empty;
		private string _czyid=string.Empty;
		private string _czyxm=string.Empty;
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		private string _status=string.Empty;
		private string _rzbz=string.Empty;
		private string _yhid=string.Empty;
		private string _pjid=string.Empty;
		private string _grid=string.Empty;
		private string _ywmk=string.Empty;
		private string _dyb=string.Empty;
		private string _dybid=string.Empty;
		private bool _qr=false;
		private DateTime _qr_rq=DefaultValue.DefaultValueForNullDate;
		private string _qrrxm=string.Empty;
		private string _qrrid=string.Empty;
		/// <summary>
		/// The three scores are bytes, so each holds 0 to 255; nothing limits them to a smaller
		/// scale, and a fresh object starts each at DefaultValue.DefaultValueForByte.
		/// </summary>
		private byte _jyhjpj=DefaultValue.DefaultValueForByte;
		private byte _jzfwpj=DefaultValue.DefaultValueForByte;
		private byte _zyfwpj=DefaultValue.DefaultValueForByte;
		private string _qtjy=string.Empty;
		private string _dwid=string.Empty;
		private byte _zt=DefaultValue.DefaultValueForByte;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Creating the object through this constructor is the only path that applies the field
        /// initializers.
        /// </summary>
        public SatisfactionSurveyLog() { }
		
		[DataMember]
		public string LogId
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
		public DateTime LogDate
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
		public string LogRemark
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
		public string EvaluationId
		{
			set{ _pjid=value;}
			get{return _pjid;}
		}
		
		
		[DataMember]
		public string RecordGroupId
		{
			set{ _grid=value;}
			get{return _grid;}
		}
		
		
		[DataMember]
		public string BusinessModule
		{
			set{ _ywmk=value;}
			get{return _ywmk;}
		}
		
		
		[DataMember]
		public string PrintTemplate
		{
			set{ _dyb=value;}
			get{return _dyb;}
		}
		
		
		[DataMember]
		public string dybid
		{
			set{ _dybid=value;}
			get{return _dybid;}
		}
		
		
		/// <summary>
		/// Confirmed, ConfirmDate, ConfirmerName and qrrid are set independently; turning the flag
		/// on fills none of the others.
		/// </summary>
		[DataMember]
		public bool Confirmed
		{
			set{ _qr=value;}
			get{return _qr;}
		}
		
		
		[DataMember]
		public DateTime ConfirmDate
		{
			set{ _qr_rq=value;}
			get{return _qr_rq;}
		}
		
		
		[DataMember]
		public string ConfirmerName
		{
			set{ _qrrxm=value;}
			get{return _qrrxm;}
		}
		
		
		/// <summary>
		/// qrrid is serialized under that exact lowercase name.
		/// </summary>
		[DataMember]
		public string qrrid
		{
			set{ _qrrid=value;}
			get{return _qrrid;}
		}
		
		
		[DataMember]
		public byte EnvironmentScore
		{
			set{ _jyhjpj=value;}
			get{return _jyhjpj;}
		}
		
		
		[DataMember]
		public byte ServiceAttitudeScore
		{
			set{ _jzfwpj=value;}
			get{return _jzfwpj;}
		}
		
		
		[DataMember]
		public byte NursingScore
		{
			set{ _zyfwpj=value;}
			get{return _zyfwpj;}
		}
		
		
		/// <summary>
		/// OtherComments accepts any string length, including null when a caller assigns it.
		/// </summary>
		[DataMember]
		public string OtherComments
		{
			set{ _qtjy=value;}
			get{return _qtjy;}
		}
		
		
		[DataMember]
		public string UnitId
		{
			set{ _dwid=value;}
			get{return _dwid;}
		}
		
		
		[DataMember]
		public byte RecordState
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
    }
}
