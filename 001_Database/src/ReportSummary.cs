/*
 * Holds one report summary record as a serializable data object: identifying keys, the reporting
 * period, region and level descriptors, an approval flag, a set of integer counts with one decimal
 * rate, and creator, updater and generator names and dates. Each public property reads and writes
 * its own private backing field with no validation, conversion or side effects, so setting one
 * property never changes another and nothing is recomputed. Fields start at string.Empty, false or
 * values taken from DefaultValue, and a new object keeps those until callers assign. Every
 * property carries [DataMember], so a data contract serializer moves exactly these properties, and
 * there are no methods or required call order.
 */
using System;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Json;
using eroStandComm;
using eroStandComm.Super.Datacontract;
namespace Database
{
    /// <summary>
    /// With [DataContract], only members marked [DataMember] are serialized, and here those are the
    /// properties, not the fields. No Name or Order is given, so each property's own name is its
    /// serialized name and members are written in alphabetical order. Renaming a property therefore
    /// changes the serialized data that other code exchanges.
    /// </summary>
    [DataContract]
	public class ReportSummary
	{
		#region 私有变量

		/// <summary>
		/// String fields start as string.Empty, so a newly constructed object returns non-null
		/// strings until a caller assigns null, which the setters accept. DataContractSerializer
		/// builds objects without running field initializers, so members missing from incoming data
		/// stay at CLR defaults (null, DateTime.MinValue, 0) rather than the values assigned here.
		/// </summary>
		private string _yhid = string.Empty;
		private string _sjid = string.Empty;
		private string _bblx = string.Empty;
		private string _hklb = string.Empty;
		private string _nf = string.Empty;
		private string _yf = string.Empty;
		/// <summary>
		/// DateTime is a value type and cannot hold null, so an unset date starts as
		/// DefaultValue.DefaultValueForNullDate. Code that tests whether a date was set must
		/// compare against that value, not against null.
		/// </summary>
		private DateTime _qsrq = DefaultValue.DefaultValueForNullDate;
		private DateTime _zzrq = DefaultValue.DefaultValueForNullDate;
		private string _dl = string.Empty;
		/// <summary>
		/// Byte fields take any value from 0 to 255 with no further range check. They start at
		/// DefaultValue.DefaultValueForByte.
		/// </summary>
		private byte _ja_dm = DefaultValue.DefaultValueForByte;
		private string _ja_mc = string.Empty;
		private string _xzdqid = string.Empty;
		private string _dqid = string.Empty;
		private string _dqmc = string.Empty;
		private string _dqfhjc = string.Empty;
		private string _dqfhmc = string.Empty;
		private byte _sjjb = DefaultValue.DefaultValueForByte;
		private string _sjjbmc = string.Empty;
		/// <summary>
		/// Starts false, the same as the CLR default, so a constructed object and a deserialized
		/// one agree when this member is absent.
		/// </summary>
		private bool _sd = false;
		private string _sd_czyxm = string.Empty;
		/// <summary>
		/// Count fields start at DefaultValue.DefaultValueForInt rather than a literal, so every
		/// count shares one starting value that is set in one place.
		/// </summary>
		private int _zs = DefaultValue.DefaultValueForInt;
		private int _xzs = DefaultValue.DefaultValueForInt;
		private int _jas = DefaultValue.DefaultValueForInt;
		private int _gls = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Backs Rate, the only decimal member. It is stored as given, with no rounding and no
		/// range check.
		/// </summary>
		private decimal _gll = DefaultValue.DefaultValueForDecimal;
		private int _ls_zc = DefaultValue.DefaultValueForInt;
		private int _ls_csdtz = DefaultValue.DefaultValueForInt;
		private int _ls_zx = DefaultValue.DefaultValueForInt;
		private int _ls_fxdgr = DefaultValue.DefaultValueForInt;
		private int _ls_fy = DefaultValue.DefaultValueForInt;
		private int _ls_fffx = DefaultValue.DefaultValueForInt;
		private int _ls_xxb = DefaultValue.DefaultValueForInt;
		private int _ls_xtjx = DefaultValue.DefaultValueForInt;
		private int _ls_hdqglb = DefaultValue.DefaultValueForInt;
		private int _ls_hfqglb = DefaultValue.DefaultValueForInt;
		private int _ls_qdpx = DefaultValue.DefaultValueForInt;
		private int _ls_zzdpx = DefaultValue.DefaultValueForInt;
		private int _ls_yybl_dtz = DefaultValue.DefaultValueForInt;
		private int _ls_yybl_xs = DefaultValue.DefaultValueForInt;
		private int _ls_yybl_yzyybl = DefaultValue.DefaultValueForInt;
		private int _ls_yybl_szch = DefaultValue.DefaultValueForInt;
		private int _ls_qt = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Backs Status, a byte code whose values are not checked here.
		/// </summary>
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _dwid = string.Empty;
		private string _cjczyxm = string.Empty;
		private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
		private string _gxczyxm = string.Empty;
		private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
		private string _scczyxm = string.Empty;
		private string _jqid = string.Empty;
		/// <summary>
		/// Backs last_modified, which is separate from _gxrq and _scrq and is never updated by
		/// setting any other property.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _ly = string.Empty;
		private string _fw = string.Empty;
		private bool _jxdntzgl = false;
		private int _ls_zls = DefaultValue.DefaultValueForInt;

