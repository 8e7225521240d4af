/*
 * Holds one resident's background health record as a data contract. It covers demographics,
 * medical and family histories, living conditions, contact phones and audit stamps. Every value
 * sits in a private field behind a plain get/set property with no checks, so any string, including
 * null, can be stored. Only the properties carry [DataMember], so serialized data uses the
 * property names and never the private field names. The ResidentId property name also appears on
 * BasicInformation, ConsultationRecord3 and sj_jkda_img.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Name given, the contract name is the class name and its namespace comes from the CLR
    /// namespace. Renaming or moving the class changes what serialized peers must match.
    /// </summary>
    [DataContract]
    public class BasicCondition
    {
		/// <summary>
		/// Strings start as string.Empty, so a newly constructed instance never hands back null.
		/// DataContractSerializer does not run field initializers when it deserializes, so a member
		/// missing from incoming data arrives as null, not empty.
		/// </summary>
		private string _grid=string.Empty;
		private string _gzdw=string.Empty;
		private string _mz=string.Empty;
		private string _mz_ssmz=string.Empty;
		private string _xx_abo=string.Empty;
		private string _xx_rh=string.Empty;
		private string _whcd=string.Empty;
		private string _zy=string.Empty;
		private string _hyzk=string.Empty;
		private string _ylfy=string.Empty;
		private string _gms=string.Empty;
		private string _pls=string.Empty;
		private string _jws_jb=string.Empty;
		private string _jws_sss=string.Empty;
		private string _jws_sss_you=string.Empty;
		private string _jws_wss=string.Empty;
		private string _jws_wss_you=string.Empty;
		private string _jws_sxs=string.Empty;
		private string _jws_sxs_you=string.Empty;
		private string _jzs_fq=string.Empty;
		private string _jzs_mq=string.Empty;
		private string _jzs_xdjm=string.Empty;
		private string _jzs_zn=string.Empty;
		private string _ycb=string.Empty;
		private string _mxb=string.Empty;
		private string _cjqk=string.Empty;
		private string _sh_cfpf=string.Empty;
		private string _sh_rl=string.Empty;
		private string _sh_ys=string.Empty;
		private string _sh_cs=string.Empty;
		private string _sh_qcl=string.Empty;
		private string _lxdh_br=string.Empty;
		private string _lxdh_lxr=string.Empty;
		private string _lxdh_jddw=string.Empty;
		private string _lxdh_zrys=string.Empty;
		/// <summary>
		/// DateTime cannot be null, so an unset date is marked by
		/// DefaultValue.DefaultValueForNullDate. Code testing for "no date" has to compare against
		/// that same member. After deserialization, a missing date is default(DateTime) rather than
		/// this value.
		/// </summary>
		private DateTime _cjrq=DefaultValue.DefaultValueForNullDate;
		private string _cjczyxm=string.Empty;
		private string _gxczyxm=string.Empty;
		private DateTime _scrq=DefaultValue.DefaultValueForNullDate;
		private string _scczyxm=string.Empty;
		private string _cjczyid=string.Empty;
		private DateTime _gxrq=DefaultValue.DefaultValueForNullDate;
		private string _scczyid=string.Empty;
		private string _cjjqid=string.Empty;
		private string _jqid=string.Empty;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// DataMember without Name or Order serializes under the property name, and members are
		/// ordered alphabetically rather than by declaration. Renaming a property changes the wire
		/// format, while reordering the declarations does not.
		/// </summary>
		[DataMember()]
		public string ResidentId
		{
			get{ return _grid; }
			set{ _grid=value; }
		}
		[DataMember()]
		public string WorkUnit
		{
			get{ return _gzdw; }
			set{ _gzdw=value; }
		}
		[DataMember()]
		public string Ethnicity
		{
			get{ return _mz; }
			set{ _mz=value; }
		}
		[DataMember()]
		public string MinorityEthnicity
		{
			get{ return _mz_ssmz; }
			set{ _mz_ssmz=value; }
		}
		[DataMember()]
		public string BloodTypeAbo
		{
			get{ return _xx_abo; }
			set{ _xx_abo=value; }
		}
		[DataMember()]
		public string BloodTypeRh
		{
			get{ return _xx_rh; }
			set{ _xx_rh=value; }
		}
		[DataMember()]
		public string EducationLevel
		{
			get{ return _whcd; }
			set{ _whcd=value; }
		}
		[DataMember()]
		public string Occupation
		{
			get{ return _zy; }
			set{ _zy=value; }
		}
		[DataMember()]
		public string MaritalStatus
		{
			get{ return _hyzk; }
			set{ _hyzk=value; }
		}
		[DataMember()]
		public string MedicalPayment
		{
			get{ return _ylfy; }
			set{ _ylfy=value; }
		}
		[DataMember()]
		public string AllergyHistory
		{
			get{ return _gms; }
			set{ _gms=value; }
		}
		[DataMember()]
		public string ExposureHistory
		{
			get{ return _pls; }
			set{ _pls=value; }
		}
		[DataMember()]
		public string PastDiseaseHistory
		{
			get{ return _jws_jb; }
			set{ _jws_jb=value; }
		}
		[DataMember()]
		public string SurgeryHistory
		{
			get{ return _jws_sss; }
			set{ _jws_sss=value; }
		}
		/// <summary>
		/// SurgeryHistoryPresent is a free string kept apart from SurgeryHistory, and the trauma
		/// and transfusion pairs work the same way. Nothing here keeps each pair consistent, so
		/// callers set both.
		/// </summary>
		[DataMember()]
		public string SurgeryHistoryPresent
		{
			get{ return _jws_sss_you; }
			set{ _jws_sss_you=value; }
		}
		[DataMember()]
		public string TraumaHistory
		{
			get{ return _jws_wss; }
			set{ _jws_wss=value; }
		}
		[DataMember()]
		public string TraumaHistoryPresent
		{
			get{ return _jws_wss_you; }
			set{ _jws_wss_you=value; }
		}
		[DataMember()]
		public string TransfusionHistory
		{
			get{ return _jws_sxs; }
			set{ _jws_sxs=value; }
		}
		[DataMember()]
		public string TransfusionHistoryPresent
		{
			get{ return _jws_sxs_you; }
			set{ _jws_sxs_you=value; }
		}
		[DataMember()]
		public string FatherFamilyHistory
		{
			get{ return _jzs_fq; }
			set{ _jzs_fq=value; }
		}
		[DataMember()]
		public string MotherFamilyHistory
		{
			get{ return _jzs_mq; }
			set{ _jzs_mq=value; }
		}
		[DataMember()]
		public string SiblingFamilyHistory
		{
			get{ return _jzs_xdjm; }
			set{ _jzs_xdjm=value; }
		}
		[DataMember()]
		public string ChildrenFamilyHistory
		{
			get{ return _jzs_zn; }
			set{ _jzs_zn=value; }
		}
		[DataMember()]
		public string HereditaryDisease
		{
			get{ return _ycb; }
			set{ _ycb=value; }
		}
		[DataMember()]
		public string ChronicDisease
		{
			get{ return _mxb; }
			set{ _mxb=value; }
		}
		[DataMember()]
		public string DisabilityStatus
		{
			get{ return _cjqk; }
			set{ _cjqk=value; }
		}
		[DataMember()]
		public string KitchenVentilation
		{
			get{ return _sh_cfpf; }
			set{ _sh_cfpf=value; }
		}
		[DataMember()]
		public string FuelType
		{
			get{ return _sh_rl; }
			set{ _sh_rl=value; }
		}
		[DataMember()]
		public string DrinkingWater
		{
			get{ return _sh_ys; }
			set{ _sh_ys=value; }
		}
		[DataMember()]
		public string Toilet
		{
			get{ return _sh_cs; }
			set{ _sh_cs=value; }
		}
		[DataMember()]
		public string LivestockPen
		{
			get{ return _sh_qcl; }
			set{ _sh_qcl=value; }
		}
		/// <summary>
		/// All four phone numbers are unvalidated strings; any format, or an empty value, is
		/// accepted as is.
		/// </summary>
		[DataMember()]
		public string PersonalPhone
		{
			get{ return _lxdh_br; }
			set{ _lxdh_br=value; }
		}
		[DataMember()]
		public string ContactPersonPhone
		{
			get{ return _lxdh_lxr; }
			set{ _lxdh_lxr=value; }
		}
		[DataMember()]
		public string ReportingUnitPhone
		{
			get{ return _lxdh_jddw; }
			set{ _lxdh_jddw=value; }
		}
		[DataMember()]
		public string ResponsibleDoctorPhone
		{
			get{ return _lxdh_zrys; }
			set{ _lxdh_zrys=value; }
		}
		/// <summary>
		/// The created, updated and deleted stamps are independent members. Setting a date does not
		/// fill the matching operator fields, and the deleted date stays at the null-date value
		/// until something assigns it.
		/// </summary>
		[DataMember()]
		public DateTime CreatedDate
		{
			get{ return _cjrq; }
			set{ _cjrq=value; }
		}
		[DataMember()]
		public string CreatedByOperatorName
		{
			get{ return _cjczyxm; }
			set{ _cjczyxm=value; }
		}
		/// <summary>
		/// For updates only the operator name is carried here. There is no updated-by-id member,
		/// unlike the created and deleted stamps.
		/// </summary>
		[DataMember()]
		public string UpdatedByOperatorName
		{
			get{ return _gxczyxm; }
			set{ _gxczyxm=value; }
		}
		[DataMember()]
		public DateTime DeletedDate
		{
			get{ return _scrq; }
			set{ _scrq=value; }
		}
		[DataMember()]
		public string DeletedByOperatorName
		{
			get{ return _scczyxm; }
			set{ _scczyxm=value; }
		}
		[DataMember()]
		public string CreatedByOperatorId
		{
			get{ return _cjczyid; }
			set{ _cjczyid=value; }
		}
		[DataMember()]
		public DateTime UpdatedDate
		{
			get{ return _gxrq; }
			set{ _gxrq=value; }
		}
		[DataMember()]
		public string DeletedByOperatorId
		{
			get{ return _scczyid; }
			set{ _scczyid=value; }
		}
		/// <summary>
		/// CreatedMachineId and MachineId are separate members, and nothing in this class copies
		/// one into the other.
		/// </summary>
		[DataMember()]
		public string CreatedMachineId
		{
			get{ return _cjjqid; }
			set{ _cjjqid=value; }
		}
		[DataMember()]
		public string MachineId
		{
			get{ return _jqid; }
			set{ _jqid=value; }
		}
		/// <summary>
		/// The lowercase property name is also the serialized member name, last_modified, so
		/// renaming it breaks data exchanged with peers. A new instance starts at the null-date
		/// value.
		/// </summary>
		[DataMember()]
		public DateTime last_modified
		{
			get{ return _last_modified; }
			set{ _last_modified=value; }
		}
	}
}
