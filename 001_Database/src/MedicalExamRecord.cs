/*
 * Holds one medical examination record as a flat set of private backing fields, each exposed
 * through a [DataMember] property so DataContractSerializer can carry the record as a unit. The
 * field initializers set every starting value: string.Empty for text, and the shared DefaultValue
 * members for dates, bytes, ints and decimals. The empty constructor adds nothing to them. Every
 * property is a plain pass-through: the getter returns its field and the setter overwrites it,
 * with no validation, conversion or cross-field update. Any consistency between related values,
 * such as a result and its companion note or an examiner id and name, is left to the callers that
 * fill the record.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;


namespace Database
{
	/// <summary>
	/// Opt-in contract: only members marked [DataMember] are serialized, so the private fields
	/// travel only through their properties. No Name or Namespace is given, so the contract name is
	/// the class name and its namespace is derived from the CLR namespace Database. Renaming either
	/// one changes what existing serialized data and peers expect.
	/// </summary>
	[DataContract]
	public class MedicalExamRecord
	{
		/// <summary>
		/// The body is empty because the field initializers below run before it on every new.
		/// DataContractSerializer does not call constructors or run initializers when it
		/// deserializes. A member missing from the payload therefore ends up as null,
		/// DateTime.MinValue, 0 or false, not the starting values set here.
		/// </summary>
		public MedicalExamRecord () {
		}
		
		/// <summary>
		/// Text fields start as string.Empty, so a freshly constructed record can be read, compared
		/// or concatenated without null checks. The setters do not keep that guarantee, because any
		/// string property accepts null.
		/// </summary>
		string _yhid = string.Empty;
		string _sjid = string.Empty;
		string _daid = string.Empty;
		string _jclx = string.Empty;
		string _n_grid = string.Empty;
		/// <summary>
		/// Fields whose names end in _qt sit beside a field with the same stem, as with _nkjb and
		/// _nkjb_qt, and likewise _fyyw, _zsym, _hjys, _jcjg, _n_chb and _n_xygx. Nothing in the
		/// class links a pair, so setting one leaves the other as it was.
		/// </summary>
		string _nkjb = string.Empty;
		string _nkjb_qt = string.Empty;
		string _fyyw = string.Empty;
		string _fyyw_qt = string.Empty;
		string _zsym = string.Empty;
		string _zsym_qt = string.Empty;
		string _qfyxzm = string.Empty;
		/// <summary>
		/// Every DateTime field starts at DefaultValue.DefaultValueForNullDate. DateTime is a value
		/// type and cannot hold null, so a date that still carries its initial value can only be
		/// detected by comparing against that shared member. For example, ExamDate ==
		/// DefaultValue.DefaultValueForNullDate is true on a new instance until a caller assigns a
		/// date.
		/// </summary>
		DateTime _qfsj = DefaultValue.DefaultValueForNullDate;
		string _jsrl = string.Empty;
		string _yssc = string.Empty;
		string _sysrsh = string.Empty;
		string _xy = string.Empty;
		string _xyzs = string.Empty;
		string _bdxy = string.Empty;
		string _bdxyfz = string.Empty;
		string _yj = string.Empty;
		string _yjl = string.Empty;
		string _sydp = string.Empty;
		string _dpmc = string.Empty;
		string _hjys = string.Empty;
		string _hjys_qt = string.Empty;
		string _gzyl = string.Empty;
		string _tsgx = string.Empty;
		string _jjyl = string.Empty;
		string _hyzb = string.Empty;
		/// <summary>
		/// Height, weight and the index in _tzzs are three independent strings. Assigning new
		/// height or weight text does not recompute or clear _tzzs, and no numeric parsing happens
		/// here.
		/// </summary>
		string _sg = string.Empty;
		string _tz = string.Empty;
		string _tzzs = string.Empty;
		/// <summary>
		/// Byte fields hold only 0 to 255, with no sign and no fraction. A caller converting from
		/// int must cast: an unchecked (byte)300 stores 44, and a checked cast throws
		/// OverflowException. Values above 255 or below 0 cannot be represented at all.
		/// </summary>
		Byte _xy1 = DefaultValue.DefaultValueForByte;
		Byte _xy2 = DefaultValue.DefaultValueForByte;
		string _jszt = string.Empty;
		/// <summary>
		/// Fields ending in _yc pair with the field of the same stem, for example _jszt with
		/// _jszt_yc and _fei with _fei_yc. Each half is set separately.
		/// </summary>
		string _jszt_yc = string.Empty;
		string _tstt = string.Empty;
		string _tstt_yc = string.Empty;
		string _wg = string.Empty;
		string _wg_yc = string.Empty;
		string _tsmr = string.Empty;
		string _tsmr_yc = string.Empty;
		string _pf = string.Empty;
		string _pf_yc = string.Empty;
		string _jzx = string.Empty;
		string _jzx_yc = string.Empty;
		string _zy = string.Empty;
		string _zy_yc = string.Empty;
		string _fei = string.Empty;
		string _fei_yc = string.Empty;
		string _gan = string.Empty;
		string _gan_yc = string.Empty;
		string _szjz = string.Empty;
		string _szjz_yc = string.Empty;
		string _zl = string.Empty;
		string _bsnl = string.Empty;
		string _xn = string.Empty;
		/// <summary>
		/// Another single Byte value, with the same 0 to 255 limit as _xy1 and _xy2.
		/// </summary>
		Byte _xl = DefaultValue.DefaultValueForByte;
		string _slz = string.Empty;
		string _sly = string.Empty;
		string _hj = string.Empty;
		string _bp = string.Empty;
		string _ym = string.Empty;
		string _yinj = string.Empty;
		string _gw = string.Empty;
		/// <summary>
		/// Fields ending in z and y come in pairs: _tjz/_tjy, _jjz/_jjy, _slz/_sly, _gwz/_gwy,
		/// _fg_z/_fg_y and _jsjmqz_z/_jsjmqz_y. Each side has its own storage and can be set
		/// without the other.
		/// </summary>
		Byte _tjz = DefaultValue.DefaultValueForByte;
		Byte _tjy = DefaultValue.DefaultValueForByte;
		string _fg = string.Empty;
		Byte _jjz = DefaultValue.DefaultValueForByte;
		Byte _jjy = DefaultValue.DefaultValueForByte;
		string _jsjmqz = string.Empty;
		string _bw = string.Empty;
		string _cd = string.Empty;
		string _ndxl = string.Empty;
		string _qtnkjc = string.Empty;
		string _jcjg = string.Empty;
		string _jcjg_qt = string.Empty;
		string _hqwszx = string.Empty;
		string _zxzdjg = string.Empty;
		string _yxyj = string.Empty;
		/// <summary>
		/// _jcrq, _jcjgid, _jcjgmc, _jcysid and _jcys are kept separately. Changing an id does not
		/// refresh the matching name, so a caller must update both sides together.
		/// </summary>
		DateTime _jcrq = DefaultValue.DefaultValueForNullDate;
		string _jcjgid = string.Empty;
		string _jcjgmc = string.Empty;
		string _jcysid = string.Empty;
		string _jcys = string.Empty;
		string _zz = string.Empty;
		string _zzjgid = string.Empty;
		string _zzjgmc = string.Empty;
		DateTime _zzrq = DefaultValue.DefaultValueForNullDate;
		DateTime _yyrq = DefaultValue.DefaultValueForNullDate;
		string _hbsag = string.Empty;
		string _hbsab = string.Empty;
		string _hbeag = string.Empty;
		string _hbeab = string.Empty;
		string _hbcab = string.Empty;
		/// <summary>
		/// The two decimal fields start at DefaultValue.DefaultValueForDecimal. After
		/// deserialization with the member absent they hold 0m, which may differ from that default.
		/// </summary>
		Decimal _gbzam = DefaultValue.DefaultValueForDecimal;
		Decimal _jg = DefaultValue.DefaultValueForDecimal;
		string _hivsc = string.Empty;
		string _abo = string.Empty;
		string _rh = string.Empty;
		string _mdlxt = string.Empty;
		string _ncg = string.Empty;
		string _ncg_yc = string.Empty;
		/// <summary>
		/// Four prefixed groups follow: bsxw_, tgjc_, nkjc_ and sys_. Each holds an examiner id, an
		/// examiner name and a date, and bsxw_ also carries an organisation id and a result. The
		/// groups share no storage with each other or with the top-level _jcysid/_jcys/_jcrq.
		/// </summary>
		string _bsxw_jcysid = string.Empty;
		string _bsxw_jcys = string.Empty;
		DateTime _bsxw_jcrq = DefaultValue.DefaultValueForNullDate;
		string _bsxw_jcjgid = string.Empty;
		string _bsxw_jcjg = string.Empty;
		string _tgjc_jcysid = string.Empty;
		string _tgjc_jcys = string.Empty;
		DateTime _tgjc_jcrq = DefaultValue.DefaultValueForNullDate;
		string _nkjc_jcysid = string.Empty;
		string _nkjc_jcys = string.Empty;
		DateTime _nkjc_jcrq = DefaultValue.DefaultValueForNullDate;
		string _sys_jcysid = string.Empty;
		string _sys_jcys = string.Empty;
		DateTime _sys_jcrq = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Fields with the n_ prefix are ordinary independent values. The prefix changes nothing
		/// about how they are stored or exposed.
		/// </summary>
		string _n_xygx = string.Empty;
		string _n_jwhys = string.Empty;
		string _n_zn = string.Empty;
		string _n_jws = string.Empty;
		string _n_sss = string.Empty;
		string _n_sss_mx = string.Empty;
		string _n_jzycs = string.Empty;
		string _n_ycshzgx = string.Empty;
		string _n_xbs = string.Empty;
		string _n_qksm = string.Empty;
		string _n_jqhps = string.Empty;
		string _xbts = string.Empty;
		string _xbts_yc = string.Empty;
		string _kyfjh = string.Empty;
		string _kyfjh_yc = string.Empty;
		string _xcg = string.Empty;
		string _xcg_yc = string.Empty;
		string _dzh_px = string.Empty;
		string _dzhpx_yc = string.Empty;
		string _zam = string.Empty;
		string _zam_yc = string.Empty;
		string _lqjjc = string.Empty;
		string _lqjjc_yc = string.Empty;
		string _jsjb = string.Empty;
		string _jsjb_yc = string.Empty;
		string _mdzx = string.Empty;
		string _mdscjg = string.Empty;
		string _hivzx = string.Empty;
		string _hivscjg = string.Empty;
		string _ygbmky_zx = string.Empty;
		string _ygbmky_jg = string.Empty;
		string _ygbmkt_jg = string.Empty;
		string _ygeky_jg = string.Empty;
		string _ygykt_jg = string.Empty;
		string _yghxktjg = string.Empty;
		string _ygbmxdz = string.Empty;
		string _kycxjb = string.Empty;
		string _qtjcyc = string.Empty;
		string _n_chb = string.Empty;
		string _n_chb_qt = string.Empty;
		string _n_csqx = string.Empty;
		string _n_csqx_jtbm = string.Empty;
		/// <summary>
		/// Three audit groups follow: _cjrq/_cjczyxm/_cjczyid, _gxrq/_gxczyxm/_gxczyid and
		/// _scrq/_scczyid/_scczyxm. None of them is filled automatically, so setting any other
		/// property leaves these dates and operator values untouched.
		/// </summary>
		DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		string _cjczyxm = string.Empty;
		string _cjczyid = string.Empty;
		DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
		string _gxczyxm = string.Empty;
		string _gxczyid = string.Empty;
		DateTime _scrq = DefaultValue.DefaultValueForNullDate;
		string _scczyid = string.Empty;
		string _scczyxm = string.Empty;
		/// <summary>
		/// _zt is a Byte with no enumeration behind it in this class, so any value from 0 to 255 is
		/// accepted.
		/// </summary>
		Byte _zt = DefaultValue.DefaultValueForByte;
		string _dwid = string.Empty;
		/// <summary>
		/// _last_modified is a plain field like the others. No setter here touches it when the
		/// record changes.
		/// </summary>
		DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Flags ending in _hqbj exist for bsxw, tgjc, nkjc, sysjc and jcxx, and flags ending in
		/// _yqys for the first four only. The sys group's flags use the sysjc_ prefix while its
		/// examiner fields use sys_. All start false, which is also what deserialization yields
		/// when the member is absent.
		/// </summary>
		bool _bsxw_hqbj = false;
		bool _tgjc_hqbj = false;
		bool _nkjc_hqbj = false;
		bool _sysjc_hqbj = false;
		bool _jcxx_hqbj = false;
		bool _bsxw_yqys = false;
		bool _tgjc_yqys = false;
		bool _nkjc_yqys = false;
		bool _sysjc_yqys = false;
		string _n_jws_jbmc = string.Empty;
		/// <summary>
		/// Int fields start at DefaultValue.DefaultValueForInt rather than a literal. They
		/// deserialize to 0 when absent from the payload, which may differ from that default.
		/// </summary>
		int _n_jws_jsjb_fbcs = DefaultValue.DefaultValueForInt;
		DateTime _n_jws_jsjb_fbrq = DefaultValue.DefaultValueForNullDate;
		string _shsynl = string.Empty;
		DateTime _n_sss_ssrq = DefaultValue.DefaultValueForNullDate;
		int _n_zn_n = DefaultValue.DefaultValueForInt;
		int _n_zn_v = DefaultValue.DefaultValueForInt;
		string _ycxjb_zn = string.Empty;
		string _n_xygx_qt = string.Empty;
		/// <summary>
		/// _fg_z, _fg_y and their _yc notes share the _fg stem but are separate storage. Assigning
		/// _fg does not change any of them.
		/// </summary>
		string _fg_z = string.Empty;
		string _fg_z_yc = string.Empty;
		string _fg_y = string.Empty;
		string _fg_y_yc = string.Empty;
		string _gwz = string.Empty;
		string _gwy = string.Empty;
		string _jsjmqz_z = string.Empty;
		string _jsjmqz_y = string.Empty;
		/// <summary>
		/// The remaining text fields follow the same pattern: string.Empty at start, independent
		/// storage, and no derivation from earlier fields.
		/// </summary>
		string _jbzd = string.Empty;
		string _bcbs = string.Empty;
		string _jyb_jcjy = string.Empty;
		string _jyjcxm = string.Empty;
		string _jyjc_td = string.Empty;
		string _ycxjb_zn_mc = string.Empty;

		/// <summary>
		/// Without a Name on [DataMember], each member is serialized under its property name, here
		/// UserId, never under the field name. Renaming a property therefore breaks existing
		/// serialized data. IsRequired defaults to false, so a payload that omits a member is still
		/// accepted.
		/// </summary>
		[DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		
		/// <summary>
		/// DataId is stored like any other string. The class does not override Equals or
		/// GetHashCode, so two instances with the same DataId are still unequal objects.
		/// </summary>
		[DataMember]
		public string DataId
		{
			get { return _sjid; }
			set { _sjid = value; }
		}
		
		[DataMember]
		public string ArchiveId
		{
			get { return _daid; }
			set { _daid = value; }
		}
		
		[DataMember]
		public string ExamType
		{
			get { return _jclx; }
			set { _jclx = value; }
		}
		
		/// <summary>
		/// The lowercase name n_grid is the exact serialized element name. Because no Order is set,
		/// DataContractSerializer writes members alphabetically, not in declaration order, so
		/// moving declarations does not change the output.
		/// </summary>
		[DataMember]
		public string n_grid
		{
			get { return _n_grid; }
			set { _n_grid = value; }
		}
		
		[DataMember]
		public string InternalGrade
		{
			get { return _nkjb; }
			set { _nkjb = value; }
		}
		
		[DataMember]
		public string InternalGradeOther
		{
			get { return _nkjb_qt; }
			set { _nkjb_qt = value; }
		}
		
		[DataMember]
		public string PreventiveDrug
		{
			get { return _fyyw; }
			set { _fyyw = value; }
		}
		
		[DataMember]
		public string PreventiveDrugOther
		{
			get { return _fyyw_qt; }
			set { _fyyw_qt = value; }
		}
		
		[DataMember]
		public string Symptom
		{
			get { return _zsym; }
			set { _zsym = value; }
		}
		
		[DataMember]
		public string SymptomOther
		{
			get { return _zsym_qt; }
			set { _zsym_qt = value; }
		}
		
		[DataMember]
		public string VaccinationCertNo
		{
			get { return _qfyxzm; }
			set { _qfyxzm = value; }
		}
		
		/// <summary>
		/// Returns whatever was stored, including the initial DefaultValue.DefaultValueForNullDate,
		/// so readers must compare against that member to tell an unset date.
		/// </summary>
		[DataMember]
		public DateTime IssueTime
		{
			get { return _qfsj; }
			set { _qfsj = value; }
		}
		
		[DataMember]
		public string IntakeAmount
		{
			get { return _jsrl; }
			set { _jsrl = value; }
		}
		
		[DataMember]
		public string UsedSupplies
		{
			get { return _yssc; }
			set { _yssc = value; }
		}
		
		[DataMember]
		public string sysrsh
		{
			get { return _sysrsh; }
			set { _sysrsh = value; }
		}
		
		[DataMember]
		public string Hypertension
		{
			get { return _xy; }
			set { _xy = value; }
		}
		
		[DataMember]
		public string HypertensionStatus
		{
			get { return _xyzs; }
			set { _xyzs = value; }
		}
		
		[DataMember]
		public string DiabetesStatus
		{
			get { return _bdxy; }
			set { _bdxy = value; }
		}
		
		[DataMember]
		public string DiabetesFamily
		{
			get { return _bdxyfz; }
			set { _bdxyfz = value; }
		}
		
		[DataMember]
		public string Opinion
		{
			get { return _yj; }
			set { _yj = value; }
		}
		
		[DataMember]
		public string OpinionLevel
		{
			get { return _yjl; }
			set { _yjl = value; }
		}
		
		[DataMember]
		public string Vaccine
		{
			get { return _sydp; }
			set { _sydp = value; }
		}
		
		[DataMember]
		public string VaccineName
		{
			get { return _dpmc; }
			set { _dpmc = value; }
		}
		
		[DataMember]
		public string EnvironmentalFactor
		{
			get { return _hjys; }
			set { _hjys = value; }
		}
		
		[DataMember]
		public string EnvironmentalFactorOther
		{
			get { return _hjys_qt; }
			set { _hjys_qt = value; }
		}
		
		[DataMember]
		public string WorkHazard
		{
			get { return _gzyl; }
			set { _gzyl = value; }
		}
		
		[DataMember]
		public string SpecialCondition
		{
			get { return _tsgx; }
			set { _tsgx = value; }
		}
		
		[DataMember]
		public string FamilyHistory
		{
			get { return _jjyl; }
			set { _jjyl = value; }
		}
		
		[DataMember]
		public string MaritalStatus
		{
			get { return _hyzb; }
			set { _hyzb = value; }
		}
		
		/// <summary>
		/// Height is text. Values such as "170" or "170cm" are both accepted unchanged, because
		/// nothing parses or normalises them.
		/// </summary>
		[DataMember]
		public string Height
		{
			get { return _sg; }
			set { _sg = value; }
		}
		
		[DataMember]
		public string Weight
		{
			get { return _tz; }
			set { _tz = value; }
		}
		
		[DataMember]
		public string BodyMassIndex
		{
			get { return _tzzs; }
			set { _tzzs = value; }
		}
		
		/// <summary>
		/// SystolicPressure and DiastolicPressure are set independently with no check between them.
		/// For example, 80 followed by 120 is stored exactly as given.
		/// </summary>
		[DataMember]
		public Byte SystolicPressure
		{
			get { return _xy1; }
			set { _xy1 = value; }
		}
		
		[DataMember]
		public Byte DiastolicPressure
		{
			get { return _xy2; }
			set { _xy2 = value; }
		}
		
		/// <summary>
		/// Setting MentalState does not clear MentalStateAbnormal. Changing the main value back
		/// leaves any earlier abnormal note in place until a caller overwrites it.
		/// </summary>
		[DataMember]
		public string MentalState
		{
			get { return _jszt; }
			set { _jszt = value; }
		}
		
		[DataMember]
		public string MentalStateAbnormal
		{
			get { return _jszt_yc; }
			set { _jszt_yc = value; }
		}
		
		[DataMember]
		public string BodyShape
		{
			get { return _tstt; }
			set { _tstt = value; }
		}
		
		[DataMember]
		public string BodyShapeAbnormal
		{
			get { return _tstt_yc; }
			set { _tstt_yc = value; }
		}
		
		[DataMember]
		public string Posture
		{
			get { return _wg; }
			set { _wg = value; }
		}
		
		[DataMember]
		public string PostureAbnormal
		{
			get { return _wg_yc; }
			set { _wg_yc = value; }
		}
		
		[DataMember]
		public string SkinCondition
		{
			get { return _tsmr; }
			set { _tsmr = value; }
		}
		
		[DataMember]
		public string SkinConditionAbnormal
		{
			get { return _tsmr_yc; }
			set { _tsmr_yc = value; }
		}
		
		[DataMember]
		public string Pulse
		{
			get { return _pf; }
			set { _pf = value; }
		}
		
		[DataMember]
		public string PulseAbnormal
		{
			get { return _pf_yc; }
			set { _pf_yc = value; }
		}
		
		[DataMember]
		public string LymphNode
		{
			get { return _jzx; }
			set { _jzx = value; }
		}
		
		[DataMember]
		public string LymphNodeAbnormal
		{
			get { return _jzx_yc; }
			set { _jzx_yc = value; }
		}
		
		[DataMember]
		public string HeartRhythm
		{
			get { return _zy; }
			set { _zy = value; }
		}
		
		[DataMember]
		public string HeartRhythmAbnormal
		{
			get { return _zy_yc; }
			set { _zy_yc = value; }
		}
		
		[DataMember]
		public string Lung
		{
			get { return _fei; }
			set { _fei = value; }
		}
		
		[DataMember]
		public string LungAbnormal
		{
			get { return _fei_yc; }
			set { _fei_yc = value; }
		}
		
		[DataMember]
		public string Liver
		{
			get { return _gan; }
			set { _gan = value; }
		}
		
		[DataMember]
		public string LiverAbnormal
		{
			get { return _gan_yc; }
			set { _gan_yc = value; }
		}
		
		[DataMember]
		public string Abdomen
		{
			get { return _szjz; }
			set { _szjz = value; }
		}
		
		[DataMember]
		public string AbdomenAbnormal
		{
			get { return _szjz_yc; }
			set { _szjz_yc = value; }
		}
		
		[DataMember]
		public string Bowel
		{
			get { return _zl; }
			set { _zl = value; }
		}
		
		[DataMember]
		public string ActivityLevel
		{
			get { return _bsnl; }
			set { _bsnl = value; }
		}
		
		[DataMember]
		public string Exercise
		{
			get { return _xn; }
			set { _xn = value; }
		}
		
		/// <summary>
		/// ExerciseFrequency is a Byte, so it cannot carry negative counts or values above 255.
		/// </summary>
		[DataMember]
		public Byte ExerciseFrequency
		{
			get { return _xl; }
			set { _xl = value; }
		}
		
		[DataMember]
		public string LeftEye
		{
			get { return _slz; }
			set { _slz = value; }
		}
		
		[DataMember]
		public string RightEye
		{
			get { return _sly; }
			set { _sly = value; }
		}
		
		[DataMember]
		public string Hearing
		{
			get { return _hj; }
			set { _hj = value; }
		}
		
		[DataMember]
		public string BreastExam
		{
			get { return _bp; }
			set { _bp = value; }
		}
		
		[DataMember]
		public string Alcohol
		{
			get { return _ym; }
			set { _ym = value; }
		}
		
		[DataMember]
		public string Tobacco
		{
			get { return _yinj; }
			set { _yinj = value; }
		}
		
		[DataMember]
		public string Occupation
		{
			get { return _gw; }
			set { _gw = value; }
		}
		
		/// <summary>
		/// BodyCheckLeft and BodyCheckRight are separate Byte fields, each limited to 0 to 255 on
		/// its own.
		/// </summary>
		[DataMember]
		public Byte BodyCheckLeft
		{
			get { return _tjz; }
			set { _tjz = value; }
		}
		
		[DataMember]
		public Byte BodyCheckRight
		{
			get { return _tjy; }
			set { _tjy = value; }
		}
		
		/// <summary>
		/// BloodSugar reads and writes _fg only. The LeftFundus and RightFundus properties further
		/// down use the separate _fg_z and _fg_y fields.
		/// </summary>
		[DataMember]
		public string BloodSugar
		{
			get { return _fg; }
			set { _fg = value; }
		}
		
		[DataMember]
		public Byte CardioLeft
		{
			get { return _jjz; }
			set { _jjz = value; }
		}
		
		[DataMember]
		public Byte CardioRight
		{
			get { return _jjy; }
			set { _jjy = value; }
		}
		
		[DataMember]
		public string EyeGroundStatus
		{
			get { return _jsjmqz; }
			set { _jsjmqz = value; }
		}
		
		[DataMember]
		public string Genitalia
		{
			get { return _bw; }
			set { _bw = value; }
		}
		
		[DataMember]
		public string Chest
		{
			get { return _cd; }
			set { _cd = value; }
		}
		
		[DataMember]
		public string DiseaseHistory
		{
			get { return _ndxl; }
			set { _ndxl = value; }
		}
		
		[DataMember]
		public string OtherInternalExam
		{
			get { return _qtnkjc; }
			set { _qtnkjc = value; }
		}
		
		[DataMember]
		public string ExamResult
		{
			get { return _jcjg; }
			set { _jcjg = value; }
		}
		
		[DataMember]
		public string ExamResultOther
		{
			get { return _jcjg_qt; }
			set { _jcjg_qt = value; }
		}
		
		[DataMember]
		public string LabHospital
		{
			get { return _hqwszx; }
			set { _hqwszx = value; }
		}
		
		[DataMember]
		public string ClinicalDiagnosis
		{
			get { return _zxzdjg; }
			set { _zxzdjg = value; }
		}
		
		[DataMember]
		public string ImagingOpinion
		{
			get { return _yxyj; }
			set { _yxyj = value; }
		}
		
		/// <summary>
		/// ExamDate, ExamOrgId, ExamOrgName, jcysid and ExaminerName are independent setters. An
		/// organisation id and its name stay consistent only if a caller sets both.
		/// </summary>
		[DataMember]
		public DateTime ExamDate
		{
			get { return _jcrq; }
			set { _jcrq = value; }
		}
		
		[DataMember]
		public string ExamOrgId
		{
			get { return _jcjgid; }
			set { _jcjgid = value; }
		}
		
		[DataMember]
		public string ExamOrgName
		{
			get { return _jcjgmc; }
			set { _jcjgmc = value; }
		}
		
		[DataMember]
		public string jcysid
		{
			get { return _jcysid; }
			set { _jcysid = value; }
		}
		
		[DataMember]
		public string ExaminerName
		{
			get { return _jcys; }
			set { _jcys = value; }
		}
		
		[DataMember]
		public string Diagnosis
		{
			get { return _zz; }
			set { _zz = value; }
		}
		
		[DataMember]
		public string DiagnosisOrgId
		{
			get { return _zzjgid; }
			set { _zzjgid = value; }
		}
		
		[DataMember]
		public string DiagnosisOrgName
		{
			get { return _zzjgmc; }
			set { _zzjgmc = value; }
		}
		
		[DataMember]
		public DateTime DiagnosisDate
		{
			get { return _zzrq; }
			set { _zzrq = value; }
		}
		
		[DataMember]
		public DateTime ReportDate
		{
			get { return _yyrq; }
			set { _yyrq = value; }
		}
		
		/// <summary>
		/// Serialized member names are case-sensitive. hbsag, hbeag and hbeab are written lowercase
		/// while HbsAb and HbcAb are mixed case, so a payload spelling HbsAg would not bind to
		/// hbsag.
		/// </summary>
		[DataMember]
		public string hbsag
		{
			get { return _hbsag; }
			set { _hbsag = value; }
		}
		
		[DataMember]
		public string HbsAb
		{
			get { return _hbsab; }
			set { _hbsab = value; }
		}
		
		[DataMember]
		public string hbeag
		{
			get { return _hbeag; }
			set { _hbeag = value; }
		}
		
		[DataMember]
		public string hbeab
		{
			get { return _hbeab; }
			set { _hbeab = value; }
		}
		
		[DataMember]
		public string HbcAb
		{
			get { return _hbcab; }
			set { _hbcab = value; }
		}
		
		/// <summary>
		/// Both decimal properties pass values through unchanged, with no rounding or range check
		/// applied here.
		/// </summary>
		[DataMember]
		public Decimal AfpValue
		{
			get { return _gbzam; }
			set { _gbzam = value; }
		}
		
		[DataMember]
		public Decimal ResultValue
		{
			get { return _jg; }
			set { _jg = value; }
		}
		
		[DataMember]
		public string hivsc
		{
			get { return _hivsc; }
			set { _hivsc = value; }
		}
		
		[DataMember]
		public string BloodGroup
		{
			get { return _abo; }
			set { _abo = value; }
		}
		
		[DataMember]
		public string RhFactor
		{
			get { return _rh; }
			set { _rh = value; }
		}
		
		[DataMember]
		public string EcgResult
		{
			get { return _mdlxt; }
			set { _mdlxt = value; }
		}
		
		[DataMember]
		public string Ultrasound
		{
			get { return _ncg; }
			set { _ncg = value; }
		}
		
		[DataMember]
		public string UltrasoundAbnormal
		{
			get { return _ncg_yc; }
			set { _ncg_yc = value; }
		}
		
		/// <summary>
		/// The bsxw_ group is exposed under mixed naming: bsxw_jcysid keeps its raw name, while the
		/// rest use Bsxw-prefixed names. Each spelling is its serialized name.
		/// </summary>
		[DataMember]
		public string bsxw_jcysid
		{
			get { return _bsxw_jcysid; }
			set { _bsxw_jcysid = value; }
		}
		
		[DataMember]
		public string BsxwExaminerName
		{
			get { return _bsxw_jcys; }
			set { _bsxw_jcys = value; }
		}
		
		[DataMember]
		public DateTime BsxwExamDate
		{
			get { return _bsxw_jcrq; }
			set { _bsxw_jcrq = value; }
		}
		
		[DataMember]
		public string BsxwOrgId
		{
			get { return _bsxw_jcjgid; }
			set { _bsxw_jcjgid = value; }
		}
		
		[DataMember]
		public string BsxwResult
		{
			get { return _bsxw_jcjg; }
			set { _bsxw_jcjg = value; }
		}
		
		[DataMember]
		public string tgjc_jcysid
		{
			get { return _tgjc_jcysid; }
			set { _tgjc_jcysid = value; }
		}
		
		[DataMember]
		public string TgjcExaminerName
		{
			get { return _tgjc_jcys; }
			set { _tgjc_jcys = value; }
		}
		
		[DataMember]
		public DateTime TgjcExamDate
		{
			get { return _tgjc_jcrq; }
			set { _tgjc_jcrq = value; }
		}
		
		/// <summary>
		/// Both nkjc_jcysid and nkjc_jcys are exposed under raw lowercase names, while NkjcExamDate
		/// is mixed case.
		/// </summary>
		[DataMember]
		public string nkjc_jcysid
		{
			get { return _nkjc_jcysid; }
			set { _nkjc_jcysid = value; }
		}
		
		[DataMember]
		public string nkjc_jcys
		{
			get { return _nkjc_jcys; }
			set { _nkjc_jcys = value; }
		}
		
		[DataMember]
		public DateTime NkjcExamDate
		{
			get { return _nkjc_jcrq; }
			set { _nkjc_jcrq = value; }
		}
		
		/// <summary>
		/// sys_jcysid and sys_jcys keep raw names. SysExamDate reads and writes _sys_jcrq.
		/// </summary>
		[DataMember]
		public string sys_jcysid
		{
			get { return _sys_jcysid; }
			set { _sys_jcysid = value; }
		}
		
		[DataMember]
		public string sys_jcys
		{
			get { return _sys_jcys; }
			set { _sys_jcys = value; }
		}
		
		[DataMember]
		public DateTime SysExamDate
		{
			get { return _sys_jcrq; }
			set { _sys_jcrq = value; }
		}
		
		[DataMember]
		public string XRayResult
		{
			get { return _n_xygx; }
			set { _n_xygx = value; }
		}
		
		[DataMember]
		public string n_jwhys
		{
			get { return _n_jwhys; }
			set { _n_jwhys = value; }
		}
		
		[DataMember]
		public string Injury
		{
			get { return _n_zn; }
			set { _n_zn = value; }
		}
		
		[DataMember]
		public string PastSurgery
		{
			get { return _n_jws; }
			set { _n_jws = value; }
		}
		
		[DataMember]
		public string Operation
		{
			get { return _n_sss; }
			set { _n_sss = value; }
		}
		
		[DataMember]
		public string OperationDetail
		{
			get { return _n_sss_mx; }
			set { _n_sss_mx = value; }
		}
		
		[DataMember]
		public string Infections
		{
			get { return _n_jzycs; }
			set { _n_jzycs = value; }
		}
		
		[DataMember]
		public string ContactHistory
		{
			get { return _n_ycshzgx; }
			set { _n_ycshzgx = value; }
		}
		
		[DataMember]
		public string ChronicDisease
		{
			get { return _n_xbs; }
			set { _n_xbs = value; }
		}
		
		[DataMember]
		public string Allergy
		{
			get { return _n_qksm; }
			set { _n_qksm = value; }
		}
		
		[DataMember]
		public string Transfusion
		{
			get { return _n_jqhps; }
			set { _n_jqhps = value; }
		}
		
		/// <summary>
		/// Like the earlier pairs, CommunicableDisease and its Abnormal companion, and each later
		/// Result/Abnormal pair, are independent setters.
		/// </summary>
		[DataMember]
		public string CommunicableDisease
		{
			get { return _xbts; }
			set { _xbts = value; }
		}
		
		[DataMember]
		public string CommunicableDiseaseAbnormal
		{
			get { return _xbts_yc; }
			set { _xbts_yc = value; }
		}
		
		[DataMember]
		public string AntibodyResult
		{
			get { return _kyfjh; }
			set { _kyfjh = value; }
		}
		
		[DataMember]
		public string AntibodyResultAbnormal
		{
			get { return _kyfjh_yc; }
			set { _kyfjh_yc = value; }
		}
		
		[DataMember]
		public string ElectrocardioResult
		{
			get { return _xcg; }
			set { _xcg = value; }
		}
		
		[DataMember]
		public string ElectrocardioAbnormal
		{
			get { return _xcg_yc; }
			set { _xcg_yc = value; }
		}
		
		[DataMember]
		public string HearingTest
		{
			get { return _dzh_px; }
			set { _dzh_px = value; }
		}
		
		[DataMember]
		public string HearingTestAbnormal
		{
			get { return _dzhpx_yc; }
			set { _dzhpx_yc = value; }
		}
		
		[DataMember]
		public string OrthopedicExam
		{
			get { return _zam; }
			set { _zam = value; }
		}
		
		[DataMember]
		public string OrthopedicExamAbnormal
		{
			get { return _zam_yc; }
			set { _zam_yc = value; }
		}
		
		[DataMember]
		public string PulmonaryFunction
		{
			get { return _lqjjc; }
			set { _lqjjc = value; }
		}
		
		[DataMember]
		public string PulmonaryFunctionAbnormal
		{
			get { return _lqjjc_yc; }
			set { _lqjjc_yc = value; }
		}
		
		[DataMember]
		public string ExamGrade
		{
			get { return _jsjb; }
			set { _jsjb = value; }
		}
		
		[DataMember]
		public string ExamGradeAbnormal
		{
			get { return _jsjb_yc; }
			set { _jsjb_yc = value; }
		}
		
		[DataMember]
		public string GeneralResult
		{
			get { return _mdzx; }
			set { _mdzx = value; }
		}
		
		[DataMember]
		public string GeneralOutcome
		{
			get { return _mdscjg; }
			set { _mdscjg = value; }
		}
		
		[DataMember]
		public string HivResult
		{
			get { return _hivzx; }
			set { _hivzx = value; }
		}
		
		[DataMember]
		public string HivScreeningOutcome
		{
			get { return _hivscjg; }
			set { _hivscjg = value; }
		}
		
		[DataMember]
		public string LiverFunctionResult
		{
			get { return _ygbmky_zx; }
			set { _ygbmky_zx = value; }
		}
		
		[DataMember]
		public string LiverFunctionOutcome
		{
			get { return _ygbmky_jg; }
			set { _ygbmky_jg = value; }
		}
		
		[DataMember]
		public string KidneyFunctionOutcome
		{
			get { return _ygbmkt_jg; }
			set { _ygbmkt_jg = value; }
		}
		
		[DataMember]
		public string BloodFatOutcome
		{
			get { return _ygeky_jg; }
			set { _ygeky_jg = value; }
		}
		
		[DataMember]
		public string BloodGlucoseOutcome
		{
			get { return _ygykt_jg; }
			set { _ygykt_jg = value; }
		}
		
		[DataMember]
		public string BloodRoutineOutcome
		{
			get { return _yghxktjg; }
			set { _yghxktjg = value; }
		}
		
		[DataMember]
		public string ThyroidOutcome
		{
			get { return _ygbmxdz; }
			set { _ygbmxdz = value; }
		}
		
		[DataMember]
		public string SpecialistGrade
		{
			get { return _kycxjb; }
			set { _kycxjb = value; }
		}
		
		[DataMember]
		public string OtherExamAbnormal
		{
			get { return _qtjcyc; }
			set { _qtjcyc = value; }
		}
		
		[DataMember]
		public string ChronicHepatitis
		{
			get { return _n_chb; }
			set { _n_chb = value; }
		}
		
		[DataMember]
		public string ChronicHepatitisOther
		{
			get { return _n_chb_qt; }
			set { _n_chb_qt = value; }
		}
		
		[DataMember]
		public string Gynecology
		{
			get { return _n_csqx; }
			set { _n_csqx = value; }
		}
		
		[DataMember]
		public string GynecologyCode
		{
			get { return _n_csqx_jtbm; }
			set { _n_csqx_jtbm = value; }
		}
		
		/// <summary>
		/// The audit properties expose the creation, update and submission triples. Callers must
		/// fill each date, id and name themselves, because nothing stamps them.
		/// </summary>
		[DataMember]
		public DateTime CreatedDate
		{
			get { return _cjrq; }
			set { _cjrq = value; }
		}
		
		[DataMember]
		public string CreatedByName
		{
			get { return _cjczyxm; }
			set { _cjczyxm = value; }
		}
		
		[DataMember]
		public string CreatedById
		{
			get { return _cjczyid; }
			set { _cjczyid = value; }
		}
		
		[DataMember]
		public DateTime UpdatedDate
		{
			get { return _gxrq; }
			set { _gxrq = value; }
		}
		
		[DataMember]
		public string UpdatedByName
		{
			get { return _gxczyxm; }
			set { _gxczyxm = value; }
		}
		
		[DataMember]
		public string UpdatedById
		{
			get { return _gxczyid; }
			set { _gxczyid = value; }
		}
		
		[DataMember]
		public DateTime SubmittedDate
		{
			get { return _scrq; }
			set { _scrq = value; }
		}
		
		[DataMember]
		public string SubmittedById
		{
			get { return _scczyid; }
			set { _scczyid = value; }
		}
		
		[DataMember]
		public string SubmittedByName
		{
			get { return _scczyxm; }
			set { _scczyxm = value; }
		}
		
		/// <summary>
		/// Status accepts any Byte, 0 to 255. No set of allowed values is enforced here.
		/// </summary>
		[DataMember]
		public Byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}
		
		[DataMember]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}
		
		/// <summary>
		/// last_modified keeps its raw field-style name on the wire and changes only when a caller
		/// assigns it.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
		
		/// <summary>
		/// The Retrieved and Reviewed flags are plain booleans. Setting one never changes another,
		/// so BsxwReviewed can be true while BsxwRetrieved is false.
		/// </summary>
		[DataMember]
		public bool BsxwRetrieved
		{
			get { return _bsxw_hqbj; }
			set { _bsxw_hqbj = value; }
		}
		
		[DataMember]
		public bool TgjcRetrieved
		{
			get { return _tgjc_hqbj; }
			set { _tgjc_hqbj = value; }
		}
		
		[DataMember]
		public bool NkjcRetrieved
		{
			get { return _nkjc_hqbj; }
			set { _nkjc_hqbj = value; }
		}
		
		[DataMember]
		public bool SysRetrieved
		{
			get { return _sysjc_hqbj; }
			set { _sysjc_hqbj = value; }
		}
		
		[DataMember]
		public bool ExamInfoRetrieved
		{
			get { return _jcxx_hqbj; }
			set { _jcxx_hqbj = value; }
		}
		
		[DataMember]
		public bool BsxwReviewed
		{
			get { return _bsxw_yqys; }
			set { _bsxw_yqys = value; }
		}
		
		[DataMember]
		public bool TgjcReviewed
		{
			get { return _tgjc_yqys; }
			set { _tgjc_yqys = value; }
		}
		
		[DataMember]
		public bool NkjcReviewed
		{
			get { return _nkjc_yqys; }
			set { _nkjc_yqys = value; }
		}
		
		[DataMember]
		public bool SysReviewed
		{
			get { return _sysjc_yqys; }
			set { _sysjc_yqys = value; }
		}
		
		[DataMember]
		public string PastSurgeryName
		{
			get { return _n_jws_jbmc; }
			set { _n_jws_jbmc = value; }
		}
		
		/// <summary>
		/// PastSurgeryCount accepts any int, including negative values. Nothing ties it to
		/// PastSurgeryName or PastSurgeryDate.
		/// </summary>
		[DataMember]
		public int PastSurgeryCount
		{
			get { return _n_jws_jsjb_fbcs; }
			set { _n_jws_jsjb_fbcs = value; }
		}
		
		[DataMember]
		public DateTime PastSurgeryDate
		{
			get { return _n_jws_jsjb_fbrq; }
			set { _n_jws_jsjb_fbrq = value; }
		}
		
		[DataMember]
		public string ReviewLevel
		{
			get { return _shsynl; }
			set { _shsynl = value; }
		}
		
		[DataMember]
		public DateTime OperationDate
		{
			get { return _n_sss_ssrq; }
			set { _n_sss_ssrq = value; }
		}
		
		/// <summary>
		/// InjuryCount and InjuryScore are separate ints with no bound checks. InjuryCount of 0
		/// with a non-zero InjuryScore is stored as given.
		/// </summary>
		[DataMember]
		public int InjuryCount
		{
			get { return _n_zn_n; }
			set { _n_zn_n = value; }
		}
		
		[DataMember]
		public int InjuryScore
		{
			get { return _n_zn_v; }
			set { _n_zn_v = value; }
		}
		
		[DataMember]
		public string AbnormalGrade
		{
			get { return _ycxjb_zn; }
			set { _ycxjb_zn = value; }
		}
		
		[DataMember]
		public string XRayOther
		{
			get { return _n_xygx_qt; }
			set { _n_xygx_qt = value; }
		}
		
		/// <summary>
		/// The fundus values and their _yc notes are stored per side. Setting LeftFundus leaves
		/// RightFundus and both abnormal notes untouched.
		/// </summary>
		[DataMember]
		public string LeftFundus
		{
			get { return _fg_z; }
			set { _fg_z = value; }
		}
		
		[DataMember]
		public string LeftFundusAbnormal
		{
			get { return _fg_z_yc; }
			set { _fg_z_yc = value; }
		}
		
		[DataMember]
		public string RightFundus
		{
			get { return _fg_y; }
			set { _fg_y = value; }
		}
		
		[DataMember]
		public string RightFundusAbnormal
		{
			get { return _fg_y_yc; }
			set { _fg_y_yc = value; }
		}
		
		/// <summary>
		/// LeftVision and RightVision are strings, so they are kept as entered with no numeric
		/// parsing.
		/// </summary>
		[DataMember]
		public string LeftVision
		{
			get { return _gwz; }
			set { _gwz = value; }
		}
		
		[DataMember]
		public string RightVision
		{
			get { return _gwy; }
			set { _gwy = value; }
		}
		
		[DataMember]
		public string LeftCornea
		{
			get { return _jsjmqz_z; }
			set { _jsjmqz_z = value; }
		}
		
		[DataMember]
		public string RightCornea
		{
			get { return _jsjmqz_y; }
			set { _jsjmqz_y = value; }
		}
		
		/// <summary>
		/// The remaining properties are plain pass-throughs like the rest, serialized under their
		/// property names.
		/// </summary>
		[DataMember]
		public string PrimaryDiagnosis
		{
			get { return _jbzd; }
			set { _jbzd = value; }
		}
		
		[DataMember]
		public string SupplementCode
		{
			get { return _bcbs; }
			set { _bcbs = value; }
		}
		
		[DataMember]
		public string LabReportExaminer
		{
			get { return _jyb_jcjy; }
			set { _jyb_jcjy = value; }
		}
		
		[DataMember]
		public string LabItem
		{
			get { return _jyjcxm; }
			set { _jyjcxm = value; }
		}
		
		[DataMember]
		public string LabTestDetail
		{
			get { return _jyjc_td; }
			set { _jyjc_td = value; }
		}
		
		/// <summary>
		/// AbnormalGradeName and AbnormalGrade are separate fields. Updating one does not look up
		/// or refresh the other.
		/// </summary>
		[DataMember]
		public string AbnormalGradeName
		{
			get { return _ycxjb_zn_mc; }
			set { _ycxjb_zn_mc = value; }
		}
		
	}
}