        #endregion

        #region 公共变量

        #region UserId
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            // Each getter returns its field directly and each setter stores the incoming value
            // unchanged, null included. Validation, if any is needed, has to happen in the caller.
            get { return _yhid; }
            set { _yhid = value; }
        }
        #endregion

        #region RecordId
        [DataMember]
        public string RecordId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        #endregion

        #region ReportType
        /// <summary>
        /// 报表类型ID
        /// </summary>
        [DataMember]
        public string ReportType
        {
            get { return _bblx; }
            set { _bblx = value; }
        }
        #endregion

        #region PaymentCategory
        [DataMember]
        public string PaymentCategory
        {
            get { return _hklb; }
            set { _hklb = value; }
        }
        #endregion

        #region Year
        /// <summary>
        /// 年份
        /// </summary>
        [DataMember]
        public string Year
        {
            // Year and Month are stored as strings, with no parsing or range check, so their
            // format is whatever the caller supplies.
            get { return _nf; }
            set { _nf = value; }
        }
        #endregion

        #region Month
        /// <summary>
        /// 月份
        /// </summary>
        [DataMember]
        public string Month
        {
            get { return _yf; }
            set { _yf = value; }
        }
        #endregion

        #region StartDate
        /// <summary>
        /// 起始日期
        /// </summary>
        [DataMember]
        public DateTime StartDate
        {
            // StartDate and EndDate are set independently, and nothing here requires StartDate to
            // be earlier than or equal to EndDate.
            get { return _qsrq; }
            set { _qsrq = value; }
        }
        #endregion

        #region EndDate
        /// <summary>
        /// 终止日期
        /// </summary>
        [DataMember]
        public DateTime EndDate
        {
            get { return _zzrq; }
            set { _zzrq = value; }
        }
        #endregion

        #region MajorCategory
        [DataMember]
        public string MajorCategory
        {
            get { return _dl; }
            set { _dl = value; }
        }
        #endregion

        #region JaCode
        [DataMember]
        public byte JaCode
        {
            // Byte code whose matching name is held separately in JaName. Changing one does not
            // update the other, so callers keep the two in step.
            get { return _ja_dm; }
            set { _ja_dm = value; }
        }
        #endregion

        #region JaName
        [DataMember]
        public string JaName
        {
            get { return _ja_mc; }
            set { _ja_mc = value; }
        }
        #endregion

        #region CurrentRegionId
        [DataMember]
        public string CurrentRegionId
        {
            get { return _xzdqid; }
            set { _xzdqid = value; }
        }
        #endregion

        #region RegionId
        /// <summary>
        /// 地区ID
        /// </summary>
        [DataMember]
        public string RegionId
        {
            // RegionId, RegionName, RegionShortName and RegionFullName are independent fields, and
            // no lookup ties a name to its ID.
            get { return _dqid; }
            set { _dqid = value; }
        }
        #endregion

        #region RegionName
        /// <summary>
        /// 地区名称
        /// </summary>
        [DataMember]
        public string RegionName
        {
            get { return _dqmc; }
            set { _dqmc = value; }
        }
        #endregion

