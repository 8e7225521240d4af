/*
 * Holds one log row as a flat set of private fields, each exposed through a public get/set
 * property tagged DataMember so that DataContractSerializer can carry the object. No property
 * validates, converts or cross-checks anything: a setter stores exactly what it is given,
 * including null, and the getter returns it unchanged. Fields start at string.Empty, false or the
 * shared eroStandComm.DefaultValue constants, but those starting values apply only when the object
 * is built with new. The serialized member names are the property names, so renaming a property
 * changes the contract that every peer reads and writes.
 */
using System.Runtime.Serialization;
using System;
using eroStandComm;

namespace Database
{
	#region 产科入院登记日志
	//实体类
	[DataContractAttribute]
	public class AdmissionLogRecord
	{	
		/// <summary>
		/// Backing store for RecordId. Like every field here it is private and has no DataMember
		/// attribute, so only the property is serialized and field names never appear in the
		/// payload.
		/// </summary>
		private string _rzid=string.Empty;	
		private string _czyid=string.Empty;	
		private string _czyxm=string.Empty;	
		/// <summary>
		/// DateTime is a value type and cannot hold null, so each date field starts at
		/// DefaultValue.DefaultValueForNullDate; any test for an unset date must compare against
		/// that same constant, not against null.
		/// </summary>
		private System.DateTime _rq=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private string _status=string.Empty;	
		private string _rzbz=string.Empty;	
		private string _yhid=string.Empty;	
		private string _ckid=string.Empty;	
		private string _grid=string.Empty;	
		private string _jzkh=string.Empty;	
		private string _patientid=string.Empty;	
		private string _daid=string.Empty;	
		private string _dyb=string.Empty;	
		private string _dybid=string.Empty;	
		private string _brly=string.Empty;	
		private System.DateTime _ryrq=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private string _ryfs=string.Empty;	
		/// <summary>
		/// These six decimal fields back the properties from SkinCareScore through
		/// TemperatureScore. They start at the shared DefaultValueForDecimal constant rather than a
		/// literal, so code that asks whether a value was supplied must compare with that constant.
		/// </summary>
		private decimal _tgcl_sc=eroStandComm.DefaultValue.DefaultValueForDecimal;	
		private decimal _tgcl_tz=eroStandComm.DefaultValue.DefaultValueForDecimal;	
		private decimal _tgcl_xy1=eroStandComm.DefaultValue.DefaultValueForDecimal;	
		private decimal _tgcl_xy2=eroStandComm.DefaultValue.DefaultValueForDecimal;	
		private decimal _tgcl_xl=eroStandComm.DefaultValue.DefaultValueForDecimal;	
		private decimal _tgcl_tw=eroStandComm.DefaultValue.DefaultValueForDecimal;	
		private string _ry_zd=string.Empty;	
		private string _ryksmc=string.Empty;	
		private string _ryksid=string.Empty;	
		private string _ry_zyh=string.Empty;	
		private string _ry_bcid=string.Empty;	
		private string _ry_bfh=string.Empty;	
		private string _ry_bch=string.Empty;	
		private string _bqdj=string.Empty;	
		private string _zdid=string.Empty;	
		private string _fzqy=string.Empty;	
		/// <summary>
		/// Six groups, from _zl_fxpg down to _vte_fxpg, share one shape: a bool, an int total and a
		/// string grade with a common prefix. The class stores the three members of a group
		/// independently.
		/// </summary>
		private bool _zl_fxpg=false;	
		/// <summary>
		/// Integer scores start at DefaultValue.DefaultValueForInt, so an untouched score and a
		/// score set to that same number look identical to a reader.
		/// </summary>
		private int _zl_fxpg_zf=eroStandComm.DefaultValue.DefaultValueForInt;	
		private string _zl_fxpg_dj=string.Empty;	
		private bool _dd_fxpg=false;	
		private int _dd_fxpg_zf=eroStandComm.DefaultValue.DefaultValueForInt;	
		private string _dd_fxpg_dj=string.Empty;	
		private bool _yc_fxpg=false;	
		private int _yc_fxpg_zf=eroStandComm.DefaultValue.DefaultValueForInt;	
		private string _yc_fxpg_dj=string.Empty;	
		/// <summary>
		/// This bool falls outside the triple pattern. It has no score or grade of its own and is
		/// not derived from the _yc_fxpg group next to it, so callers set it separately.
		/// </summary>
		private bool _ry_yc_gw=false;	
		private bool _dg_fxpg=false;	
		private int _dg_fxpg_zf=eroStandComm.DefaultValue.DefaultValueForInt;	
		private string _dg_fxpg_dj=string.Empty;	
		private bool _tt_fxpg=false;	
		private int _tt_fxpg_zf=eroStandComm.DefaultValue.DefaultValueForInt;	
		private string _tt_fxpg_dj=string.Empty;	
		private bool _vte_fxpg=false;	
		private int _vte_fxpg_zf=eroStandComm.DefaultValue.DefaultValueForInt;	
		private string _vte_fxpg_dj=string.Empty;	
		private bool _hlpg=false;	
		private string _pgid=string.Empty;	
		private string _hljb=string.Empty;	
		private string _cwys=string.Empty;	
		private string _cwysid=string.Empty;	
		private string _zrhs=string.Empty;	
		private string _zrhsid=string.Empty;	
		/// <summary>
		/// Another DateTime kept at the null-date constant until set; the bool fields nearby do not
		/// change it.
		/// </summary>
		private System.DateTime _mcyj=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private bool _sbsc=false;	
		private string _sbsc_yz=string.Empty;	
		/// <summary>
		/// An int stored next to the string _sbsc_yz. The two are written and read separately, and
		/// nothing keeps their values in step.
		/// </summary>
		private int _sbsc_yz2=eroStandComm.DefaultValue.DefaultValueForInt;	
		private string _sbsc_scsd=string.Empty;	
		private System.DateTime _sbsc_scrq=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private string _sbsc_scdwid=string.Empty;	
		private string _sbsc_scdwmc=string.Empty;	
		/// <summary>
		/// Each result string is paired with a bool that follows it (_sbsc_hiv_yxqz here,
		/// _sbsc_tp_yxqz for the next pair). No code computes the bool from the string, so the
		/// caller must set both.
		/// </summary>
		private string _sbsc_hiv_jg=string.Empty;	
		private bool _sbsc_hiv_yxqz=false;	
		private string _sbsc_tp_jg=string.Empty;	
		private bool _sbsc_tp_yxqz=false;	
		/// <summary>
		/// The five strings from _sbsc_hbsag to _sbsc_hbcab have no flag of their own; the single
		/// bool _sbsc_yg_yxqz after them is the only boolean in that run and is also set on its
		/// own.
		/// </summary>
		private string _sbsc_hbsag=string.Empty;	
		private string _sbsc_hbsab=string.Empty;	
		private string _sbsc_hbeag=string.Empty;	
		private string _sbsc_hbeab=string.Empty;	
		private string _sbsc_hbcab=string.Empty;	
		private bool _sbsc_yg_yxqz=false;	
		private string _process=string.Empty;	
		private bool _fmdj=false;	
		private System.DateTime _fmrq=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private bool _cy=false;	
		private System.DateTime _cy_rq=eroStandComm.DefaultValue.DefaultValueForNullDate;	
		private string _zlxg=string.Empty;	
		private string _cy_zd=string.Empty;	
		private string _cy_yz=string.Empty;	
		private string _cy_djksmc=string.Empty;	
		private string _cy_djksid=string.Empty;	
		private string _cy_djys=string.Empty;	
		private string _cy_djysid=string.Empty;	
		private string _bzsm=string.Empty;	
		private string _dwid=string.Empty;	
		/// <summary>
		/// A byte, so any state code stored here must fit in 0 to 255.
		/// </summary>
		private byte _zt=eroStandComm.DefaultValue.DefaultValueForByte;	
		/// <summary>
		/// No setter in the class updates this timestamp when another property changes; whatever
		/// persists the row has to set last_modified itself.
		/// </summary>
		private System.DateTime _last_modified=eroStandComm.DefaultValue.DefaultValueForNullDate;	

