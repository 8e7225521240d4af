/*
 * Holds one card record for a person as a data-contract object. Each private field backs a
 * [DataMember] property that is serialized under the property's name. The record links the card to
 * PersonId and patientid and stores the card type and number, the payment unit, date and payer,
 * and a cancellation flag with its date and reason. The setters store values unchanged, and none
 * of them affects another field.
 */
using System;
using System.Runtime.Serialization;
using System.Web;
using System.Xml.Serialization;
using eroStandComm;
using Database;

namespace Database
{
    /// <summary> 
    /// 卡信息
    /// </summary> 
    [DataContract]
    public class PaymentCardInfo
    {
		/// <summary>
		/// When DataContractSerializer deserializes, it does not run these initializers, so a
		/// member missing from the payload becomes null, false or zero instead.
		/// </summary>
		private string  			_yhid=string.Empty;
        private string  			_kxxid=string.Empty;
        private string  			_grid=string.Empty;
        private string  			_patientid=string.Empty;
        private string  			_rylb=string.Empty;
        private string  			_klx=string.Empty;
        /// <summary>
        /// CardNumber is stored as a string, so leading zeros and non-digit characters are kept
        /// exactly as entered.
        /// </summary>
        private string  			_kh=string.Empty;
        private string  			_fkdwid=string.Empty;
        private string  			_fkdwmc=string.Empty;
        private DateTime  			_fkrq=DefaultValue.DefaultValueForNullDate;
        private string  			_fkr=string.Empty;
        /// <summary>
        /// Cancelled, CancelDate and CancelReason are independent. Setting the flag leaves
        /// CancelDate at DefaultValue.DefaultValueForNullDate until it is set separately.
        /// </summary>
        private Boolean  			_zxk=false;
        private DateTime  			_zxrq=DefaultValue.DefaultValueForNullDate;
        private string  			_zxyy=string.Empty;
        private string  			_bz=string.Empty;
        private Byte  				_zt=DefaultValue.DefaultValueForByte;
        private string  			_dwid=string.Empty;
        private DateTime  			_last_modified=DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The parameterless constructor exists for serializers and binders that must create an
        /// empty instance.
        /// </summary>
        public PaymentCardInfo ()
        {
        }

		[DataMember]
        	public string	UserId
		{
			get { return _yhid;}
			set { _yhid = value;}
		}

		[DataMember]
        	public string	CardInfoId
		{
			get { return _kxxid;}
			set { _kxxid = value;}
		}

		[DataMember]
        	public string	PersonId
		{
			get { return _grid;}
			set { _grid = value;}
		}

		/// <summary>
		/// The lowercase name patientid is also the serialized member name; it is stored apart from
		/// PersonId and never checked against it.
		/// </summary>
		[DataMember]
        	public string	patientid
		{
			get { return _patientid;}
			set { _patientid = value;}
		}

		[DataMember]
        	public string	PersonCategory
		{
			get { return _rylb;}
			set { _rylb = value;}
		}

		[DataMember]
        	public string	CardType
		{
			get { return _klx;}
			set { _klx = value;}
		}

		[DataMember]
        	public string	CardNumber
		{
			get { return _kh;}
			set { _kh = value;}
		}

		[DataMember]
        	public string	PaymentUnitId
		{
			get { return _fkdwid;}
			set { _fkdwid = value;}
		}

		[DataMember]
        	public string	PaymentUnitName
		{
			get { return _fkdwmc;}
			set { _fkdwmc = value;}
		}

		[DataMember]
        	public DateTime	PaymentDate
		{
			get { return _fkrq;}
			set { _fkrq = value;}
		}

		[DataMember]
        	public string	Payer
		{
			get { return _fkr;}
			set { _fkr = value;}
		}

		[DataMember]
        	public Boolean	Cancelled
		{
			get { return _zxk;}
			set { _zxk = value;}
		}

		[DataMember]
        	public DateTime	CancelDate
		{
			get { return _zxrq;}
			set { _zxrq = value;}
		}

		[DataMember]
        	public string	CancelReason
		{
			get { return _zxyy;}
			set { _zxyy = value;}
		}

		[DataMember]
        	public string	Remark
		{
			get { return _bz;}
			set { _bz = value;}
		}

		[DataMember]
        	public Byte	StateCode
		{
			get { return _zt;}
			set { _zt = value;}
		}

		[DataMember]
        	public string	UnitId
		{
			get { return _dwid;}
			set { _dwid = value;}
		}

		/// <summary>
		/// last_modified changes only when a caller assigns it; no other setter touches it.
		/// </summary>
		[DataMember]
        	public DateTime	last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}	

    }
}
