/*
 * Carries one logged order entry as a data-contract object whose private fields each back a
 * [DataMember] read/write property. Besides the order's identity, type, priority, name and
 * executing unit and person, it records two separate end states, cancellation and voiding. Each
 * end state has its own flag, time and text fields. The setters store values as given, and none of
 * them updates another field.
 */
using System;
using System.Runtime.Serialization;
using System.Web;
using System.Xml.Serialization;
using eroStandComm;
using Database;

namespace Database
{
    [DataContract]
    public class OrderLog
    {
		/// <summary>
		/// DataContractSerializer skips field initializers when it deserializes, so a member absent
		/// from the payload leaves its field null or zeroed rather than at the values set here.
		/// </summary>
		private string  			_yhid=string.Empty;
        private string  			_swid=string.Empty;
        private string  			_swlx=string.Empty;
        /// <summary>
        /// Priority is a Byte, so only 0 through 255 fit; its starting value comes from
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        private Byte  				_yxj=DefaultValue.DefaultValueForByte;
        private string  			_dyb=string.Empty;
        private string  			_dybid=string.Empty;
        private string  			_gaid=string.Empty;
        private string  			_ga_dyb=string.Empty;
        private string  			_swmc=string.Empty;
        private string  			_swlr=string.Empty;
        /// <summary>
        /// ExecutionDate starts at DefaultValue.DefaultValueForNullDate because a DateTime cannot
        /// be null; compare with that value to see whether it was set.
        /// </summary>
        private DateTime  			_zxrq=DefaultValue.DefaultValueForNullDate;
        private string  			_zxdwid=string.Empty;
        private string  			_zxdwmc=string.Empty;
        private string  			_zxr=string.Empty;
        private string  			_zxrid=string.Empty;
        /// <summary>
        /// Setting Cancelled to true does not stamp CancelledTime or fill swzx_state or
        /// CancelDescription; callers set each of these themselves. The same applies to Voided with
        /// VoidedTime and VoidReason.
        /// </summary>
        private Boolean  			_swzx=false;
        private DateTime  			_swzx_sj=DefaultValue.DefaultValueForNullDate;
        private string  			_swzx_state=string.Empty;
        private string  			_swzx_sm=string.Empty;
        private Boolean  			_swzz=false;
        private DateTime  			_swzz_sj=DefaultValue.DefaultValueForNullDate;
        private string  			_swzz_yy=string.Empty;
        private Byte  				_zt=DefaultValue.DefaultValueForByte;
        private DateTime  			_last_modified=DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The public parameterless constructor lets serializers and binders create empty
        /// instances; the defaults come from the field initializers.
        /// </summary>
        public OrderLog ()
        {
        }

		/// <summary>
		/// With no Name given on [DataMember], each property is serialized under its own name, and
		/// DataContractSerializer orders the members alphabetically.
		/// </summary>
		[DataMember]
        	public string	UserId
		{
			get { return _yhid;}
			set { _yhid = value;}
		}

		[DataMember]
        	public string	OrderId
		{
			get { return _swid;}
			set { _swid = value;}
		}

		[DataMember]
        	public string	OrderType
		{
			get { return _swlx;}
			set { _swlx = value;}
		}

		[DataMember]
        	public Byte	Priority
		{
			get { return _yxj;}
			set { _yxj = value;}
		}

		[DataMember]
        	public string	Correspondence
		{
			get { return _dyb;}
			set { _dyb = value;}
		}

		/// <summary>
		/// dybid keeps the field's short name, and that name is also its serialized member name.
		/// </summary>
		[DataMember]
        	public string	dybid
		{
			get { return _dybid;}
			set { _dybid = value;}
		}

		[DataMember]
        	public string	RecordGroupId
		{
			get { return _gaid;}
			set { _gaid = value;}
		}

		[DataMember]
        	public string	GroupCorrespondence
		{
			get { return _ga_dyb;}
			set { _ga_dyb = value;}
		}

		[DataMember]
        	public string	OrderName
		{
			get { return _swmc;}
			set { _swmc = value;}
		}

		[DataMember]
        	public string	OrderEnteredBy
		{
			get { return _swlr;}
			set { _swlr = value;}
		}

		[DataMember]
        	public DateTime	ExecutionDate
		{
			get { return _zxrq;}
			set { _zxrq = value;}
		}

		[DataMember]
        	public string	ExecutingUnitId
		{
			get { return _zxdwid;}
			set { _zxdwid = value;}
		}

		[DataMember]
        	public string	ExecutingUnitName
		{
			get { return _zxdwmc;}
			set { _zxdwmc = value;}
		}

		[DataMember]
        	public string	Executor
		{
			get { return _zxr;}
			set { _zxr = value;}
		}

		/// <summary>
		/// zxrid is serialized under this name; Executor holds a separate string and neither
		/// property fills the other.
		/// </summary>
		[DataMember]
        	public string	zxrid
		{
			get { return _zxrid;}
			set { _zxrid = value;}
		}

		[DataMember]
        	public Boolean	Cancelled
		{
			get { return _swzx;}
			set { _swzx = value;}
		}

		[DataMember]
        	public DateTime	CancelledTime
		{
			get { return _swzx_sj;}
			set { _swzx_sj = value;}
		}

		[DataMember]
        	public string	swzx_state
		{
			get { return _swzx_state;}
			set { _swzx_state = value;}
		}

		[DataMember]
        	public string	CancelDescription
		{
			get { return _swzx_sm;}
			set { _swzx_sm = value;}
		}

		[DataMember]
        	public Boolean	Voided
		{
			get { return _swzz;}
			set { _swzz = value;}
		}

		[DataMember]
        	public DateTime	VoidedTime
		{
			get { return _swzz_sj;}
			set { _swzz_sj = value;}
		}

		[DataMember]
        	public string	VoidReason
		{
			get { return _swzz_yy;}
			set { _swzz_yy = value;}
		}

		[DataMember]
        	public Byte	StateCode
		{
			get { return _zt;}
			set { _zt = value;}
		}

		/// <summary>
		/// No setter here updates last_modified; callers must set it when they change the entry.
		/// </summary>
		[DataMember]
        	public DateTime	last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}	

    }
}
