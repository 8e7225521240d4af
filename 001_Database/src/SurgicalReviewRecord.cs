/*
 * Holds one postoperative checklist record as a data-contract object whose private fields each
 * back a public [DataMember] read/write property. ReviewId and HospitalCaseId identify the record.
 * Operator, date, status and remark fields come first. Confirmation texts, management and recovery
 * notes, three Boolean sign-off flags, the unit, a state code and last_modified follow. No
 * property validates input or changes any other.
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
    /// 术后评估表
    /// </summary> 
    [DataContract]
    public class SurgicalReviewRecord
    {
		/// <summary>
		/// Because DataContractSerializer skips constructors and field initializers, a member
		/// absent from the payload deserializes as null, false, 0 or default(DateTime) instead of
		/// these starting values.
		/// </summary>
		private string  			_rzid=string.Empty;
        private string  			_czyid=string.Empty;
        private string  			_czyxm=string.Empty;
        /// <summary>
        /// RecordDate cannot be null as a DateTime, so it starts at
        /// DefaultValue.DefaultValueForNullDate; test against that value to see whether a date was
        /// recorded.
        /// </summary>
        private DateTime  			_rq=DefaultValue.DefaultValueForNullDate;
        private string  			_status=string.Empty;
        private string  			_rzbz=string.Empty;
        private string  			_yhid=string.Empty;
        private string  			_shid=string.Empty;
        private string  			_hcid=string.Empty;
        /// <summary>
        /// The confirmation items are strings, so the setters accept any text, including null.
        /// </summary>
        private string  			_sh_brxx_qr=string.Empty;
        private string  			_sh_ssfs_qr=string.Empty;
        private string  			_sh_sxyy_qr=string.Empty;
        private string  			_sh_ssyw_qr=string.Empty;
        private string  			_sh_ssbb_qr=string.Empty;
        private string  			_sh_pfwz_qr=string.Empty;
        /// <summary>
        /// ManagementStatus and ConvalescencePeriod are plain strings, so any text is kept as
        /// entered and nothing here parses it into a number or date.
        /// </summary>
        private string  			_sh_glqk=string.Empty;
        private string  			_sh_hzqx=string.Empty;
        private string  			_sh_qt=string.Empty;
        /// <summary>
        /// The three sign-off flags start false and are set independently; setting one changes
        /// neither of the others.
        /// </summary>
        private Boolean  			_sh_ssys_qr=false;
        private Boolean  			_sh_mzys_qr=false;
        private Boolean  			_sh_xhhs_qr=false;
        private string  			_dwid=string.Empty;
        /// <summary>
        /// StateCode is a Byte, so only 0 through 255 fit, starting from
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        private Byte  				_zt=DefaultValue.DefaultValueForByte;
        private DateTime  			_last_modified=DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The parameterless constructor lets serializers and binders build an empty instance from
        /// the field defaults.
        /// </summary>
        public SurgicalReviewRecord ()
        {
        }

		/// <summary>
		/// Each [DataMember] without a Name is written under its property name, so renaming a
		/// property changes the serialized contract.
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
        	public string	ReviewId
		{
			get { return _shid;}
			set { _shid = value;}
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
			get { return _sh_brxx_qr;}
			set { _sh_brxx_qr = value;}
		}

		[DataMember]
        	public string	SurgeryMethodConfirmed
		{
			get { return _sh_ssfs_qr;}
			set { _sh_ssfs_qr = value;}
		}

		[DataMember]
        	public string	IndicationConfirmed
		{
			get { return _sh_sxyy_qr;}
			set { _sh_sxyy_qr = value;}
		}

		/// <summary>
		/// sh_ssyw_qr keeps the field's name as its property and serialized member name.
		/// </summary>
		[DataMember]
        	public string	sh_ssyw_qr
		{
			get { return _sh_ssyw_qr;}
			set { _sh_ssyw_qr = value;}
		}

		[DataMember]
        	public string	SurgeryVersionConfirmed
		{
			get { return _sh_ssbb_qr;}
			set { _sh_ssbb_qr = value;}
		}

		[DataMember]
        	public string	SkinConditionConfirmed
		{
			get { return _sh_pfwz_qr;}
			set { _sh_pfwz_qr = value;}
		}

		[DataMember]
        	public string	ManagementStatus
		{
			get { return _sh_glqk;}
			set { _sh_glqk = value;}
		}

		[DataMember]
        	public string	ConvalescencePeriod
		{
			get { return _sh_hzqx;}
			set { _sh_hzqx = value;}
		}

		[DataMember]
        	public string	OtherRemark
		{
			get { return _sh_qt;}
			set { _sh_qt = value;}
		}

		/// <summary>
		/// sh_ssys_qr is serialized under this name, unlike its English-named neighbours
		/// AnesthetistConfirmed and NurseConfirmed.
		/// </summary>
		[DataMember]
        	public Boolean	sh_ssys_qr
		{
			get { return _sh_ssys_qr;}
			set { _sh_ssys_qr = value;}
		}

		[DataMember]
        	public Boolean	AnesthetistConfirmed
		{
			get { return _sh_mzys_qr;}
			set { _sh_mzys_qr = value;}
		}

		[DataMember]
        	public Boolean	NurseConfirmed
		{
			get { return _sh_xhhs_qr;}
			set { _sh_xhhs_qr = value;}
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
		/// No other setter updates last_modified, so callers must set it themselves after changing
		/// the record.
		/// </summary>
		[DataMember]
        	public DateTime	last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}	

    }
}