        #region RegionShortName
        [DataMember]
        public string RegionShortName
        {
            get { return _dqfhjc; }
            set { _dqfhjc = value; }
        }
        #endregion

        #region RegionFullName
        [DataMember]
        public string RegionFullName
        {
            get { return _dqfhmc; }
            set { _dqfhmc = value; }
        }
        #endregion

        #region LevelCode
        /// <summary>
        /// 数据级别
        /// </summary>
        [DataMember]
        public byte LevelCode
        {
            // LevelCode and LevelName, like JaCode and JaName, are a code and name pair that
            // callers must set together.
            get { return _sjjb; }
            set { _sjjb = value; }
        }
        #endregion

        #region LevelName
        /// <summary>
        /// 数据级别名称
        /// </summary>
        [DataMember]
        public string LevelName
        {
            get { return _sjjbmc; }
            set { _sjjbmc = value; }
        }
        #endregion

        #region IsApproved
        [DataMember]
        public bool IsApproved
        {
            // IsApproved and ApproverName are not linked: setting the flag does not require or
            // fill in an approver name, and clearing it leaves any name in place.
            get { return _sd; }
            set { _sd = value; }
        }
        #endregion

        #region ApproverName
        [DataMember]
        public string ApproverName
        {
            get { return _sd_czyxm; }
            set { _sd_czyxm = value; }
        }
        #endregion

        #region TotalCount
        /// <summary>
        /// 总数
        /// </summary>
        [DataMember]
        public int TotalCount
        {
            // TotalCount is stored, not computed, so it is not kept equal to the sum of NewCount,
            // JaCount or the other counts. A caller that changes one count must update any related
            // total itself.
            get { return _zs; }
            set { _zs = value; }
        }
        #endregion

        #region NewCount
        [DataMember]
        public int NewCount
        {
            get { return _xzs; }
            set { _xzs = value; }
        }
        #endregion

        #region JaCount
        [DataMember]
        public int JaCount
        {
            get { return _jas; }
            set { _jas = value; }
        }
        #endregion

        #region ManagementCount
        [DataMember]
        public int ManagementCount
        {
            get { return _gls; }
            set { _gls = value; }
        }
        #endregion

        #region Rate
        [DataMember]
        public decimal Rate
        {
            // Rate is a stored value rather than one derived from ManagementCount and TotalCount,
            // so the class does not divide or guard against a zero total. Whoever fills it in
            // decides its scale.
            get { return _gll; }
            set { _gll = value; }
        }
        #endregion

        #region ProcessedCount
        [DataMember]
        public int ProcessedCount
        {
            // This and the following count properties through OtherCount each map one-to-one to an
            // int field. No count is checked for being negative, and none is summed into another.
            get { return _ls_zc; }
            set { _ls_zc = value; }
        }
        #endregion

        #region InitialAdjustmentCount
        [DataMember]
        public int InitialAdjustmentCount
        {
            get { return _ls_csdtz; }
            set { _ls_csdtz = value; }
        }
        #endregion

        #region CurrentCount
        [DataMember]
        public int CurrentCount
        {
            get { return _ls_zx; }
            set { _ls_zx = value; }
        }
        #endregion

        #region RiskPersonCount
        [DataMember]
        public int RiskPersonCount
        {
            get { return _ls_fxdgr; }
            set { _ls_fxdgr = value; }
        }
        #endregion

        #region ExpenseCount
        [DataMember]
        public int ExpenseCount
        {
            get { return _ls_fy; }
            set { _ls_fy = value; }
        }
        #endregion

        #region DeliveryCount
        [DataMember]
        public int DeliveryCount
        {
            get { return _ls_fffx; }
            set { _ls_fffx = value; }
        }
        #endregion

        #region InfoCount
        [DataMember]
        public int InfoCount
        {
            get { return _ls_xxb; }
            set { _ls_xxb = value; }
        }
        #endregion

        #region SystemTrainingCount
        [DataMember]
        public int SystemTrainingCount
        {
            get { return _ls_xtjx; }
            set { _ls_xtjx = value; }
        }
        #endregion

        #region ActiveManagementCount
        [DataMember]
        public int ActiveManagementCount
        {
            get { return _ls_hdqglb; }
            set { _ls_hdqglb = value; }
        }
        #endregion

