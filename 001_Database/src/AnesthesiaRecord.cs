/*
 * Holds one anesthesia checklist record as a plain data-contract object. Each private field backs
 * one public read/write property marked [DataMember], and serializers read and write the record
 * through those properties. The properties neither validate nor depend on each other, so they can
 * be set in any order and each returns exactly what was stored. The record links to other data
 * only through identifier strings such as AnesthesiaId, HospitalCaseId, UserId and UnitId.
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
    /// 麻醉评估表
    /// </summary> 
    [DataContract]
    public class AnesthesiaRecord
    {
		/// <summary>
		/// The fields start at string.Empty, false or the DefaultValue constants.
		/// DataContractSerializer creates instances without running constructors or field
		/// initializers, so after deserialization a member missing from the payload is null, false,
		/// 0 or default(DateTime) instead of these starting values.
		/// </summary>
		private string  			_rzid=string.Empty;
        private string  			_czyid=string.Empty;
        private string  			_czyxm=string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot hold null, so an unset date starts at
        /// DefaultValue.DefaultValueForNullDate; to check whether RecordDate was filled in, compare
        /// it with that value.
        /// </summary>
        private DateTime  			_rq=DefaultValue.DefaultValueForNullDate;
        private string  			_status=string.Empty;
        private string  			_rzbz=string.Empty;
        private string  			_yhid=string.Empty;
        private string  			_mzid=string.Empty;
        private string  			_hcid=string.Empty;
        /// <summary>
        /// Most confirmation items are strings, so any text is accepted, and the setters also
        /// accept null. Only the three sign-off fields further down are Boolean.
        /// </summary>
        private string  			_mz_brxx_qr=string.Empty;
        private string  			_mz_ssfs_qr=string.Empty;
        private string  			_mz_ssbw_qr=string.Empty;
        private string  			_mz_sszq_qr=string.Empty;
        private string  			_mz_mzzq_qr=string.Empty;
        private string  			_mz_mzfs_qr=string.Empty;
        private string  			_mz_mzsb_qr=string.Empty;
        private string  			_mz_jmtd_qr=string.Empty;
        private string  			_mz_gms_qr=string.Empty;
        private string  			_mz_kjps_qr=string.Empty;
        private string  			_mz_yqsb_qr=string.Empty;
        private string  			_mz_pfwz_qr=string.Empty;
        private string  			_mz_sypf_qr=string.Empty;
        private string  			_mz_knqd_qr=string.Empty;
        /// <summary>
        /// AnticoagulantReportRemark is stored apart from AnticoagulantConfirmed, and setting one
        /// never checks or changes the other. The same holds for RiskConfirmed and
        /// RiskReportRemark.
        /// </summary>
        private string  			_mz_knqd_sb_zb=string.Empty;
        private string  			_mz_wxfx_qr=string.Empty;
        private string  			_mz_wxfx_sb_zb=string.Empty;
        private string  			_mz_sqbx_qr=string.Empty;
        private string  			_mz_sxty_qr=string.Empty;
        private string  			_mz_yxzl_qr=string.Empty;
        private string  			_mz_jt_qr=string.Empty;
        private string  			_mz_tnzr_qr=string.Empty;
        private string  			_mz_qt=string.Empty;
        /// <summary>
        /// The three sign-off flags start false, so a newly built record reads as not yet confirmed
        /// until each flag is set.
        /// </summary>
        private Boolean  			_mz_ssys_qr=false;
        private Boolean  			_mz_mzys_qr=false;
        private Boolean  			_mz_xhhs_qr=false;
        /// <summary>
        /// Because StateCode is a Byte, only 0 through 255 fit; its starting value comes from
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        private Byte  				_zt=DefaultValue.DefaultValueForByte;
        private string  			_dwid=string.Empty;
        private DateTime  			_last_modified=DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// The empty public parameterless constructor lets serializers and binders that need one
        /// create instances. All starting values come from the field initializers.
        /// </summary>
        public AnesthesiaRecord ()
        {
        }

		/// <summary>
		/// Only members marked [DataMember] are serialized. With no Name or Order given, each is
		/// written under its property name, and DataContractSerializer orders members
		/// alphabetically rather than in declaration order.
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

		/// <summary>
		/// The lowercase name status is also the serialized member name, so renaming the property
		/// changes what clients see on the wire.
		/// </summary>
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
        	public string	AnesthesiaId
		{
			get { return _mzid;}
			set { _mzid = value;}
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
			get { return _mz_brxx_qr;}
			set { _mz_brxx_qr = value;}
		}

		[DataMember]
        	public string	SurgeryMethodConfirmed
		{
			get { return _mz_ssfs_qr;}
			set { _mz_ssfs_qr = value;}
		}

		[DataMember]
        	public string	SurgerySiteConfirmed
		{
			get { return _mz_ssbw_qr;}
			set { _mz_ssbw_qr = value;}
		}

		[DataMember]
        	public string	SurgeryPeriodConfirmed
		{
			get { return _mz_sszq_qr;}
			set { _mz_sszq_qr = value;}
		}

		[DataMember]
        	public string	AnesthesiaPeriodConfirmed
		{
			get { return _mz_mzzq_qr;}
			set { _mz_mzzq_qr = value;}
		}

		[DataMember]
        	public string	AnesthesiaMethodConfirmed
		{
			get { return _mz_mzfs_qr;}
			set { _mz_mzfs_qr = value;}
		}

		[DataMember]
        	public string	AnesthesiaEquipmentConfirmed
		{
			get { return _mz_mzsb_qr;}
			set { _mz_mzsb_qr = value;}
		}

		[DataMember]
        	public string	VenousAccessConfirmed
		{
			get { return _mz_jmtd_qr;}
			set { _mz_jmtd_qr = value;}
		}

		[DataMember]
        	public string	AllergyHistoryConfirmed
		{
			get { return _mz_gms_qr;}
			set { _mz_gms_qr = value;}
		}

		[DataMember]
        	public string	AssessmentConfirmed
		{
			get { return _mz_kjps_qr;}
			set { _mz_kjps_qr = value;}
		}

		[DataMember]
        	public string	InstrumentConfirmed
		{
			get { return _mz_yqsb_qr;}
			set { _mz_yqsb_qr = value;}
		}

		[DataMember]
        	public string	SkinConditionConfirmed
		{
			get { return _mz_pfwz_qr;}
			set { _mz_pfwz_qr = value;}
		}

		[DataMember]
        	public string	DrugUseConfirmed
		{
			get { return _mz_sypf_qr;}
			set { _mz_sypf_qr = value;}
		}

		[DataMember]
        	public string	AnticoagulantConfirmed
		{
			get { return _mz_knqd_qr;}
			set { _mz_knqd_qr = value;}
		}

		[DataMember]
        	public string	AnticoagulantReportRemark
		{
			get { return _mz_knqd_sb_zb;}
			set { _mz_knqd_sb_zb = value;}
		}

		[DataMember]
        	public string	RiskConfirmed
		{
			get { return _mz_wxfx_qr;}
			set { _mz_wxfx_qr = value;}
		}

		[DataMember]
        	public string	RiskReportRemark
		{
			get { return _mz_wxfx_sb_zb;}
			set { _mz_wxfx_sb_zb = value;}
		}

		[DataMember]
        	public string	ConsentFormConfirmed
		{
			get { return _mz_sqbx_qr;}
			set { _mz_sqbx_qr = value;}
		}

		/// <summary>
		/// Exposed under the field's own name, so mz_sxty_qr is also the serialized member name.
		/// </summary>
		[DataMember]
        	public string	mz_sxty_qr
		{
			get { return _mz_sxty_qr;}
			set { _mz_sxty_qr = value;}
		}

		[DataMember]
        	public string	ImagingDataConfirmed
		{
			get { return _mz_yxzl_qr;}
			set { _mz_yxzl_qr = value;}
		}

		[DataMember]
        	public string	ExaminationConfirmed
		{
			get { return _mz_jt_qr;}
			set { _mz_jt_qr = value;}
		}

		[DataMember]
        	public string	PreparationConfirmed
		{
			get { return _mz_tnzr_qr;}
			set { _mz_tnzr_qr = value;}
		}

		[DataMember]
        	public string	OtherRemark
		{
			get { return _mz_qt;}
			set { _mz_qt = value;}
		}

		/// <summary>
		/// mz_ssys_qr keeps the field's name, unlike AnesthetistConfirmed and NurseConfirmed beside
		/// it, and is serialized under that name.
		/// </summary>
		[DataMember]
        	public Boolean	mz_ssys_qr
		{
			get { return _mz_ssys_qr;}
			set { _mz_ssys_qr = value;}
		}

		[DataMember]
        	public Boolean	AnesthetistConfirmed
		{
			get { return _mz_mzys_qr;}
			set { _mz_mzys_qr = value;}
		}

		[DataMember]
        	public Boolean	NurseConfirmed
		{
			get { return _mz_xhhs_qr;}
			set { _mz_xhhs_qr = value;}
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
		/// No setter in this class updates last_modified, so a caller that changes the record must
		/// set it explicitly.
		/// </summary>
		[DataMember]
        	public DateTime	last_modified
		{
			get { return _last_modified;}
			set { _last_modified = value;}
		}	

    }
}
