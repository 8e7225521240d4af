/*
 * Holds one case record as a data contract. It covers the person's birth and family details,
 * parent contacts, and the reporting unit and doctor. It has the same decimal-plus-text assay
 * results as sj_xsesc_syxk, then recheck, treatment, confirmation and case-closing stages. Each
 * stage is a flag or date with name and id fields beside it, all plain independent properties. No
 * setter advances a stage, stamps a time or checks that earlier stages were filled.
 */
using System;
namespace Database
{
	[System.Runtime.Serialization.DataContractAttribute()]
	public class sj_xsesc_yxeza
	{
		string _yhid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UserId
		{
			get{return _yhid;}
			set{_yhid = value;}
		}

		string _zaid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CaseId
		{
			get{return _zaid;}
			set{_zaid = value;}
		}

		string _etid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string EntryId
		{
			get{return _etid;}
			set{_etid = value;}
		}

		string _xm = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PatientName
		{
			get{return _xm;}
			set{_xm = value;}
		}

		string _xb = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string Gender
		{
			get{return _xb;}
			set{_xb = value;}
		}

		/// <summary>
		/// BirthDate starts at the shared null-date default. Because DataContractSerializer skips
		/// initializers, a missing BirthDate deserializes as default(DateTime) rather than that
		/// value.
		/// </summary>
		DateTime  _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  BirthDate
		{
			get{return _csrq;}
			set{_csrq = value;}
		}

		string _csyz = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string BirthPlace
		{
			get{return _csyz;}
			set{_csyz = value;}
		}

		/// <summary>
		/// BirthPlace (string) and BirthPlaceCode (int) are stored separately; setting one neither
		/// derives nor validates the other. BirthPlaceCode starts at DefaultValueForInt.
		/// </summary>
		int _csyz2 = eroStandComm.DefaultValue.DefaultValueForInt;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public int BirthPlaceCode
		{
			get{return _csyz2;}
			set{_csyz2 = value;}
		}

		/// <summary>
		/// BirthWeight is a decimal with no unit or range check. It starts at
		/// DefaultValueForDecimal, so an unset weight cannot be told apart from one set to that
		/// value.
		/// </summary>
		decimal _cstz = eroStandComm.DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal BirthWeight
		{
			get{return _cstz;}
			set{_cstz = value;}
		}

		string _dabh = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FileNumber
		{
			get{return _dabh;}
			set{_dabh = value;}
		}

		/// <summary>
		/// FamilyResidenceAreaId, FamilyAreaId and FamilyAreaName are three independent strings.
		/// The name is not looked up from either id, so changing an id leaves the stored name as it
		/// was.
		/// </summary>
		string _jtzz_arrdqid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FamilyResidenceAreaId
		{
			get{return _jtzz_arrdqid;}
			set{_jtzz_arrdqid = value;}
		}

		string _jtzz_dqid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FamilyAreaId
		{
			get{return _jtzz_dqid;}
			set{_jtzz_dqid = value;}
		}

		string _jtzz_dqfhmc = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FamilyAreaName
		{
			get{return _jtzz_dqfhmc;}
			set{_jtzz_dqfhmc = value;}
		}

		string _jtzz_mx = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FamilyAddress
		{
			get{return _jtzz_mx;}
			set{_jtzz_mx = value;}
		}

		/// <summary>
		/// mq_grid and fq_grid sit beside MotherPhone and FatherPhone as plain strings, and each is
		/// set independently.
		/// </summary>
		string _mq_grid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string mq_grid
		{
			get{return _mq_grid;}
			set{_mq_grid = value;}
		}

		string _mq_lxdh = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string MotherPhone
		{
			get{return _mq_lxdh;}
			set{_mq_lxdh = value;}
		}

		string _fq_grid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string fq_grid
		{
			get{return _fq_grid;}
			set{_fq_grid = value;}
		}

		string _fq_lxdh = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string FatherPhone
		{
			get{return _fq_lxdh;}
			set{_fq_lxdh = value;}
		}

		string _cxdwmc = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ReportingUnitName
		{
			get{return _cxdwmc;}
			set{_cxdwmc = value;}
		}

		string _cxdwid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ReportingUnitId
		{
			get{return _cxdwid;}
			set{_cxdwid = value;}
		}

		string _cxys = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ReportingDoctor
		{
			get{return _cxys;}
			set{_cxys = value;}
		}

		string _cxysid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string cxysid
		{
			get{return _cxysid;}
			set{_cxysid = value;}
		}

		/// <summary>
		/// ReportingTime is not filled when the reporting unit or doctor is set; all of these are
		/// assigned separately.
		/// </summary>
		DateTime  _cxsj = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  ReportingTime
		{
			get{return _cxsj;}
			set{_cxsj = value;}
		}

		/// <summary>
		/// The four assay values match those in sj_xsesc_syxk by name and type, but nothing copies
		/// values between the two classes. Each decimal agrees with its text counterpart only when
		/// both are set.
		/// </summary>
		decimal _pku = eroStandComm.DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal PkuResult
		{
			get{return _pku;}
			set{_pku = value;}
		}

		string _pku_jg = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string PkuResultText
		{
			get{return _pku_jg;}
			set{_pku_jg = value;}
		}