        #region InactiveManagementCount
        [DataMember]
        public int InactiveManagementCount
        {
            get { return _ls_hfqglb; }
            set { _ls_hfqglb = value; }
        }
        #endregion

        #region StartTrainingCount
        [DataMember]
        public int StartTrainingCount
        {
            get { return _ls_qdpx; }
            set { _ls_qdpx = value; }
        }
        #endregion

        #region EndTrainingCount
        [DataMember]
        public int EndTrainingCount
        {
            get { return _ls_zzdpx; }
            set { _ls_zzdpx = value; }
        }
        #endregion

        #region OperatingDirectCount
        [DataMember]
        public int OperatingDirectCount
        {
            get { return _ls_yybl_dtz; }
            set { _ls_yybl_dtz = value; }
        }
        #endregion

        #region OperatingSmallCount
        [DataMember]
        public int OperatingSmallCount
        {
            get { return _ls_yybl_xs; }
            set { _ls_yybl_xs = value; }
        }
        #endregion

        #region OperatingSecondaryCount
        [DataMember]
        public int OperatingSecondaryCount
        {
            get { return _ls_yybl_yzyybl; }
            set { _ls_yybl_yzyybl = value; }
        }
        #endregion

        #region OperatingRevenueCount
        [DataMember]
        public int OperatingRevenueCount
        {
            get { return _ls_yybl_szch; }
            set { _ls_yybl_szch = value; }
        }
        #endregion

        #region OtherCount
        [DataMember]
        public int OtherCount
        {
            get { return _ls_qt; }
            set { _ls_qt = value; }
        }
        #endregion

        #region Status
        /// <summary>
        /// 表状态
        /// </summary>
        [DataMember]
        public byte Status
        {
            // Any byte value is accepted as Status, because nothing here restricts it to a known
            // set.
            get { return _zt; }
            set { _zt = value; }
        }
        #endregion

        #region UnitId
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        #endregion

        #region CreatorName
        /// <summary>
        /// 创建操作员姓名
        /// </summary>
        [DataMember]
        public string CreatorName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }
        #endregion

        #region UpdateDate
        /// <summary>
        /// 更新日期
        /// </summary>
        [DataMember]
        public DateTime UpdateDate
        {
            // UpdateDate and UpdaterName are not set automatically when other properties change,
            // so the caller records them explicitly.
            get { return _gxrq; }
            set { _gxrq = value; }
        }
        #endregion

        #region UpdaterName
        /// <summary>
        /// 更新操作员姓名
        /// </summary>
        [DataMember]
        public string UpdaterName
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
        }
        #endregion

        #region GenerateDate
        [DataMember]
        public DateTime GenerateDate
        {
            // GenerateDate and GeneratorName have their own fields, apart from the create and
            // update fields, and are likewise set only by callers.
            get { return _scrq; }
            set { _scrq = value; }
        }
        #endregion

        #region GeneratorName
        [DataMember]
        public string GeneratorName
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }
        #endregion

        #region SessionId
        [DataMember]
        public string SessionId
        {
            get { return _jqid; }
            set { _jqid = value; }
        }
        #endregion

        #region last_modified
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            // This property's name is lowercase with an underscore, and because DataMember sets no
            // Name it is serialized under exactly that name. Renaming it to match the others would
            // change the serialized data.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion

        #region Source
        /// <summary>
        /// 来源
        /// </summary>
        [DataMember]
        public string Source
        {
            get { return _ly; }
            set { _ly = value; }
        }
        #endregion

        #region Scope
        /// <summary>
        /// 范围
        /// </summary>
        [DataMember]
        public string Scope
        {
            get { return _fw; }
            set { _fw = value; }
        }
        #endregion

		#region IsManaged
		[DataMember]
		public bool IsManaged
		{
			// Starts false and is independent of IsApproved, since the two flags use separate
			// fields.
			get{ return _jxdntzgl; }
			set{ _jxdntzgl = value; }
		}
		#endregion

		#region SubtotalCount
		[DataMember]
		public int SubtotalCount
		{
			// SubtotalCount has its own field and is not computed from the other counts, so it
			// changes only when a caller sets it.
			get{ return _ls_zls; }
			set{ _ls_zls = value; }
		}
		#endregion


        #endregion
    }
}
