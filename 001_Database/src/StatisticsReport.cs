/*
 * Carries one statistics report record as a serializable data contract: identity and region keys,
 * reporting period, lock and status flags, a long run of integer person counts, and create, update
 * and submit audit fields. Each value sits in a private backing field with a default initializer
 * and is exposed through a [DataMember] property whose getter and setter only read and write that
 * field. No member computes, validates or cross-checks another, so totals, date ranges and lock
 * state are only as consistent as the callers that set them.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	/// <summary>
	/// Only members marked [DataMember] are serialized, so the private fields travel solely through
	/// their properties. No member sets Name or Order, so the wire names are the property names and
	/// DataContractSerializer writes members alphabetically, e.g. AddressType before UserId,
	/// whatever order they are declared in.
	/// </summary>
	[DataContract]
	public class StatisticsReport
	{
		/// <summary>
		/// String fields start as empty rather than null, so a new instance reads as empty strings.
		/// DataContractSerializer does not run field initializers when deserializing, so a string
		/// missing from incoming data comes back null instead.
		/// </summary>
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _dzlx = string.Empty;
		private string _dqid = string.Empty;
		private string _dqid_sj = string.Empty;
		private string _xzdqid = string.Empty;
		private string _dqmc = string.Empty;
		private string _dwid = string.Empty;
		/// <summary>
		/// Starts unlocked; nothing here ties this flag to _sdczyid, so setting or clearing the
		/// lock leaves that operator id as it was.
		/// </summary>
		private Boolean _sd = false;
		private string _sdczyid = string.Empty;
		/// <summary>
		/// Integer fields start at the shared DefaultValue.DefaultValueForInt constant, so code
		/// testing whether a count was ever set must compare against that constant; after
		/// deserialization a count absent from the data is 0, not that constant.
		/// </summary>
		private int _nf = DefaultValue.DefaultValueForInt;
		private string _bblx = string.Empty;
		private int _yf = DefaultValue.DefaultValueForInt;
		private int _jd = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// DateTime cannot be null, so an unset date is held as
		/// DefaultValue.DefaultValueForNullDate and must be detected by comparing against it; a
		/// date absent from deserialized data arrives as DateTime.MinValue instead.
		/// </summary>
		private DateTime _bbrq1 = DefaultValue.DefaultValueForNullDate;
		private DateTime _bbrq2 = DefaultValue.DefaultValueForNullDate;
		private string _hjlx = string.Empty;
		private string _jb = string.Empty;
		private string _fwjg_xian_dqid = string.Empty;
		private string _fwjg_xian_dqfhmc = string.Empty;
		private string _fwjg_xiang_dqid = string.Empty;
		private string _fwjg_xiang_dqfhmc = string.Empty;
		/// <summary>
		/// From here to _rsjj_rs every field is a plain count; nothing rejects negative values or
		/// relates a total to its parts.
		/// </summary>
		private int _ndjhhyrs = DefaultValue.DefaultValueForInt;
		private int _jcrs_zs = DefaultValue.DefaultValueForInt;
		private int _jcrs_n = DefaultValue.DefaultValueForInt;
		private int _jcrs_v = DefaultValue.DefaultValueForInt;
		private int _ysjkjyrc = DefaultValue.DefaultValueForInt;
		private int _bsxw_zs = DefaultValue.DefaultValueForInt;
		private int _bsxw_zcrs = DefaultValue.DefaultValueForInt;
		private int _bsxw_ycrs = DefaultValue.DefaultValueForInt;
		private int _yqyxjc_zs = DefaultValue.DefaultValueForInt;
		private int _tgjc_zcrs = DefaultValue.DefaultValueForInt;
		private int _tgjc_ycrs = DefaultValue.DefaultValueForInt;
		private int _szxt_zcrs = DefaultValue.DefaultValueForInt;
		private int _szxt_ycrs = DefaultValue.DefaultValueForInt;
		private int _bdcg_zc = DefaultValue.DefaultValueForInt;
		private int _bdcg_yc = DefaultValue.DefaultValueForInt;
		private int _lqj_zc = DefaultValue.DefaultValueForInt;
		private int _lqj_yc = DefaultValue.DefaultValueForInt;
		private int _syyytsc_zc = DefaultValue.DefaultValueForInt;
		private int _syyytsc_yc = DefaultValue.DefaultValueForInt;
		private int _xycg_zcrs = DefaultValue.DefaultValueForInt;
		private int _xycg_ycrs = DefaultValue.DefaultValueForInt;
		private int _ncg_zcrs = DefaultValue.DefaultValueForInt;
		private int _ncg_ycrs = DefaultValue.DefaultValueForInt;
		private int _xx_zcrs = DefaultValue.DefaultValueForInt;
		private int _xx_ycrs = DefaultValue.DefaultValueForInt;
		private int _xqptt_zc = DefaultValue.DefaultValueForInt;
		private int _xqptt_yc = DefaultValue.DefaultValueForInt;
		private int _ggn_zcrs = DefaultValue.DefaultValueForInt;
		private int _ggn_ycrs = DefaultValue.DefaultValueForInt;
		private int _yg_zcrs = DefaultValue.DefaultValueForInt;
		private int _yg_ycrs = DefaultValue.DefaultValueForInt;
		private int _sgn_zcrs = DefaultValue.DefaultValueForInt;
		private int _sgn_ycrs = DefaultValue.DefaultValueForInt;
		private int _jzx_zc = DefaultValue.DefaultValueForInt;
		private int _jzx_yc = DefaultValue.DefaultValueForInt;
		private int _md_zcrs = DefaultValue.DefaultValueForInt;
		private int _md_ycrs = DefaultValue.DefaultValueForInt;
		private int _fzbdigg_zc = DefaultValue.DefaultValueForInt;
		private int _fzbdigg_yc = DefaultValue.DefaultValueForInt;
		private int _jxbbdigm_zc = DefaultValue.DefaultValueForInt;
		private int _jxbbdigm_yc = DefaultValue.DefaultValueForInt;
		private int _jxbbdigg_zc = DefaultValue.DefaultValueForInt;
		private int _jxbbdigg_yc = DefaultValue.DefaultValueForInt;
		private int _gxtigm_zc = DefaultValue.DefaultValueForInt;
		private int _gxtigm_yc = DefaultValue.DefaultValueForInt;
		private int _gxtigg_zc = DefaultValue.DefaultValueForInt;
		private int _gxtigg_yc = DefaultValue.DefaultValueForInt;
		private int _fkbc_zc = DefaultValue.DefaultValueForInt;
		private int _fkbc_yc = DefaultValue.DefaultValueForInt;
		private int _fxys_zs = DefaultValue.DefaultValueForInt;
		private int _fxys_n = DefaultValue.DefaultValueForInt;
		private int _fxys_v = DefaultValue.DefaultValueForInt;
		private int _hqwszx_rs = DefaultValue.DefaultValueForInt;
		private int _zysf_rs = DefaultValue.DefaultValueForInt;
		private int _rsjj_rs = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// A single byte, so any value from 0 to 255 can be stored; no set of allowed codes is
		/// checked here.
		/// </summary>
		private Byte _zt = DefaultValue.DefaultValueForByte;
		private string _cjczyid = string.Empty;
		private string _cjczyxm = string.Empty;
		/// <summary>
		/// Audit fields come in create, update and submit groups; none is stamped automatically, so
		/// the code that saves the record must fill in the operator ids, names and dates.
		/// </summary>
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
		private string _gxczyid = string.Empty;
		private string _gxczyxm = string.Empty;
		private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
		private string _scczyid = string.Empty;
		private string _scczyxm = string.Empty;
		/// <summary>
		/// The body is empty: every default comes from the field initializers, which run before it.
		/// Deserialization skips both, so those defaults apply only to instances built with new.
		/// </summary>
		public StatisticsReport()
		{
		}		
		/// <summary>
		/// Each property below is a plain pass-through to one field, so assigning null to a string
		/// property stores null in place of the empty default, and any out-of-range number is
		/// stored and returned unchanged.
		/// </summary>
		[DataMember]
		public string UserId
		{
			get
			{
				return this._yhid;
			}
			set
			{
				this._yhid = value;
			}
		}
		[DataMember]
		public string DataId
		{
			get
			{
				return this._sjid;
			}
			set
			{
				this._sjid = value;
			}
		}
		[DataMember]
		public string AddressType
		{
			get
			{
				return this._dzlx;
			}
			set
			{
				this._dzlx = value;
			}
		}
		[DataMember]
		public string RegionId
		{
			get
			{
				return this._dqid;
			}
			set
			{
				this._dqid = value;
			}
		}
		[DataMember]
		public string ParentRegionId
		{
			get
			{
				return this._dqid_sj;
			}
			set
			{
				this._dqid_sj = value;
			}
		}
		[DataMember]
		public string AdministrativeRegionId
		{
			get
			{
				return this._xzdqid;
			}
			set
			{
				this._xzdqid = value;
			}
		}
		[DataMember]
		public string RegionName
		{
			get
			{
				return this._dqmc;
			}
			set
			{
				this._dqmc = value;
			}
		}
		[DataMember]
		public string UnitId
		{
			get
			{
				return this._dwid;
			}
			set
			{
				this._dwid = value;
			}
		}
		[DataMember]
		public Boolean IsLocked
		{
			get
			{
				return this._sd;
			}
			set
			{
				this._sd = value;
			}
		}
		/// <summary>
		/// Independent of IsLocked; clearing IsLocked does not clear this id.
		/// </summary>
		[DataMember]
		public string LockOperatorId
		{
			get
			{
				return this._sdczyid;
			}
			set
			{
				this._sdczyid = value;
			}
		}
		/// <summary>
		/// Year, Month and Quarter are separate values with no range or consistency checks: Month =
		/// 13 or Quarter = 5 is accepted, and Month = 2 with Quarter = 3 is not flagged.
		/// </summary>
		[DataMember]
		public int Year
		{
			get
			{
				return this._nf;
			}
			set
			{
				this._nf = value;
			}
		}
		[DataMember]
		public string ReportType
		{
			get
			{
				return this._bblx;
			}
			set
			{
				this._bblx = value;
			}
		}
		[DataMember]
		public int Month
		{
			get
			{
				return this._yf;
			}
			set
			{
				this._yf = value;
			}
		}
		[DataMember]
		public int Quarter
		{
			get
			{
				return this._jd;
			}
			set
			{
				this._jd = value;
			}
		}
		[DataMember]
		public DateTime ReportDateStart
		{
			get
			{
				return this._bbrq1;
			}
			set
			{
				this._bbrq1 = value;
			}
		}
		/// <summary>
		/// Not compared with ReportDateStart, so an end earlier than the start is stored as given.
		/// </summary>
		[DataMember]
		public DateTime ReportDateEnd
		{
			get
			{
				return this._bbrq2;
			}
			set
			{
				this._bbrq2 = value;
			}
		}
		[DataMember]
		public string RegistrationType
		{
			get
			{
				return this._hjlx;
			}
			set
			{
				this._hjlx = value;
			}
		}
		[DataMember]
		public string Level
		{
			get
			{
				return this._jb;
			}
			set
			{
				this._jb = value;
			}
		}
		/// <summary>
		/// Lowercase property names like this one are also the serialized names; renaming any
		/// [DataMember] property without setting Name changes the element it reads and writes, so
		/// data from existing senders would no longer match it.
		/// </summary>
		[DataMember]
		public string fwjg_xian_dqid
		{
			get
			{
				return this._fwjg_xian_dqid;
			}
			set
			{
				this._fwjg_xian_dqid = value;
			}
		}
		/// <summary>
		/// Shares the _fwjg_xian_ field prefix with fwjg_xian_dqid, but the two are set separately
		/// and nothing keeps them in step; the same holds for the fwjg_xiang_ pair below.
		/// </summary>
		[DataMember]
		public string HousingCountyRegionName
		{
			get
			{
				return this._fwjg_xian_dqfhmc;
			}
			set
			{
				this._fwjg_xian_dqfhmc = value;
			}
		}
		[DataMember]
		public string fwjg_xiang_dqid
		{
			get
			{
				return this._fwjg_xiang_dqid;
			}
			set
			{
				this._fwjg_xiang_dqid = value;
			}
		}
		[DataMember]
		public string fwjg_xiang_dqfhmc
		{
			get
			{
				return this._fwjg_xiang_dqfhmc;
			}
			set
			{
				this._fwjg_xiang_dqfhmc = value;
			}
		}
		[DataMember]
		public int AnnualPlannedMeetingPersons
		{
			get
			{
				return this._ndjhhyrs;
			}
			set
			{
				this._ndjhhyrs = value;
			}
		}
		/// <summary>
		/// Stored, not computed: with InspectionPersonsMale = 3 and InspectionPersonsFemale = 4
		/// this still reads whatever was last assigned, not 7.
		/// </summary>
		[DataMember]
		public int InspectionPersonsTotal
		{
			get
			{
				return this._jcrs_zs;
			}
			set
			{
				this._jcrs_zs = value;
			}
		}
		[DataMember]
		public int InspectionPersonsMale
		{
			get
			{
				return this._jcrs_n;
			}
			set
			{
				this._jcrs_n = value;
			}
		}
		[DataMember]
		public int InspectionPersonsFemale
		{
			get
			{
				return this._jcrs_v;
			}
			set
			{
				this._jcrs_v = value;
			}
		}
		[DataMember]
		public int HealthCheckPersons
		{
			get
			{
				return this._ysjkjyrc;
			}
			set
			{
				this._ysjkjyrc = value;
			}
		}
		/// <summary>
		/// BsxwTotal, BsxwNormalPersons and bsxw_ycrs are likewise three independent values; the
		/// total is not derived from the other two.
		/// </summary>
		[DataMember]
		public int BsxwTotal
		{
			get
			{
				return this._bsxw_zs;
			}
			set
			{
				this._bsxw_zs = value;
			}
		}
		[DataMember]
		public int BsxwNormalPersons
		{
			get
			{
				return this._bsxw_zcrs;
			}
			set
			{
				this._bsxw_zcrs = value;
			}
		}
		[DataMember]
		public int bsxw_ycrs
		{
			get
			{
				return this._bsxw_ycrs;
			}
			set
			{
				this._bsxw_ycrs = value;
			}
		}
		[DataMember]
		public int YqyxjcTotal
		{
			get
			{
				return this._yqyxjc_zs;
			}
			set
			{
				this._yqyxjc_zs = value;
			}
		}
		/// <summary>
		/// Most counts from here come in pairs whose fields share a prefix and differ only in
		/// suffix, _zcrs/_ycrs or _zc/_yc; each half is set on its own.
		/// </summary>
		[DataMember]
		public int TgjcNormalPersons
		{
			get
			{
				return this._tgjc_zcrs;
			}
			set
			{
				this._tgjc_zcrs = value;
			}
		}
		[DataMember]
		public int TgjcAbnormalPersons
		{
			get
			{
				return this._tgjc_ycrs;
			}
			set
			{
				this._tgjc_ycrs = value;
			}
		}
		[DataMember]
		public int SzxtNormalPersons
		{
			get
			{
				return this._szxt_zcrs;
			}
			set
			{
				this._szxt_zcrs = value;
			}
		}
		[DataMember]
		public int szxt_ycrs
		{
			get
			{
				return this._szxt_ycrs;
			}
			set
			{
				this._szxt_ycrs = value;
			}
		}
		[DataMember]
		public int BdcgNormal
		{
			get
			{
				return this._bdcg_zc;
			}
			set
			{
				this._bdcg_zc = value;
			}
		}
		[DataMember]
		public int BdcgAbnormal
		{
			get
			{
				return this._bdcg_yc;
			}
			set
			{
				this._bdcg_yc = value;
			}
		}
		[DataMember]
		public int LqjNormal
		{
			get
			{
				return this._lqj_zc;
			}
			set
			{
				this._lqj_zc = value;
			}
		}
		[DataMember]
		public int LqjAbnormal
		{
			get
			{
				return this._lqj_yc;
			}
			set
			{
				this._lqj_yc = value;
			}
		}
		[DataMember]
		public int SyyytscNormal
		{
			get
			{
				return this._syyytsc_zc;
			}
			set
			{
				this._syyytsc_zc = value;
			}
		}
		[DataMember]
		public int SyyytscAbnormal
		{
			get
			{
				return this._syyytsc_yc;
			}
			set
			{
				this._syyytsc_yc = value;
			}
		}
		[DataMember]
		public int XycgNormalPersons
		{
			get
			{
				return this._xycg_zcrs;
			}
			set
			{
				this._xycg_zcrs = value;
			}
		}
		[DataMember]
		public int xycg_ycrs
		{
			get
			{
				return this._xycg_ycrs;
			}
			set
			{
				this._xycg_ycrs = value;
			}
		}
		[DataMember]
		public int NcgNormalPersons
		{
			get
			{
				return this._ncg_zcrs;
			}
			set
			{
				this._ncg_zcrs = value;
			}
		}
		[DataMember]
		public int ncg_ycrs
		{
			get
			{
				return this._ncg_ycrs;
			}
			set
			{
				this._ncg_ycrs = value;
			}
		}
		[DataMember]
		public int XxNormalPersons
		{
			get
			{
				return this._xx_zcrs;
			}
			set
			{
				this._xx_zcrs = value;
			}
		}
		[DataMember]
		public int xx_ycrs
		{
			get
			{
				return this._xx_ycrs;
			}
			set
			{
				this._xx_ycrs = value;
			}
		}
		[DataMember]
		public int XqpttNormal
		{
			get
			{
				return this._xqptt_zc;
			}
			set
			{
				this._xqptt_zc = value;
			}
		}
		[DataMember]
		public int XqpttAbnormal
		{
			get
			{
				return this._xqptt_yc;
			}
			set
			{
				this._xqptt_yc = value;
			}
		}
		[DataMember]
		public int GgnNormalPersons
		{
			get
			{
				return this._ggn_zcrs;
			}
			set
			{
				this._ggn_zcrs = value;
			}
		}
		[DataMember]
		public int ggn_ycrs
		{
			get
			{
				return this._ggn_ycrs;
			}
			set
			{
				this._ggn_ycrs = value;
			}
		}
		[DataMember]
		public int YgNormalPersons
		{
			get
			{
				return this._yg_zcrs;
			}
			set
			{
				this._yg_zcrs = value;
			}
		}
		[DataMember]
		public int yg_ycrs
		{
			get
			{
				return this._yg_ycrs;
			}
			set
			{
				this._yg_ycrs = value;
			}
		}
		[DataMember]
		public int SgnNormalPersons
		{
			get
			{
				return this._sgn_zcrs;
			}
			set
			{
				this._sgn_zcrs = value;
			}
		}
		[DataMember]
		public int sgn_ycrs
		{
			get
			{
				return this._sgn_ycrs;
			}
			set
			{
				this._sgn_ycrs = value;
			}
		}
		[DataMember]
		public int JzxNormal
		{
			get
			{
				return this._jzx_zc;
			}
			set
			{
				this._jzx_zc = value;
			}
		}
		[DataMember]
		public int JzxAbnormal
		{
			get
			{
				return this._jzx_yc;
			}
			set
			{
				this._jzx_yc = value;
			}
		}
		[DataMember]
		public int MdNormalPersons
		{
			get
			{
				return this._md_zcrs;
			}
			set
			{
				this._md_zcrs = value;
			}
		}
		[DataMember]
		public int md_ycrs
		{
			get
			{
				return this._md_ycrs;
			}
			set
			{
				this._md_ycrs = value;
			}
		}
		[DataMember]
		public int FzbdiggNormal
		{
			get
			{
				return this._fzbdigg_zc;
			}
			set
			{
				this._fzbdigg_zc = value;
			}
		}
		[DataMember]
		public int FzbdiggAbnormal
		{
			get
			{
				return this._fzbdigg_yc;
			}
			set
			{
				this._fzbdigg_yc = value;
			}
		}
		[DataMember]
		public int JxbbdigmNormal
		{
			get
			{
				return this._jxbbdigm_zc;
			}
			set
			{
				this._jxbbdigm_zc = value;
			}
		}
		[DataMember]
		public int JxbbdigmAbnormal
		{
			get
			{
				return this._jxbbdigm_yc;
			}
			set
			{
				this._jxbbdigm_yc = value;
			}
		}
		[DataMember]
		public int JxbbdiggNormal
		{
			get
			{
				return this._jxbbdigg_zc;
			}
			set
			{
				this._jxbbdigg_zc = value;
			}
		}
		[DataMember]
		public int JxbbdiggAbnormal
		{
			get
			{
				return this._jxbbdigg_yc;
			}
			set
			{
				this._jxbbdigg_yc = value;
			}
		}
		/// <summary>
		/// The gxtigm_ and gxtigg_ properties keep their field names as serialized names, as the
		/// other lowercase properties do.
		/// </summary>
		[DataMember]
		public int gxtigm_zc
		{
			get
			{
				return this._gxtigm_zc;
			}
			set
			{
				this._gxtigm_zc = value;
			}
		}
		[DataMember]
		public int gxtigm_yc
		{
			get
			{
				return this._gxtigm_yc;
			}
			set
			{
				this._gxtigm_yc = value;
			}
		}
		[DataMember]
		public int gxtigg_zc
		{
			get
			{
				return this._gxtigg_zc;
			}
			set
			{
				this._gxtigg_zc = value;
			}
		}
		[DataMember]
		public int gxtigg_yc
		{
			get
			{
				return this._gxtigg_yc;
			}
			set
			{
				this._gxtigg_yc = value;
			}
		}
		[DataMember]
		public int FkbcNormal
		{
			get
			{
				return this._fkbc_zc;
			}
			set
			{
				this._fkbc_zc = value;
			}
		}
		[DataMember]
		public int FkbcAbnormal
		{
			get
			{
				return this._fkbc_yc;
			}
			set
			{
				this._fkbc_yc = value;
			}
		}
		/// <summary>
		/// fxys_zs, fxys_n and fxys_v follow the same one-total, two-parts shape as _jcrs_zs,
		/// _jcrs_n and _jcrs_v, again with no computed total.
		/// </summary>
		[DataMember]
		public int fxys_zs
		{
			get
			{
				return this._fxys_zs;
			}
			set
			{
				this._fxys_zs = value;
			}
		}
		[DataMember]
		public int fxys_n
		{
			get
			{
				return this._fxys_n;
			}
			set
			{
				this._fxys_n = value;
			}
		}
		[DataMember]
		public int fxys_v
		{
			get
			{
				return this._fxys_v;
			}
			set
			{
				this._fxys_v = value;
			}
		}
		[DataMember]
		public int HqwszxPersons
		{
			get
			{
				return this._hqwszx_rs;
			}
			set
			{
				this._hqwszx_rs = value;
			}
		}
		[DataMember]
		public int ZysfPersons
		{
			get
			{
				return this._zysf_rs;
			}
			set
			{
				this._zysf_rs = value;
			}
		}
		[DataMember]
		public int RsjjPersons
		{
			get
			{
				return this._rsjj_rs;
			}
			set
			{
				this._rsjj_rs = value;
			}
		}
		/// <summary>
		/// Stored as a raw byte; whatever the codes mean is decided outside this class.
		/// </summary>
		[DataMember]
		public Byte Status
		{
			get
			{
				return this._zt;
			}
			set
			{
				this._zt = value;
			}
		}
		[DataMember]
		public string CreateOperatorId
		{
			get
			{
				return this._cjczyid;
			}
			set
			{
				this._cjczyid = value;
			}
		}
		[DataMember]
		public string CreateOperatorName
		{
			get
			{
				return this._cjczyxm;
			}
			set
			{
				this._cjczyxm = value;
			}
		}
		[DataMember]
		public DateTime CreateDate
		{
			get
			{
				return this._cjrq;
			}
			set
			{
				this._cjrq = value;
			}
		}
		/// <summary>
		/// Typed DateTime, so it holds a date-time value rather than a number or string.
		/// </summary>
		[DataMember]
		public DateTime ReportVersion
		{
			get
			{
				return this._bbh;
			}
			set
			{
				this._bbh = value;
			}
		}
		[DataMember]
		public string UpdateOperatorId
		{
			get
			{
				return this._gxczyid;
			}
			set
			{
				this._gxczyid = value;
			}
		}
		[DataMember]
		public string UpdateOperatorName
		{
			get
			{
				return this._gxczyxm;
			}
			set
			{
				this._gxczyxm = value;
			}
		}
		[DataMember]
		public DateTime UpdateDate
		{
			get
			{
				return this._gxrq;
			}
			set
			{
				this._gxrq = value;
			}
		}
		/// <summary>
		/// Kept in its own field apart from UpdateDate; setting one does not change the other.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get
			{
				return this._last_modified;
			}
			set
			{
				this._last_modified = value;
			}
		}
		/// <summary>
		/// SubmitDate, SubmitOperatorId and SubmitOperatorName form the last audit group; like the
		/// create and update groups they are plain stored values.
		/// </summary>
		[DataMember]
		public DateTime SubmitDate
		{
			get
			{
				return this._scrq;
			}
			set
			{
				this._scrq = value;
			}
		}
		[DataMember]
		public string SubmitOperatorId
		{
			get
			{
				return this._scczyid;
			}
			set
			{
				this._scczyid = value;
			}
		}
		/// <summary>
		/// Being declared last does not make this member last on the wire, since members are
		/// written alphabetically; a new [DataMember] added below it will likewise be placed by its
		/// name.
		/// </summary>
		[DataMember]
		public string SubmitOperatorName
		{
			get
			{
				return this._scczyxm;
			}
			set
			{
				this._scczyxm = value;
			}
		}
	}
}
