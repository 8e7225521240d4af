/*
 * Holds one person's record as a flat data contract. Each private field starts at an empty string,
 * false or a DefaultValue constant, and a matching [DataMember] property reads and writes it
 * without checks. Only the properties take part in data contract serialization, under their own
 * names, so the property names form the exchanged shape and the field names stay internal. No
 * method here computes, validates or relates one value to another, so identity, address,
 * vaccination and history values agree only as far as the code that sets them makes them agree.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
		/// <summary>
		/// With no Name or Namespace given, DataContractSerializer uses the class name and a
		/// default namespace built from the CLR namespace Database, so renaming either changes the
		/// contract that serialized data expects.
		/// </summary>
		[DataContract]
	public class PersonalInfo{
		/// <summary>
		/// Every field has a non-null value after new, but DataContractSerializer runs neither
		/// field initializers nor the constructor when deserializing. A member missing from the
		/// input therefore leaves its field at the CLR default: null, zero, false or
		/// DateTime.MinValue.
		/// </summary>
		private string _yhid = string.Empty;
		private string _grid = string.Empty;
		private string _xm = string.Empty;
		private string _xb = string.Empty;
		private string _sfz_lx = string.Empty;
		private string _sfz_hm = string.Empty;
		/// <summary>
		/// Dates start at DefaultValue.DefaultValueForNullDate, so an unset BirthDate on a new
		/// object equals that constant, while a deserialized object missing the member holds
		/// DateTime.MinValue instead.
		/// </summary>
		private DateTime _csrq = DefaultValue.DefaultValueForNullDate;
		private string _cxfl = string.Empty;
		private string _czfl = string.Empty;
		private string _hjfl = string.Empty;
		private string _mz = string.Empty;
		private string _whcd = string.Empty;
		private string _gj = string.Empty;
		/// <summary>
		/// The _hkdz_ fields back the Registered* properties and the _jtzz_ fields back the Home*
		/// properties. Id, path id, name and detail are stored separately, and nothing here checks
		/// that they describe the same region.
		/// </summary>
		private string _hkdz_dqid = string.Empty;
		private string _hkdz_arrdqid = string.Empty;
		private string _hkdz_dqfhmc = string.Empty;
		private string _hkdz_mx = string.Empty;
		private string _jtzz_dqid = string.Empty;
		private string _jtzz_arrdqid = string.Empty;
		private string _jtzz_dqfhmc = string.Empty;
		private string _jtzz_mx = string.Empty;
		/// <summary>
		/// Byte fields hold only 0 to 255, and the setters take byte, so a caller narrowing a
		/// larger number must deal with overflow before assigning.
		/// </summary>
		private byte _yjs_cc = DefaultValue.DefaultValueForByte;
		private string _yjs_jq = string.Empty;
		private string _yjs_zq = string.Empty;
		private string _yjs_s = string.Empty;
		private string _yjs_l = string.Empty;
		private string _yjs_tj = string.Empty;
		private string _yjs_xk = string.Empty;
		private bool _yjs_jj = false;
		private string _yjs_jj_n = string.Empty;
		private byte _yjs_jj_y = DefaultValue.DefaultValueForByte;
		private bool _yjs_jj_ssjj = false;
		/// <summary>
		/// The _ycs_ byte fields back the Past* properties and ycs_xsesw as independent values, and
		/// PastChronicCount is not computed from the others.
		/// </summary>
		private byte _ycs_yc = DefaultValue.DefaultValueForByte;
		private byte _ycs_cc = DefaultValue.DefaultValueForByte;
		private byte _ycs_ydzc = DefaultValue.DefaultValueForByte;
		private byte _ycs_pgc = DefaultValue.DefaultValueForByte;
		private byte _ycs_zrlc = DefaultValue.DefaultValueForByte;
		private byte _ycs_rglc = DefaultValue.DefaultValueForByte;
		private byte _ycs_ywlc = DefaultValue.DefaultValueForByte;
		private byte _ycs_zqyc = DefaultValue.DefaultValueForByte;
		private byte _ycs_gwy = DefaultValue.DefaultValueForByte;
		private byte _ycs_ptt = DefaultValue.DefaultValueForByte;
		private byte _ycs_zc = DefaultValue.DefaultValueForByte;
		private byte _ycs_nc = DefaultValue.DefaultValueForByte;
		private byte _ycs_ssc = DefaultValue.DefaultValueForByte;
		private byte _ycs_st = DefaultValue.DefaultValueForByte;
		private byte _ycs_sc = DefaultValue.DefaultValueForByte;
		private byte _ycs_xsesw = DefaultValue.DefaultValueForByte;
		private byte _ycs_qxe_sl = DefaultValue.DefaultValueForByte;
		private string _ycs_qxe_qxys = string.Empty;
		private byte _ycs_zn_n = DefaultValue.DefaultValueForByte;
		private byte _ycs_zn_v = DefaultValue.DefaultValueForByte;
		private string _ycs_mcfmfs = string.Empty;
		/// <summary>
		/// PastDiagnosisDate and PastTreatmentDate are stored apart from their method strings, so a
		/// date may be set while the paired method is empty, or the reverse.
		/// </summary>
		private DateTime _ycs_mcfmsj = DefaultValue.DefaultValueForNullDate;
		private string _ycs_qc_rszzfs = string.Empty;
		private DateTime _ycs_qc_rszzsj = DefaultValue.DefaultValueForNullDate;
		private string _ycs_qt = string.Empty;
		private string _bs_grs = string.Empty;
		private string _xx_abo = string.Empty;
		private string _xx_rh = string.Empty;
		private string _bz = string.Empty;
		/// <summary>
		/// Status is a plain byte with no enum attached, and any meaning of its values rests with
		/// callers.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _dwid = string.Empty;
		/// <summary>
		/// No other setter touches this field, so code that changes the record must set
		/// last_modified itself.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		
		/// <summary>
		/// Chains only to object; all starting values come from the field initializers, which run
		/// before this body.
		/// </summary>
		public PersonalInfo():base(){}
		
		/// <summary>
		/// Every property is a pass-through: assigning null stores null over the empty-string
		/// default, and the property name becomes the serialized member name.
		/// </summary>
		[DataMember]
		public string UserId{get {return _yhid;}set{ _yhid = value;}}
		[DataMember]
		public string PersonId{get {return _grid;}set{ _grid = value;}}
		[DataMember]
		public string FullName{get {return _xm;}set{ _xm = value;}}
		[DataMember]
		public string Gender{get {return _xb;}set{ _xb = value;}}
		[DataMember]
		public string IdType{get {return _sfz_lx;}set{ _sfz_lx = value;}}
		[DataMember]
		public string IdNumber{get {return _sfz_hm;}set{ _sfz_hm = value;}}
		[DataMember]
		public DateTime BirthDate{get {return _csrq;}set{ _csrq = value;}}
		[DataMember]
		public string CurrentResidenceType{get {return _cxfl;}set{ _cxfl = value;}}
		[DataMember]
		public string ResidenceKind{get {return _czfl;}set{ _czfl = value;}}
		[DataMember]
		public string RegistrationType{get {return _hjfl;}set{ _hjfl = value;}}
		[DataMember]
		public string Ethnicity{get {return _mz;}set{ _mz = value;}}
		[DataMember]
		public string EducationLevel{get {return _whcd;}set{ _whcd = value;}}
		[DataMember]
		public string Nationality{get {return _gj;}set{ _gj = value;}}
		[DataMember]
		public string RegisteredRegionId{get {return _hkdz_dqid;}set{ _hkdz_dqid = value;}}
		[DataMember]
		public string RegisteredRegionPathId{get {return _hkdz_arrdqid;}set{ _hkdz_arrdqid = value;}}
		[DataMember]
		public string RegisteredRegionName{get {return _hkdz_dqfhmc;}set{ _hkdz_dqfhmc = value;}}
		[DataMember]
		public string RegisteredAddress{get {return _hkdz_mx;}set{ _hkdz_mx = value;}}
		[DataMember]
		public string HomeRegionId{get {return _jtzz_dqid;}set{ _jtzz_dqid = value;}}
		[DataMember]
		public string HomeRegionPathId{get {return _jtzz_arrdqid;}set{ _jtzz_arrdqid = value;}}
		[DataMember]
		public string HomeRegionName{get {return _jtzz_dqfhmc;}set{ _jtzz_dqfhmc = value;}}
		[DataMember]
		public string HomeAddress{get {return _jtzz_mx;}set{ _jtzz_mx = value;}}
		[DataMember]
		public byte VaccineDoses{get {return _yjs_cc;}set{ _yjs_cc = value;}}
		[DataMember]
		public string VaccineName{get {return _yjs_jq;}set{ _yjs_jq = value;}}
		[DataMember]
		public string VaccineManufacturer{get {return _yjs_zq;}set{ _yjs_zq = value;}}
		[DataMember]
		public string VaccineSite{get {return _yjs_s;}set{ _yjs_s = value;}}
		[DataMember]
		public string VaccineLot{get {return _yjs_l;}set{ _yjs_l = value;}}
		[DataMember]
		public string ExamSummary{get {return _yjs_tj;}set{ _yjs_tj = value;}}
		[DataMember]
		public string VaccineSchedule{get {return _yjs_xk;}set{ _yjs_xk = value;}}
		[DataMember]
		public bool IsImmunized{get {return _yjs_jj;}set{ _yjs_jj = value;}}
		[DataMember]
		public string ImmunizationNote{get {return _yjs_jj_n;}set{ _yjs_jj_n = value;}}
		[DataMember]
		public byte ImmunizationYear{get {return _yjs_jj_y;}set{ _yjs_jj_y = value;}}
		[DataMember]
		public bool IsRecentlyImmunized{get {return _yjs_jj_ssjj;}set{ _yjs_jj_ssjj = value;}}
		[DataMember]
		public byte PastInfection{get {return _ycs_yc;}set{ _ycs_yc = value;}}
		[DataMember]
		public byte PastCardiac{get {return _ycs_cc;}set{ _ycs_cc = value;}}
		[DataMember]
		public byte PastStroke{get {return _ycs_ydzc;}set{ _ycs_ydzc = value;}}
		[DataMember]
		public byte PastPulmonary{get {return _ycs_pgc;}set{ _ycs_pgc = value;}}
		[DataMember]
		public byte PastKidney{get {return _ycs_zrlc;}set{ _ycs_zrlc = value;}}
		[DataMember]
		public byte PastFractures{get {return _ycs_rglc;}set{ _ycs_rglc = value;}}
		[DataMember]
		public byte PastAllergy{get {return _ycs_ywlc;}set{ _ycs_ywlc = value;}}
		[DataMember]
		public byte PastEpilepsy{get {return _ycs_zqyc;}set{ _ycs_zqyc = value;}}
		[DataMember]
		public byte PastGoiter{get {return _ycs_gwy;}set{ _ycs_gwy = value;}}
		[DataMember]
		public byte PastTumor{get {return _ycs_ptt;}set{ _ycs_ptt = value;}}
		[DataMember]
		public byte PastTrauma{get {return _ycs_zc;}set{ _ycs_zc = value;}}
		[DataMember]
		public byte PastNeuro{get {return _ycs_nc;}set{ _ycs_nc = value;}}
		[DataMember]
		public byte PastSurgery{get {return _ycs_ssc;}set{ _ycs_ssc = value;}}
		[DataMember]
		public byte PastStomach{get {return _ycs_st;}set{ _ycs_st = value;}}
		[DataMember]
		public byte PastSkin{get {return _ycs_sc;}set{ _ycs_sc = value;}}
		/// <summary>
		/// This member keeps the lowercase name ycs_xsesw, which is also its serialized member
		/// name, so renaming the property changes the contract.
		/// </summary>
		[DataMember]
		public byte ycs_xsesw{get {return _ycs_xsesw;}set{ _ycs_xsesw = value;}}
		[DataMember]
		public byte PastDisabilityLevel{get {return _ycs_qxe_sl;}set{ _ycs_qxe_sl = value;}}
		[DataMember]
		public string PastDisabilityCauses{get {return _ycs_qxe_qxys;}set{ _ycs_qxe_qxys = value;}}
		[DataMember]
		public byte PastChronicCount{get {return _ycs_zn_n;}set{ _ycs_zn_n = value;}}
		[DataMember]
		public byte PastChronicLevel{get {return _ycs_zn_v;}set{ _ycs_zn_v = value;}}
		[DataMember]
		public string PastDiagnosisMethod{get {return _ycs_mcfmfs;}set{ _ycs_mcfmfs = value;}}
		[DataMember]
		public DateTime PastDiagnosisDate{get {return _ycs_mcfmsj;}set{ _ycs_mcfmsj = value;}}
		[DataMember]
		public string PastTreatmentMethod{get {return _ycs_qc_rszzfs;}set{ _ycs_qc_rszzfs = value;}}
		[DataMember]
		public DateTime PastTreatmentDate{get {return _ycs_qc_rszzsj;}set{ _ycs_qc_rszzsj = value;}}
		[DataMember]
		public string PastOther{get {return _ycs_qt;}set{ _ycs_qt = value;}}
		[DataMember]
		public string FamilyHistory{get {return _bs_grs;}set{ _bs_grs = value;}}
		[DataMember]
		public string BloodType{get {return _xx_abo;}set{ _xx_abo = value;}}
		[DataMember]
		public string RhFactor{get {return _xx_rh;}set{ _xx_rh = value;}}
		[DataMember]
		public string Remark{get {return _bz;}set{ _bz = value;}}
		[DataMember]
		public byte Status{get {return _zt;}set{ _zt = value;}}
		[DataMember]
		public string UnitId{get {return _dwid;}set{ _dwid = value;}}
		/// <summary>
		/// Serialized under this exact lowercase name. With no Order set, DataContractSerializer
		/// writes members alphabetically rather than in declaration order.
		/// </summary>
		[DataMember]
		public DateTime last_modified{get {return _last_modified;}set{ _last_modified = value;}}

	}
}