		decimal _ch = eroStandComm.DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal ChResult
		{
			get{return _ch;}
			set{_ch = value;}
		}

		string _ch_jg = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ChResultText
		{
			get{return _ch_jg;}
			set{_ch_jg = value;}
		}

		decimal _g6pd = eroStandComm.DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal G6pdResult
		{
			get{return _g6pd;}
			set{_g6pd = value;}
		}

		string _g6pd_jg = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string G6pdResultText
		{
			get{return _g6pd_jg;}
			set{_g6pd_jg = value;}
		}

		decimal _cah = eroStandComm.DefaultValue.DefaultValueForDecimal;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public decimal CahResult
		{
			get{return _cah;}
			set{_cah = value;}
		}

		string _cah_jg = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CahResultText
		{
			get{return _cah_jg;}
			set{_cah_jg = value;}
		}

		string _jcjl = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ExamConclusion
		{
			get{return _jcjl;}
			set{_jcjl = value;}
		}

		/// <summary>
		/// ExamTime is separate from ExamConclusion, so a conclusion can be present while the time
		/// still holds the null-date default.
		/// </summary>
		DateTime  _jcjl_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  ExamTime
		{
			get{return _jcjl_sj;}
			set{_jcjl_sj = value;}
		}

		/// <summary>
		/// IsRechecked, IsTreated and IsCaseClosed all start false. Their dates and unit names keep
		/// their defaults until set, so a flag can be true while its date still holds the null-date
		/// default.
		/// </summary>
		bool _fc = false;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool IsRechecked
		{
			get{return _fc;}
			set{_fc = value;}
		}

		DateTime  _fc_fcsj = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  RecheckTime
		{
			get{return _fc_fcsj;}
			set{_fc_fcsj = value;}
		}

		string _fc_fcdwmc = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string RecheckUnitName
		{
			get{return _fc_fcdwmc;}
			set{_fc_fcdwmc = value;}
		}

		bool _zl = false;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool IsTreated
		{
			get{return _zl;}
			set{_zl = value;}
		}

		DateTime  _zl_kssj = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  TreatmentStartTime
		{
			get{return _zl_kssj;}
			set{_zl_kssj = value;}
		}

		string _zl_dwmc = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string TreatmentUnitName
		{
			get{return _zl_dwmc;}
			set{_zl_dwmc = value;}
		}

		/// <summary>
		/// ConfirmReasonId and ConfirmReason are independent strings, like the other id and name
		/// pairs here, and nothing keeps the text matching the id.
		/// </summary>
		string _jdyyid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ConfirmReasonId
		{
			get{return _jdyyid;}
			set{_jdyyid = value;}
		}

		string _jdyy = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ConfirmReason
		{
			get{return _jdyy;}
			set{_jdyy = value;}
		}

		string _jdys = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ConfirmDoctor
		{
			get{return _jdys;}
			set{_jdys = value;}
		}

		string _jdysid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string jdysid
		{
			get{return _jdysid;}
			set{_jdysid = value;}
		}

		DateTime  _jdrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  ConfirmDate
		{
			get{return _jdrq;}
			set{_jdrq = value;}
		}

		/// <summary>
		/// Closing is recorded by IsCaseClosed together with the reason, time, closer and unit
		/// fields. Setting IsCaseClosed back to false does not clear those fields, so earlier
		/// closing data remains.
		/// </summary>
		bool _ja = false;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public bool IsCaseClosed
		{
			get{return _ja;}
			set{_ja = value;}
		}

		string _ja_yy = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CloseReason
		{
			get{return _ja_yy;}
			set{_ja_yy = value;}
		}

		DateTime  _ja_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  CloseTime
		{
			get{return _ja_sj;}
			set{_ja_sj = value;}
		}

		string _ja_ys = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CloserName
		{
			get{return _ja_ys;}
			set{_ja_ys = value;}
		}

		string _ja_ysid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ja_ysid
		{
			get{return _ja_ysid;}
			set{_ja_ysid = value;}
		}

		string _ja_dwmc = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string CloseUnitName
		{
			get{return _ja_dwmc;}
			set{_ja_dwmc = value;}
		}

		string _ja_dwid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string ja_dwid
		{
			get{return _ja_dwid;}
			set{_ja_dwid = value;}
		}

		/// <summary>
		/// UnitId is distinct from ReportingUnitId and ja_dwid, and none of them is derived from
		/// another.
		/// </summary>
		string _dwid = string.Empty;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public string UnitId
		{
			get{return _dwid;}
			set{_dwid = value;}
		}

		/// <summary>
		/// Status is a byte (0 to 255) that starts at DefaultValueForByte. A deserialized object
		/// missing it gets 0, since field initializers are skipped, and 0 may not equal that
		/// default.
		/// </summary>
		byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public byte Status
		{
			get{return _zt;}
			set{_zt = value;}
		}

		/// <summary>
		/// Renaming any DataMember property here, including lower-case ones such as last_modified,
		/// changes the serialized member name, so data written under the old name no longer maps
		/// onto it. Members are written in alphabetical order, not declaration order.
		/// </summary>
		DateTime  _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

		[System.Runtime.Serialization.DataMemberAttribute()]
		public DateTime  last_modified
		{
			get{return _last_modified;}
			set{_last_modified = value;}
		}



	}
}