	/// <summary>
	/// Field initializers run only through this constructor. DataContractSerializer creates
	/// instances without calling any constructor, so after deserialization a member missing from
	/// the payload is null, false or zero instead of string.Empty or a DefaultValue constant.
	/// </summary>
	public AdmissionLogRecord(){}
		
		/// <summary>
		/// No Name or Order is given, so the element name is the property name.
		/// DataContractSerializer writes members in ordinal alphabetical order, so moving a
		/// property within the class leaves the payload unchanged.
		/// </summary>
		[DataMemberAttribute]
		public string RecordId
		{		
			
			get{return _rzid;}
			set{_rzid=value;}
		
		}
		
		[DataMemberAttribute]
		public string OperatorId
		{		
			
			get{return _czyid;}
			set{_czyid=value;}
		
		}
		
		[DataMemberAttribute]
		public string OperatorName
		{		
			
			get{return _czyxm;}
			set{_czyxm=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime RecordDate
		{		
			
			get{return _rq;}
			set{_rq=value;}
		
		}
		
		/// <summary>
		/// Lower-case names such as status, patientid, process and last_modified are serialized
		/// exactly as written. Under ordinal ordering they sort after every name that starts with
		/// an upper-case letter, and peers that match by name depend on this casing.
		/// </summary>
		[DataMemberAttribute]
		public string status
		{		
			
			get{return _status;}
			set{_status=value;}
		
		}
		
		[DataMemberAttribute]
		public string RecordRemark
		{		
			
			get{return _rzbz;}
			set{_rzbz=value;}
		
		}
		
		[DataMemberAttribute]
		public string UserId
		{		
			
			get{return _yhid;}
			set{_yhid=value;}
		
		}
		
		[DataMemberAttribute]
		public string CheckId
		{		
			
			get{return _ckid;}
			set{_ckid=value;}
		
		}
		
		[DataMemberAttribute]
		public string PersonId
		{		
			
			get{return _grid;}
			set{_grid=value;}
		
		}
		
		[DataMemberAttribute]
		public string MedicalCardNo
		{		
			
			get{return _jzkh;}
			set{_jzkh=value;}
		
		}
		
		[DataMemberAttribute]
		public string patientid
		{		
			
			get{return _patientid;}
			set{_patientid=value;}
		
		}
		
		[DataMemberAttribute]
		public string ArchiveId
		{		
			
			get{return _daid;}
			set{_daid=value;}
		
		}
		
		[DataMemberAttribute]
		public string PrintTemplate
		{		
			
			get{return _dyb;}
			set{_dyb=value;}
		
		}
		
		/// <summary>
		/// Stored apart from PrintTemplate. The two strings are independent, and changing one
		/// leaves the other as it was.
		/// </summary>
		[DataMemberAttribute]
		public string dybid
		{		
			
			get{return _dybid;}
			set{_dybid=value;}
		
		}
		
		[DataMemberAttribute]
		public string PatientSource
		{		
			
			get{return _brly;}
			set{_brly=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime AdmissionDate
		{		
			
			get{return _ryrq;}
			set{_ryrq=value;}
		
		}
		
		[DataMemberAttribute]
		public string AdmissionMethod
		{		
			
			get{return _ryfs;}
			set{_ryfs=value;}
		
		}
		
		/// <summary>
		/// Being decimal, these values serialize as xs:decimal and keep exact digits: 36.5 goes out
		/// as 36.5, with no binary floating-point rounding.
		/// </summary>
		[DataMemberAttribute]
		public decimal SkinCareScore
		{		
			
			get{return _tgcl_sc;}
			set{_tgcl_sc=value;}
		
		}
		
		[DataMemberAttribute]
		public decimal WeightScore
		{		
			
			get{return _tgcl_tz;}
			set{_tgcl_tz=value;}
		
		}
		
		[DataMemberAttribute]
		public decimal BloodPressure1Score
		{		
			
			get{return _tgcl_xy1;}
			set{_tgcl_xy1=value;}
		
		}
		
		[DataMemberAttribute]
		public decimal BloodPressure2Score
		{		
			
			get{return _tgcl_xy2;}
			set{_tgcl_xy2=value;}
		
		}
		
		[DataMemberAttribute]
		public decimal PulseScore
		{		
			
			get{return _tgcl_xl;}
			set{_tgcl_xl=value;}
		
		}
		
		[DataMemberAttribute]
		public decimal TemperatureScore
		{		
			
			get{return _tgcl_tw;}
			set{_tgcl_tw=value;}
		
		}
		
		[DataMemberAttribute]
		public string AdmissionDiagnosis
		{		
			
			get{return _ry_zd;}
			set{_ry_zd=value;}
		
		}
		
		[DataMemberAttribute]
		public string AdmissionDeptName
		{		
			
			get{return _ryksmc;}
			set{_ryksmc=value;}
		
		}
		
		[DataMemberAttribute]
		public string ryksid
		{		
			
			get{return _ryksid;}
			set{_ryksid=value;}
		
		}
		
		[DataMemberAttribute]
		public string InpatientNo
		{		
			
			get{return _ry_zyh;}
			set{_ry_zyh=value;}
		
		}
		
		[DataMemberAttribute]
		public string ry_bcid
		{		
			
			get{return _ry_bcid;}
			set{_ry_bcid=value;}
		
		}
		
		[DataMemberAttribute]
		public string RoomNo
		{		
			
			get{return _ry_bfh;}
			set{_ry_bfh=value;}
		
		}
		
		[DataMemberAttribute]
		public string BedNumber
		{		
			
			get{return _ry_bch;}
			set{_ry_bch=value;}
		
		}
		
		[DataMemberAttribute]
		public string ConditionLevel
		{		
			
			get{return _bqdj;}
			set{_bqdj=value;}
		
		}
		
		[DataMemberAttribute]
		public string DiagnosisId
		{		
			
			get{return _zdid;}
			set{_zdid=value;}
		
		}
		
		[DataMemberAttribute]
		public string AssignedArea
		{		
			
			get{return _fzqy;}
			set{_fzqy=value;}
		
		}
		
		/// <summary>
		/// Clearing a flag such as this one does not reset the matching score or grade, so a false
		/// flag can sit next to a score and grade left over from an earlier assignment.
		/// </summary>
		[DataMemberAttribute]
		public bool TherapyRiskAssessed
		{		
			
			get{return _zl_fxpg;}
			set{_zl_fxpg=value;}
		
		}
		
		[DataMemberAttribute]
		public int TherapyRiskScore
		{		
			
			get{return _zl_fxpg_zf;}
			set{_zl_fxpg_zf=value;}
		
		}
		
		[DataMemberAttribute]
		public string TherapyRiskGrade
		{		
			
			get{return _zl_fxpg_dj;}
			set{_zl_fxpg_dj=value;}
		
		}
		
		[DataMemberAttribute]
		public bool FallRiskAssessed
		{		
			
			get{return _dd_fxpg;}
			set{_dd_fxpg=value;}
		
		}
		
		[DataMemberAttribute]
		public int FallRiskScore
		{		
			
			get{return _dd_fxpg_zf;}
			set{_dd_fxpg_zf=value;}
		
		}
		
		[DataMemberAttribute]
		public string FallRiskGrade
		{		
			
			get{return _dd_fxpg_dj;}
			set{_dd_fxpg_dj=value;}
		
		}
		
		[DataMemberAttribute]
		public bool PressureRiskAssessed
		{		
			
			get{return _yc_fxpg;}
			set{_yc_fxpg=value;}
		
		}
		
		[DataMemberAttribute]
		public int PressureRiskScore
		{		
			
			get{return _yc_fxpg_zf;}
			set{_yc_fxpg_zf=value;}
		
		}
		
		[DataMemberAttribute]
		public string PressureRiskGrade
		{		
			
			get{return _yc_fxpg_dj;}
			set{_yc_fxpg_dj=value;}
		
		}
		
		/// <summary>
		/// Independent of PressureRiskAssessed, PressureRiskScore and PressureRiskGrade; no getter
		/// derives it from them.
		/// </summary>
		[DataMemberAttribute]
		public bool HighPressureRisk
		{		
			
			get{return _ry_yc_gw;}
			set{_ry_yc_gw=value;}
		
		}
		
		[DataMemberAttribute]
		public bool NutritionRiskAssessed
		{		
			
			get{return _dg_fxpg;}
			set{_dg_fxpg=value;}
		
		}
		
		[DataMemberAttribute]
		public int NutritionRiskScore
		{		
			
			get{return _dg_fxpg_zf;}
			set{_dg_fxpg_zf=value;}
		
		}
		
		[DataMemberAttribute]
		public string NutritionRiskGrade
		{		
			
			get{return _dg_fxpg_dj;}
			set{_dg_fxpg_dj=value;}
		
		}
		
		[DataMemberAttribute]
		public bool ThrombosisRiskAssessed
		{		
			
			get{return _tt_fxpg;}
			set{_tt_fxpg=value;}
		
		}
		
		[DataMemberAttribute]
		public int ThrombosisRiskScore
		{		
			
			get{return _tt_fxpg_zf;}
			set{_tt_fxpg_zf=value;}
		
		}
		
		[DataMemberAttribute]
		public string ThrombosisRiskGrade
		{		
			
			get{return _tt_fxpg_dj;}
			set{_tt_fxpg_dj=value;}
		
		}
		
		[DataMemberAttribute]
		public bool VteRiskAssessed
		{		
			
			get{return _vte_fxpg;}
			set{_vte_fxpg=value;}
		
		}
		
		[DataMemberAttribute]
		public int VteRiskScore
		{		
			
			get{return _vte_fxpg_zf;}
			set{_vte_fxpg_zf=value;}
		
		}
		
		[DataMemberAttribute]
		public string VteRiskGrade
		{		
			
			get{return _vte_fxpg_dj;}
			set{_vte_fxpg_dj=value;}
		
		}
		
		[DataMemberAttribute]
		public bool NursingAssessed
		{		
			
			get{return _hlpg;}
			set{_hlpg=value;}
		
		}
		
		[DataMemberAttribute]
		public string AssessmentId
		{		
			
			get{return _pgid;}
			set{_pgid=value;}
		
		}
		
		[DataMemberAttribute]
		public string NursingLevel
		{		
			
			get{return _hljb;}
			set{_hljb=value;}
		
		}
		
		[DataMemberAttribute]
		public string AttendingDoctor
		{		
			
			get{return _cwys;}
			set{_cwys=value;}
		
		}
		
		[DataMemberAttribute]
		public string AttendingDoctorId
		{		
			
			get{return _cwysid;}
			set{_cwysid=value;}
		
		}
		
		[DataMemberAttribute]
		public string ResponsibleNurse
		{		
			
			get{return _zrhs;}
			set{_zrhs=value;}
		
		}
		
		[DataMemberAttribute]
		public string ResponsibleNurseId
		{		
			
			get{return _zrhsid;}
			set{_zrhsid=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime DischargeNoticeDate
		{		
			
			get{return _mcyj;}
			set{_mcyj=value;}
		
		}
		
		[DataMemberAttribute]
		public bool InfectionScreened
		{		
			
			get{return _sbsc;}
			set{_sbsc=value;}
		
		}
		
		[DataMemberAttribute]
		public string ScreeningOrder
		{		
			
			get{return _sbsc_yz;}
			set{_sbsc_yz=value;}
		
		}
		
		/// <summary>
		/// Unlike ScreeningOrder this is an int, so it serializes as a number, and a payload
		/// holding non-numeric text for it fails to deserialize.
		/// </summary>
		[DataMemberAttribute]
		public int ScreeningOrderCount
		{		
			
			get{return _sbsc_yz2;}
			set{_sbsc_yz2=value;}
		
		}
		
		[DataMemberAttribute]
		public string ScreeningSpecimen
		{		
			
			get{return _sbsc_scsd;}
			set{_sbsc_scsd=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime ScreeningDate
		{		
			
			get{return _sbsc_scrq;}
			set{_sbsc_scrq=value;}
		
		}
		
		[DataMemberAttribute]
		public string sbsc_scdwid
		{		
			
			get{return _sbsc_scdwid;}
			set{_sbsc_scdwid=value;}
		
		}
		
		[DataMemberAttribute]
		public string ScreeningUnitName
		{		
			
			get{return _sbsc_scdwmc;}
			set{_sbsc_scdwmc=value;}
		
		}
		
		[DataMemberAttribute]
		public string HivResult
		{		
			
			get{return _sbsc_hiv_jg;}
			set{_sbsc_hiv_jg=value;}
		
		}
		
		/// <summary>
		/// Reads back only what a caller stored. It is never computed from HivResult, and the same
		/// holds for SyphilisPositive with SyphilisResult.
		/// </summary>
		[DataMemberAttribute]
		public bool HivPositive
		{		
			
			get{return _sbsc_hiv_yxqz;}
			set{_sbsc_hiv_yxqz=value;}
		
		}
		
		[DataMemberAttribute]
		public string SyphilisResult
		{		
			
			get{return _sbsc_tp_jg;}
			set{_sbsc_tp_jg=value;}
		
		}
		
		[DataMemberAttribute]
		public bool SyphilisPositive
		{		
			
			get{return _sbsc_tp_yxqz;}
			set{_sbsc_tp_yxqz=value;}
		
		}
		
		[DataMemberAttribute]
		public string sbsc_hbsag
		{		
			
			get{return _sbsc_hbsag;}
			set{_sbsc_hbsag=value;}
		
		}
		
		[DataMemberAttribute]
		public string HbsAbResult
		{		
			
			get{return _sbsc_hbsab;}
			set{_sbsc_hbsab=value;}
		
		}
		
		[DataMemberAttribute]
		public string sbsc_hbeag
		{		
			
			get{return _sbsc_hbeag;}
			set{_sbsc_hbeag=value;}
		
		}
		
		[DataMemberAttribute]
		public string sbsc_hbeab
		{		
			
			get{return _sbsc_hbeab;}
			set{_sbsc_hbeab=value;}
		
		}
		
		[DataMemberAttribute]
		public string HbcAbResult
		{		
			
			get{return _sbsc_hbcab;}
			set{_sbsc_hbcab=value;}
		
		}
		
		/// <summary>
		/// The one bool covering the five hepatitis result strings above; it changes only when
		/// assigned directly.
		/// </summary>
		[DataMemberAttribute]
		public bool HbvPositive
		{		
			
			get{return _sbsc_yg_yxqz;}
			set{_sbsc_yg_yxqz=value;}
		
		}
		
		[DataMemberAttribute]
		public string process
		{		
			
			get{return _process;}
			set{_process=value;}
		
		}
		
		[DataMemberAttribute]
		public bool FollowUpRegistered
		{		
			
			get{return _fmdj;}
			set{_fmdj=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime FollowUpDate
		{		
			
			get{return _fmrq;}
			set{_fmrq=value;}
		
		}
		
		/// <summary>
		/// Setting Discharged does not fill DischargeDate, so a true flag can appear with the date
		/// still at the null-date constant, and the reverse can happen too.
		/// </summary>
		[DataMemberAttribute]
		public bool Discharged
		{		
			
			get{return _cy;}
			set{_cy=value;}
		
		}
		
		[DataMemberAttribute]
		public System.DateTime DischargeDate
		{		
			
			get{return _cy_rq;}
			set{_cy_rq=value;}
		
		}
		
		[DataMemberAttribute]
		public string TreatmentChange
		{		
			
			get{return _zlxg;}
			set{_zlxg=value;}
		
		}
		
		[DataMemberAttribute]
		public string DischargeDiagnosis
		{		
			
			get{return _cy_zd;}
			set{_cy_zd=value;}
		
		}
		
		[DataMemberAttribute]
		public string DischargeOrder
		{		
			
			get{return _cy_yz;}
			set{_cy_yz=value;}
		
		}
		
		[DataMemberAttribute]
		public string DischargeDeptName
		{		
			
			get{return _cy_djksmc;}
			set{_cy_djksmc=value;}
		
		}
		
		[DataMemberAttribute]
		public string cy_djksid
		{		
			
			get{return _cy_djksid;}
			set{_cy_djksid=value;}
		
		}
		
		[DataMemberAttribute]
		public string DischargeDoctor
		{		
			
			get{return _cy_djys;}
			set{_cy_djys=value;}
		
		}
		
		[DataMemberAttribute]
		public string DischargeDoctorId
		{		
			
			get{return _cy_djysid;}
			set{_cy_djysid=value;}
		
		}
		
		[DataMemberAttribute]
		public string Remarks
		{		
			
			get{return _bzsm;}
			set{_bzsm=value;}
		
		}
		
		[DataMemberAttribute]
		public string UnitId
		{		
			
			get{return _dwid;}
			set{_dwid=value;}
		
		}
		
		/// <summary>
		/// Assigning from an int needs an explicit cast. An unchecked cast of 256 wraps to 0, and
		/// one of 300 gives 44.
		/// </summary>
		[DataMemberAttribute]
		public byte State
		{		
			
			get{return _zt;}
			set{_zt=value;}
		
		}
		
		/// <summary>
		/// Serialized under this exact lower-case name. Nothing in the class refreshes it when
		/// other properties are set.
		/// </summary>
		[DataMemberAttribute]
		public System.DateTime last_modified
		{		
			
			get{return _last_modified;}
			set{_last_modified=value;}
		
		}
		
	}
	#endregion
}
