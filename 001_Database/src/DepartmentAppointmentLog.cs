/*
 * Stores one record's fields, from operator and patient details to appointment date, check-in and
 * cancellation, as DataContract properties with no behaviour of their own. The serializer reads
 * and writes each DataMember by its property name, and the private fields are plain storage. Flags
 * and their matching times are independent fields, so keeping them consistent is left to whoever
 * fills the object.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	/// <summary>
	/// Declaring DataContract makes serialization opt-in: only DataMember-marked properties are
	/// written, so a new field stays out of the data until its property gets that attribute.
	/// </summary>
	[DataContract]
	public class DepartmentAppointmentLog
	{
		
		private string _rzid=string.Empty;
		private string _czyid=string.Empty;
		private string _czyxm=string.Empty;
		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		private string _status=string.Empty;
		private string _rzbz=string.Empty;
		private string _yhid=string.Empty;
		private string _yyid=string.Empty;
		private string _personid=string.Empty;
		private string _xm=string.Empty;
		private string _xb=string.Empty;
		/// <summary>
		/// Age is a byte, 0 to 255, starting at DefaultValue.DefaultValueForByte; a negative or
		/// larger int cannot be stored without a cast that changes its value.
		/// </summary>
		private byte _nl=DefaultValue.DefaultValueForByte;
		private string _lxdh=string.Empty;
		private string _ksid=string.Empty;
		private string _ksmc=string.Empty;
		private string _xmid=string.Empty;
		private string _yyxm=string.Empty;
		private DateTime _yyrq=DefaultValue.DefaultValueForNullDate;
		private string _yyrq_xq=string.Empty;
		private string _yysd=string.Empty;
		private bool _qd=false;
		/// <summary>
		/// CheckInSequence starts at DefaultValue.DefaultValueForInt when constructed, but at 0
		/// after deserialization if the member is absent from the data.
		/// </summary>
		private int _qd_xh=DefaultValue.DefaultValueForInt;
		private DateTime _qdsj=DefaultValue.DefaultValueForNullDate;
		private bool _qx=false;
		private DateTime _qxsj=DefaultValue.DefaultValueForNullDate;
		private string _qx_sm=string.Empty;
		private string _dwid=string.Empty;
		private byte _zt=DefaultValue.DefaultValueForByte;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        public DepartmentAppointmentLog() { }
		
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
		public string AppointmentId
		{
			set{ _yyid=value;}
			get{return _yyid;}
		}
		
		
		/// <summary>
		/// The lowercase name personid is also the serialized member name, so it must stay spelled
		/// this way for existing data to bind.
		/// </summary>
		[DataMember]
		public string personid
		{
			set{ _personid=value;}
			get{return _personid;}
		}
		
		
		[DataMember]
		public string PatientName
		{
			set{ _xm=value;}
			get{return _xm;}
		}
		
		
		[DataMember]
		public string Gender
		{
			set{ _xb=value;}
			get{return _xb;}
		}
		
		
		[DataMember]
		public byte Age
		{
			set{ _nl=value;}
			get{return _nl;}
		}
		
		
		[DataMember]
		public string ContactPhone
		{
			set{ _lxdh=value;}
			get{return _lxdh;}
		}
		
		
		[DataMember]
		public string DepartmentId
		{
			set{ _ksid=value;}
			get{return _ksid;}
		}
		
		
		[DataMember]
		public string DepartmentName
		{
			set{ _ksmc=value;}
			get{return _ksmc;}
		}
		
		
		[DataMember]
		public string ItemId
		{
			set{ _xmid=value;}
			get{return _xmid;}
		}
		
		
		[DataMember]
		public string AppointmentItemName
		{
			set{ _yyxm=value;}
			get{return _yyxm;}
		}
		
		
		[DataMember]
		public DateTime AppointmentDate
		{
			set{ _yyrq=value;}
			get{return _yyrq;}
		}
		
		
		/// <summary>
		/// The weekday is a free string kept beside AppointmentDate; nothing derives one from the
		/// other, so changing the date does not update it.
		/// </summary>
		[DataMember]
		public string AppointmentWeekday
		{
			set{ _yyrq_xq=value;}
			get{return _yyrq_xq;}
		}
		
		
		[DataMember]
		public string AppointmentTimeSlot
		{
			set{ _yysd=value;}
			get{return _yysd;}
		}
		
		
		/// <summary>
		/// Setting CheckedIn does not set CheckInTime or CheckInSequence; each must be assigned on
		/// its own.
		/// </summary>
		[DataMember]
		public bool CheckedIn
		{
			set{ _qd=value;}
			get{return _qd;}
		}
		
		
		[DataMember]
		public int CheckInSequence
		{
			set{ _qd_xh=value;}
			get{return _qd_xh;}
		}
		
		
		[DataMember]
		public DateTime CheckInTime
		{
			set{ _qdsj=value;}
			get{return _qdsj;}
		}
		
		
		/// <summary>
		/// Cancelled, CancelTime and CancelReason are separate; setting the flag back to false
		/// keeps any previously stored time and reason.
		/// </summary>
		[DataMember]
		public bool Cancelled
		{
			set{ _qx=value;}
			get{return _qx;}
		}
		
		
		[DataMember]
		public DateTime CancelTime
		{
			set{ _qxsj=value;}
			get{return _qxsj;}
		}
		
		
		[DataMember]
		public string CancelReason
		{
			set{ _qx_sm=value;}
			get{return _qx_sm;}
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
