/*
 * Holds one preoperative checklist record as a data-contract object whose private fields each back
 * a public [DataMember] property. Its leading members (record id, operator, date, status, remark,
 * user) have the same property names as those in AnesthesiaRecord and SurgicalReviewRecord. So do
 * its trailing sign-off flags, UnitId, StateCode and last_modified. RequestId and HospitalCaseId
 * identify this record, and the setters store values as given without validation.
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
    /// 术前评估表
    /// </summary> 
    [DataContract]
    public class SurgicalRequestRecord
    {
		/// <summary>
		/// DataContractSerializer does not run field initializers, so after deserialization any
		/// member missing from the payload is null, false, 0 or default(DateTime) rather than these
		/// starting values.
		/// </summary>
		private string  			_rzid=string.Empty;
        private string  			_czyid=string.Empty;
        private string  			_czyxm=string.Empty;
        /// <summary>
        /// A DateTime cannot be null, so an unset RecordDate holds
        /// DefaultValue.DefaultValueForNullDate; compare with that value to detect it.
        /// </summary>
        private DateTime  			_rq=DefaultValue.DefaultValueForNullDate;
        private string  			_status=string.Empty;
        private string  			_rzbz=string.Empty;
        private string  			_yhid=string.Empty;
        private string  			_sqid=string.Empty;
        private string  			_hcid=string.Empty;
        /// <summary>
        /// The confirmation items are strings, so any text or null can be stored and nothing here
        /// interprets them.
        /// </summary>
        private string  			_sq_brxx_qr=string.Empty;
        private string  			_sq_ssfs_qr=string.Empty;
        private string  			_sq_ssbw_qr=string.Empty;
        private string  			_sq_yxzl_qr=string.Empty;
        private string  			_sq_qt=string.Empty;
        /// <summary>
        /// The three risk-opinion texts for surgery, anesthesia and nursing are kept separately as
        /// free text and are not linked to the Boolean sign-off flags.
        /// </summary>
        private string  			_sq_fxyj_sscs=string.Empty;
        private string  			_sq_fxyj_mzcs=string.Empty;
        private string  			_sq_fxyj_hscs=string.Empty;
        /// <summary>
        /// All three sign-off flags start false, so a new record reads as unconfirmed until each
        /// one is set.
        /// </summary>
        private Boolean  			_sq_ssys_qr=false;
        private Boolean  			_sq_mzys_qr=false;
        private Boolean  			_sq_xhhs_qr=false;
        private string  			_dwid=string.Empty;
        /// <summary>
        /// StateCode is a Byte, so only 0 through 255 fit, starting from
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        private Byte  				_zt=DefaultValue.DefaultValueForByte;
        private DateTime  			_last_modified=DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The public parameterless constructor lets serializers and binders create empty
        /// instances.
        /// </summary>
        public SurgicalRequestRecord ()
        {
        }

		/// <summary>
		/// Each [DataMember] without a Name is serialized under its property name, and
		/// DataContractSerializer writes the members alphabetically, not in declaration order.
		/// </summary>
		[DataMember]
        	public string	RecordId
		{
			get { return _rzid;}
			set { _rzid = value;}
		}

		[DataMember]
        	public string	OperatorId
		{
			get { return _czyid;}
			set { _czyid = value;}
		}

		[DataMember]
        	public string	OperatorName
		{
			get { return _czyxm;}
			set { _czyxm = value;}
		}

		[DataMember]
        	public DateTime	RecordDate
		{
			get { return _rq;}
			set { _rq = value;}
		}

		[DataMember]
        	public string	status
		{
			get { return _status;}
			set { _status = value;}
		}

		[DataMember]
        	public string	RecordRemark
		{
			get { return _rzbz;}
			set { _rzbz = value;}
		}

		[DataMember]
        	public string	UserId
		{
			get { return _yhid;}
			set { _yhid = value;}
		}

		[DataMember]
        	public string	RequestId
		{
			get { return _sqid;}
			set { _sqid = value;}
		}

		[DataMember]
        	public string	HospitalCaseId
		{
			get { return _hcid;}
			set { _hcid = value;}
		}

		[DataMember]
        	public string	PatientInfoConfirmed
		{
			get { return _sq_brxx_qr;}
			set { _sq_brxx_qr = value;}
		}

		[DataMember]
        	public string	SurgeryMethodConfirmed
		{
			get { return _sq_ssfs_qr;}
			set { _sq_ssfs_qr = value;}
		}

		[DataMember]
        	public string	SurgerySiteConfirmed
		{
			get { return _sq_ssbw_qr;}
			set { _sq_ssbw_qr = value;}
		}

		[DataMember]
        	public string	ImagingDataConfirmed
		{
			get { return _sq_yxzl_qr;}
			set { _sq_yxzl_qr = value;}
		}

		[DataMember]
        	public string	OtherRemark
		{
			get { return _sq_qt;}
			set { _sq_qt = value;}
		}

		[DataMember]
        	public string	RiskOpinionSurgery
		{
			get { return _sq_fxyj_sscs;}
			set { _sq_fxyj_sscs = value;}
		}

		[DataMember]
        	public string	RiskOpinionAnesthesia
		{
			get { return _sq_fxyj_mzcs;}
			set { _sq_fxyj_mzcs = value;}
		}

		[DataMember]
        	public string	RiskOpinionNursing
		{
			get { return _sq_fxyj_hscs;}
			set { _sq_fxyj_hscs = value;}
		}

		/// <summary>
		/// sq_ssys_qr keeps the field's name, and that name is also its serialized member name.
		/// </summary>
		[DataMember]
        	public Boolean	sq_ssys_qr
		{
			get { return _sq_ssys_qr;}
			set { _sq_ssys_qr = value;}
		}

		[DataMember]
        	public Boolean	AnesthetistConfirmed
		{
			get { return _sq_mzys_qr;}
			set { _sq_mzys_qr = value;}
		}

		[DataMember]
        	public Boolean	NurseConfirmed
		{
			get { return _sq_xhhs_qr;}
			set { _sq_xhhs_qr = value;}
		}

		[DataMember]
        	public string	UnitId
		{
			get { return _dwid;}
			set { _dwid = value;}
		}

		[DataMember]
        	public Byte	StateCode
		{
			get { return _zt;}
			set { _zt = value;}
		}

		/// <summary>
		/// last_modified is not maintained by the other setters; callers must assign it when the
		/// record changes.
		/// </summary>
		[DataMember]
        	public DateTime	last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}	

    }
}
