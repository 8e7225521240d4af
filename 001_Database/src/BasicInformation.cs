/*
 * Holds a resident's core registration record as a data contract. It carries identity, birth date,
 * ID document, region pairs, care assignments, population-group flags, status, and separate
 * cancellation, closure and death blocks. The fields inside each block are independent; nothing
 * ties a flag such as IsCancelled to its date, reason or operator, so a caller that sets one must
 * fill the rest itself. Strings start empty, dates at DefaultValue.DefaultValueForNullDate, bools
 * false, and Status and Weight at DefaultValue defaults. Only the [DataMember] properties are
 * serialized.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name defaults to BasicInformation, taken from the class name.
    /// </summary>
    [DataContract]
    public class BasicInformation
    {
		/// <summary>
		/// The defaults below apply only to newly constructed instances. Deserialization skips
		/// field initializers, so a missing string member arrives as null.
		/// </summary>
		private string _grid=string.Empty;
		private string _dabh=string.Empty;
		private string _xm=string.Empty;
		private string _xb=string.Empty;
		/// <summary>
		/// A BirthDate equal to DefaultValue.DefaultValueForNullDate means none was set. It is an
		/// ordinary DateTime, so nothing stops it from being used as a real date.
		/// </summary>
		private DateTime _csrq=DefaultValue.DefaultValueForNullDate;
		private string _sfz_lx=string.Empty;
		private string _sfz_hm=string.Empty;
		/// <summary>
		/// Each region is held as an id plus a name in separate fields. Changing the id does not
		/// update the name, so the two can disagree.
		/// </summary>
		private string _hkd_dqid=string.Empty;
		private string _hkd_dqfhmc=string.Empty;
		private string _jtzz_dqid=string.Empty;
		private string _jtzz_dqfhmc=string.Empty;
		private string _jtzz_mx=string.Empty;
		private string _gsd_dqid=string.Empty;
		private string _gsd_dqfhmc=string.Empty;
		private string _gsd_xiang=string.Empty;
		private string _gsd_cun=string.Empty;
		private string _lxr=string.Empty;
		private string _czlx=string.Empty;
		/// <summary>
		/// The four group flags are independent bools, so one resident may have several set at
		/// once.
		/// </summary>
		private bool _et=false;
		private bool _mxbr=false;
		private bool _lnr=false;
		private bool _jsbr=false;
		private string _jddwid=string.Empty;
		private string _jddwmc=string.Empty;
		private string _jdys=string.Empty;
		private string _zrys=string.Empty;
		/// <summary>
		/// Status is a single byte (0 to 255) starting at DefaultValue.DefaultValueForByte; this
		/// class does not restrict which values are allowed.
		/// </summary>
		private Byte _zt=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Version is typed as a DateTime, not a counter, so any comparison of versions is a
		/// comparison of timestamps.
		/// </summary>
		private DateTime _bbh=DefaultValue.DefaultValueForNullDate;
		private string _dwid=string.Empty;
		private bool _zd=false;
		/// <summary>
		/// Cancellation block: the flag, time, reason, unit id and name, and operator name and id
		/// are all set separately.
		/// </summary>
		private bool _zc=false;
		private DateTime _zc_sj=DefaultValue.DefaultValueForNullDate;
		private string _zc_yy=string.Empty;
		private string _zc_dwid=string.Empty;
		private string _zc_dwmc=string.Empty;
		private string _zc_czyxm=string.Empty;
		private string _zc_czyid=string.Empty;
		/// <summary>
		/// The closure block mirrors the cancellation block. Its operator id is exposed as
		/// ja_cyzid, and that spelling is also its serialized member name.
		/// </summary>
		private bool _ja=false;
		private DateTime _ja_sj=DefaultValue.DefaultValueForNullDate;
		private string _ja_yy=string.Empty;
		private string _ja_dwid=string.Empty;
		private string _ja_dwmc=string.Empty;
		private string _ja_czyxm=string.Empty;
		private string _ja_cyzid=string.Empty;
		/// <summary>
		/// IsDeceased is separate from IsDeathRegistered and from the death date, cause and place
		/// fields; setting one leaves the others unchanged.
		/// </summary>
		private bool _sd=false;
		private DateTime _jdrq=DefaultValue.DefaultValueForNullDate;
		private string _zrjgmc=string.Empty;
		private string _zrjgid=string.Empty;
		/// <summary>
		/// Weight is a decimal starting at DefaultValue.DefaultValueForDecimal, with no unit or
		/// range enforced.
		/// </summary>
		private decimal _zlwzl=DefaultValue.DefaultValueForDecimal;
		private bool _dabh_xd=false;
		private bool _jw_sc=false;
		private string _img_person=string.Empty;
		private DateTime _swrq=DefaultValue.DefaultValueForNullDate;
		private string _swyy=string.Empty;
		private bool _swdj=false;
		private string _swdd=string.Empty;
		[DataMember()]
		public string ResidentId
		{
			get{ return _grid; }
			set{ _grid=value; }
		}
		[DataMember()]
		public string RecordNumber
		{
			get{ return _dabh; }
			set{ _dabh=value; }
		}
		[DataMember()]
		public string PersonName
		{
			get{ return _xm; }
			set{ _xm=value; }
		}
		[DataMember()]
		public string Gender
		{
			get{ return _xb; }
			set{ _xb=value; }
		}
		[DataMember()]
		public DateTime BirthDate
		{
			get{ return _csrq; }
			set{ _csrq=value; }
		}
		[DataMember()]
		public string IdCardType
		{
			get{ return _sfz_lx; }
			set{ _sfz_lx=value; }
		}
		[DataMember()]
		public string IdCardNumber
		{
			get{ return _sfz_hm; }
			set{ _sfz_hm=value; }
		}
		[DataMember()]
		public string HouseholdRegionId
		{
			get{ return _hkd_dqid; }
			set{ _hkd_dqid=value; }
		}
		[DataMember()]
		public string HouseholdRegionName
		{
			get{ return _hkd_dqfhmc; }
			set{ _hkd_dqfhmc=value; }
		}
		[DataMember()]
		public string ResidenceRegionId
		{
			get{ return _jtzz_dqid; }
			set{ _jtzz_dqid=value; }
		}
		[DataMember()]
		public string ResidenceRegionName
		{
			get{ return _jtzz_dqfhmc; }
			set{ _jtzz_dqfhmc=value; }
		}
		[DataMember()]
		public string ResidenceDetailAddress
		{
			get{ return _jtzz_mx; }
			set{ _jtzz_mx=value; }
		}
		[DataMember()]
		public string CurrentRegionId
		{
			get{ return _gsd_dqid; }
			set{ _gsd_dqid=value; }
		}
		[DataMember()]
		public string CurrentRegionName
		{
			get{ return _gsd_dqfhmc; }
			set{ _gsd_dqfhmc=value; }
		}
		/// <summary>
		/// Some properties keep raw names such as gsd_xiang, jddwid, zc_dwid, ja_dwid, dabh_xd and
		/// img_person. Those exact names are what get serialized, so renaming any of them changes
		/// the contract.
		/// </summary>
		[DataMember()]
		public string gsd_xiang
		{
			get{ return _gsd_xiang; }
			set{ _gsd_xiang=value; }
		}
		[DataMember()]
		public string CurrentVillage
		{
			get{ return _gsd_cun; }
			set{ _gsd_cun=value; }
		}
		[DataMember()]
		public string ContactPerson
		{
			get{ return _lxr; }
			set{ _lxr=value; }
		}
		[DataMember()]
		public string OperationType
		{
			get{ return _czlx; }
			set{ _czlx=value; }
		}
		[DataMember()]
		public bool IsHighRisk
		{
			get{ return _et; }
			set{ _et=value; }
		}
		[DataMember()]
		public bool IsChronicPatient
		{
			get{ return _mxbr; }
			set{ _mxbr=value; }
		}
		[DataMember()]
		public bool IsElderly
		{
			get{ return _lnr; }
			set{ _lnr=value; }
		}
		[DataMember()]
		public bool IsMentalPatient
		{
			get{ return _jsbr; }
			set{ _jsbr=value; }
		}
		[DataMember()]
		public string jddwid
		{
			get{ return _jddwid; }
			set{ _jddwid=value; }
		}
		[DataMember()]
		public string RegisteringUnitName
		{
			get{ return _jddwmc; }
			set{ _jddwmc=value; }
		}
		[DataMember()]
		public string RegisteringDoctor
		{
			get{ return _jdys; }
			set{ _jdys=value; }
		}
		[DataMember()]
		public string ResponsibleDoctor
		{
			get{ return _zrys; }
			set{ _zrys=value; }
		}
		[DataMember()]
		public Byte Status
		{
			get{ return _zt; }
			set{ _zt=value; }
		}
		[DataMember()]
		public DateTime Version
		{
			get{ return _bbh; }
			set{ _bbh=value; }
		}
		[DataMember()]
		public string UnitId
		{
			get{ return _dwid; }
			set{ _dwid=value; }
		}
		[DataMember()]
		public bool IsKeyPopulation
		{
			get{ return _zd; }
			set{ _zd=value; }
		}
		[DataMember()]
		public bool IsCancelled
		{
			get{ return _zc; }
			set{ _zc=value; }
		}
		[DataMember()]
		public DateTime CancellationDate
		{
			get{ return _zc_sj; }
			set{ _zc_sj=value; }
		}
		[DataMember()]
		public string CancellationReason
		{
			get{ return _zc_yy; }
			set{ _zc_yy=value; }
		}
		[DataMember()]
		public string zc_dwid
		{
			get{ return _zc_dwid; }
			set{ _zc_dwid=value; }
		}
		[DataMember()]
		public string CancellationUnitName
		{
			get{ return _zc_dwmc; }
			set{ _zc_dwmc=value; }
		}
		[DataMember()]
		public string CancellationOperatorName
		{
			get{ return _zc_czyxm; }
			set{ _zc_czyxm=value; }
		}
		[DataMember()]
		public string CancellationOperatorId
		{
			get{ return _zc_czyid; }
			set{ _zc_czyid=value; }
		}
		[DataMember()]
		public bool IsClosed
		{
			get{ return _ja; }
			set{ _ja=value; }
		}
		[DataMember()]
		public DateTime ClosureDate
		{
			get{ return _ja_sj; }
			set{ _ja_sj=value; }
		}
		[DataMember()]
		public string ClosureReason
		{
			get{ return _ja_yy; }
			set{ _ja_yy=value; }
		}
		[DataMember()]
		public string ja_dwid
		{
			get{ return _ja_dwid; }
			set{ _ja_dwid=value; }
		}
		[DataMember()]
		public string ClosureUnitName
		{
			get{ return _ja_dwmc; }
			set{ _ja_dwmc=value; }
		}
		[DataMember()]
		public string ClosureOperatorName
		{
			get{ return _ja_czyxm; }
			set{ _ja_czyxm=value; }
		}
		[DataMember()]
		public string ja_cyzid
		{
			get{ return _ja_cyzid; }
			set{ _ja_cyzid=value; }
		}
		[DataMember()]
		public bool IsDeceased
		{
			get{ return _sd; }
			set{ _sd=value; }
		}
		[DataMember()]
		public DateTime RegistrationDate
		{
			get{ return _jdrq; }
			set{ _jdrq=value; }
		}
		[DataMember()]
		public string ResponsibleInstitutionName
		{
			get{ return _zrjgmc; }
			set{ _zrjgmc=value; }
		}
		[DataMember()]
		public string ResponsibleInstitutionId
		{
			get{ return _zrjgid; }
			set{ _zrjgid=value; }
		}
		[DataMember()]
		public decimal Weight
		{
			get{ return _zlwzl; }
			set{ _zlwzl=value; }
		}
		[DataMember()]
		public bool dabh_xd
		{
			get{ return _dabh_xd; }
			set{ _dabh_xd=value; }
		}
		[DataMember()]
		public bool IsUploaded
		{
			get{ return _jw_sc; }
			set{ _jw_sc=value; }
		}
		/// <summary>
		/// img_person is a plain string; this class neither loads nor checks anything it refers to.
		/// </summary>
		[DataMember()]
		public string img_person
		{
			get{ return _img_person; }
			set{ _img_person=value; }
		}
		[DataMember()]
		public DateTime DeathDate
		{
			get{ return _swrq; }
			set{ _swrq=value; }
		}
		[DataMember()]
		public string DeathCause
		{
			get{ return _swyy; }
			set{ _swyy=value; }
		}
		[DataMember()]
		public bool IsDeathRegistered
		{
			get{ return _swdj; }
			set{ _swdj=value; }
		}
		[DataMember()]
		public string DeathPlace
		{
			get{ return _swdd; }
			set{ _swdd=value; }
		}
	}
}
