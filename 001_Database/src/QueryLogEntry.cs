/*
 * Carries one query log record as a serializable data-contract object: seventy-seven private
 * fields, each exposed unchanged by one get/set property marked as a data member. The members fall
 * into groups: a log header (LogId to UserId), identity and birth details, home address and parent
 * contacts, urgent and delayed query registrations, license and fee data, and four numeric
 * readings each paired with a text result. After those come screening, positive and confirmation
 * flags with their dates, then unit, state, timestamp and entry details. No member is computed
 * from another, so each related group, such as a flag with its dates or a reading with its result,
 * has to be filled consistently by the caller.
 */
#region 引用命名空间
using System;
using System.Runtime.Serialization;
#endregion
namespace Database
{
    /// <summary>
    /// 数据实体。
    /// </summary>
    [DataContract]
    public class QueryLogEntry
    {
        #region 字段属性
        /// <summary>
        /// Each field starts at string.Empty or a shared default from
        /// dorrevanStandComm.DefaultValue, so a freshly constructed entry never returns null from a
        /// getter until a caller assigns null.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _xkid = string.Empty;
        private string _etid = string.Empty;
        private string _xm = string.Empty;
        private string _xb = string.Empty;
        private DateTime _csrq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// BirthPlace text is stored here and BirthPlaceCode as an int in _csyz2. The class never
        /// converts one into the other, so both must be assigned if both are read.
        /// </summary>
        private string _csyz = string.Empty;
        private int _csyz2 = dorrevanStandComm.DefaultValue.DefaultValueForInt;
        private decimal _cstz = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        private string _sybh = string.Empty;
        private string _scbh = string.Empty;
        /// <summary>
        /// The four home-address strings are stored separately, and nothing checks that the region
        /// ids agree with HomeReturnRegionName or HomeAddressDetail.
        /// </summary>
        private string _jtzz_arrdqid = string.Empty;
        private string _jtzz_dqid = string.Empty;
        private string _jtzz_dqfhmc = string.Empty;
        private string _jtzz_mx = string.Empty;
        private string _mq_grid = string.Empty;
        private string _mq_lxdh = string.Empty;
        private string _fq_grid = string.Empty;
        private string _fq_lxdh = string.Empty;
        /// <summary>
        /// The bool flags start at a literal false rather than a shared default. An untouched entry
        /// therefore reads false on IsUrgentQuery, IsDelayedQuery and the other flags even if their
        /// companion note or date members were filled in.
        /// </summary>
        private bool _jjcx = false;
        private string _jjcx_sm = string.Empty;
        private DateTime _jjcx_djrq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _jjcx_djr = string.Empty;
        private string _jjcx_djrid = string.Empty;
        private bool _yqcx = false;
        private string _yqcx_sm = string.Empty;
        private DateTime _yqcx_djrq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yqcx_djr = string.Empty;
        private string _yqcx_djrid = string.Empty;
        private DateTime _yqcx_yyrq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yqcx_yydwid = string.Empty;
        private string _yqcx_yydwmc = string.Empty;
        private string _xklx = string.Empty;
        private string _xkbh = string.Empty;
        private bool _mqjk = false;
        private bool _czn = false;
        private string _fylx = string.Empty;
        /// <summary>
        /// FeeAmount is a decimal, so amounts keep exact decimal digits. The class does not round
        /// the amount, check its sign or tie it to FeeType.
        /// </summary>
        private decimal _fyje = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        private string _cxdwmc = string.Empty;
        private string _cxdwid = string.Empty;
        private string _cxys = string.Empty;
        private string _cxysid = string.Empty;
        private DateTime _cxsj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private int _xbgs = dorrevanStandComm.DefaultValue.DefaultValueForInt;
        private string _xbdx = string.Empty;
        /// <summary>
        /// Each decimal reading (_pku, _ch, _g6pd, _cah) has its own string result field, and the
        /// text is never derived from the number. For example, changing PkuValue alone leaves
        /// PkuResult holding its old text.
        /// </summary>
        private decimal _pku = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        private string _pku_jg = string.Empty;
        private decimal _ch = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        private string _ch_jg = string.Empty;
        private decimal _g6pd = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        private string _g6pd_jg = string.Empty;
        private decimal _cah = dorrevanStandComm.DefaultValue.DefaultValueForDecimal;
        private string _cah_jg = string.Empty;
        private string _jcjl = string.Empty;
        private DateTime _jcjl_sj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _kyyx = false;
        private DateTime _kyyx_qzsj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _zh = false;
        private DateTime _zh_djsj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _zh_dybid = string.Empty;
        private string _zh_dyb = string.Empty;
        private bool _zh_suc = false;
        private bool _qzyx = false;
        private DateTime _qzyx_qzsj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _dwid = string.Empty;
        /// <summary>
        /// State is a byte starting at DefaultValueForByte, stored separately from the string
        /// status member.
        /// </summary>
        private Byte _zt = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _lrys = string.Empty;
        private string _lrysid = string.Empty;
        private DateTime _lrrq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _fmfs = string.Empty;
        #endregion
        /// <summary>
        /// Parameterless and empty, so an instance made with new gets the field initializers
        /// described above. A serializer that skips constructors, as DataContractSerializer does,
        /// leaves members absent from the input at null, DateTime.MinValue, 0 or false instead.
        /// </summary>
        public QueryLogEntry() { }

        #region 字段属性对应
        /// <summary>
        /// With no Name or Order given, each property's name is its contract name, and
        /// DataContractSerializer writes such members alphabetically rather than in source order.
        /// Renaming a property such as LogId changes what serialized data and its consumers must
        /// use.
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        
        [DataMember]
        public DateTime LogDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        
        /// <summary>
        /// status is a lowercase string member that has no link to the byte State further down.
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        
        [DataMember]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        
        [DataMember]
        public string LicenseId
        {
            get { return _xkid; }
            set { _xkid = value; }
        }
        
        [DataMember]
        public string ChildId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        
        [DataMember]
        public string PersonName
        {
            get { return _xm; }
            set { _xm = value; }
        }
        
        [DataMember]
        public string Gender
        {
            get { return _xb; }
            set { _xb = value; }
        }
        
        [DataMember]
        public DateTime BirthDate
        {
            get { return _csrq; }
            set { _csrq = value; }
        }
        
        [DataMember]
        public string BirthPlace
        {
            get { return _csyz; }
            set { _csyz = value; }
        }
        
        /// <summary>
        /// The int starts at DefaultValueForInt, and the setter accepts any int with no range
        /// check.
        /// </summary>
        [DataMember]
        public int BirthPlaceCode
        {
            get { return _csyz2; }
            set { _csyz2 = value; }
        }
        
        [DataMember]
        public decimal BirthWeight
        {
            get { return _cstz; }
            set { _cstz = value; }
        }
        
        [DataMember]
        public string SpecimenNo
        {
            get { return _sybh; }
            set { _sybh = value; }
        }
        
        [DataMember]
        public string ProductionNo
        {
            get { return _scbh; }
            set { _scbh = value; }
        }
        
        [DataMember]
        public string HomeArrivalRegionId
        {
            get { return _jtzz_arrdqid; }
            set { _jtzz_arrdqid = value; }
        }
        
        [DataMember]
        public string HomeRegionId
        {
            get { return _jtzz_dqid; }
            set { _jtzz_dqid = value; }
        }
        
        [DataMember]
        public string HomeReturnRegionName
        {
            get { return _jtzz_dqfhmc; }
            set { _jtzz_dqfhmc = value; }
        }
        
        [DataMember]
        public string HomeAddressDetail
        {
            get { return _jtzz_mx; }
            set { _jtzz_mx = value; }
        }
        
        /// <summary>
        /// mq_grid and fq_grid keep their field-style spelling as property and contract names. Each
        /// is stored apart from the matching MotherPhone or FatherPhone.
        /// </summary>
        [DataMember]
        public string mq_grid
        {
            get { return _mq_grid; }
            set { _mq_grid = value; }
        }
        
        [DataMember]
        public string MotherPhone
        {
            get { return _mq_lxdh; }
            set { _mq_lxdh = value; }
        }
        
        [DataMember]
        public string fq_grid
        {
            get { return _fq_grid; }
            set { _fq_grid = value; }
        }
        
        [DataMember]
        public string FatherPhone
        {
            get { return _fq_lxdh; }
            set { _fq_lxdh = value; }
        }
        
        /// <summary>
        /// Setting this flag to false leaves UrgentQueryNote, UrgentRegisterDate,
        /// UrgentRegisterName and jjcx_djrid untouched. Callers that clear the flag must clear
        /// those members themselves.
        /// </summary>
        [DataMember]
        public bool IsUrgentQuery
        {
            get { return _jjcx; }
            set { _jjcx = value; }
        }
        
        [DataMember]
        public string UrgentQueryNote
        {
            get { return _jjcx_sm; }
            set { _jjcx_sm = value; }
        }
        
        [DataMember]
        public DateTime UrgentRegisterDate
        {
            get { return _jjcx_djrq; }
            set { _jjcx_djrq = value; }
        }
        
        [DataMember]
        public string UrgentRegisterName
        {
            get { return _jjcx_djr; }
            set { _jjcx_djr = value; }
        }
        
        /// <summary>
        /// jjcx_djrid keeps its field-style spelling, which is also its contract name.
        /// </summary>
        [DataMember]
        public string jjcx_djrid
        {
            get { return _jjcx_djrid; }
            set { _jjcx_djrid = value; }
        }
        
        /// <summary>
        /// As with the urgent flag, changing IsDelayedQuery does not touch any of the Delay members
        /// below, and those members can be set while the flag stays false.
        /// </summary>
        [DataMember]
        public bool IsDelayedQuery
        {
            get { return _yqcx; }
            set { _yqcx = value; }
        }
        
        [DataMember]
        public string DelayNote
        {
            get { return _yqcx_sm; }
            set { _yqcx_sm = value; }
        }
        
        [DataMember]
        public DateTime DelayRegisterDate
        {
            get { return _yqcx_djrq; }
            set { _yqcx_djrq = value; }
        }
        
        [DataMember]
        public string DelayRegisterName
        {
            get { return _yqcx_djr; }
            set { _yqcx_djr = value; }
        }
        
        [DataMember]
        public string DelayRegisterId
        {
            get { return _yqcx_djrid; }
            set { _yqcx_djrid = value; }
        }
        
        [DataMember]
        public DateTime DelayApprovalDate
        {
            get { return _yqcx_yyrq; }
            set { _yqcx_yyrq = value; }
        }
        
        [DataMember]
        public string DelayUnitId
        {
            get { return _yqcx_yydwid; }
            set { _yqcx_yydwid = value; }
        }
        
        [DataMember]
        public string DelayUnitName
        {
            get { return _yqcx_yydwmc; }
            set { _yqcx_yydwmc = value; }
        }
        
        [DataMember]
        public string LicenseType
        {
            get { return _xklx; }
            set { _xklx = value; }
        }
        
        [DataMember]
        public string LicenseNo
        {
            get { return _xkbh; }
            set { _xkbh = value; }
        }
        
        [DataMember]
        public bool IsMotherTested
        {
            get { return _mqjk; }
            set { _mqjk = value; }
        }
        
        [DataMember]
        public bool IsCertified
        {
            get { return _czn; }
            set { _czn = value; }
        }
        
        [DataMember]
        public string FeeType
        {
            get { return _fylx; }
            set { _fylx = value; }
        }
        
        [DataMember]
        public decimal FeeAmount
        {
            get { return _fyje; }
            set { _fyje = value; }
        }
        
        [DataMember]
        public string QueryUnitName
        {
            get { return _cxdwmc; }
            set { _cxdwmc = value; }
        }
        
        [DataMember]
        public string QueryUnitId
        {
            get { return _cxdwid; }
            set { _cxdwid = value; }
        }
        
        [DataMember]
        public string QueryDoctor
        {
            get { return _cxys; }
            set { _cxys = value; }
        }
        
        [DataMember]
        public string cxysid
        {
            get { return _cxysid; }
            set { _cxysid = value; }
        }
        
        [DataMember]
        public DateTime QueryTime
        {
            get { return _cxsj; }
            set { _cxsj = value; }
        }
        
        /// <summary>
        /// ReportCount is an unchecked int, so zero and negative counts are stored as given.
        /// </summary>
        [DataMember]
        public int ReportCount
        {
            get { return _xbgs; }
            set { _xbgs = value; }
        }
        
        [DataMember]
        public string ReportTarget
        {
            get { return _xbdx; }
            set { _xbdx = value; }
        }
        
        [DataMember]
        public decimal PkuValue
        {
            get { return _pku; }
            set { _pku = value; }
        }
        
        [DataMember]
        public string PkuResult
        {
            get { return _pku_jg; }
            set { _pku_jg = value; }
        }
        
        [DataMember]
        public decimal ChValue
        {
            get { return _ch; }
            set { _ch = value; }
        }
        
        [DataMember]
        public string ChResult
        {
            get { return _ch_jg; }
            set { _ch_jg = value; }
        }
        
        [DataMember]
        public decimal G6pdValue
        {
            get { return _g6pd; }
            set { _g6pd = value; }
        }
        
        [DataMember]
        public string G6pdResult
        {
            get { return _g6pd_jg; }
            set { _g6pd_jg = value; }
        }
        
        [DataMember]
        public decimal CahValue
        {
            get { return _cah; }
            set { _cah = value; }
        }
        
        [DataMember]
        public string CahResult
        {
            get { return _cah_jg; }
            set { _cah_jg = value; }
        }
        
        [DataMember]
        public string ScreeningRecord
        {
            get { return _jcjl; }
            set { _jcjl = value; }
        }
        
        [DataMember]
        public DateTime ScreeningTime
        {
            get { return _jcjl_sj; }
            set { _jcjl_sj = value; }
        }
        
        [DataMember]
        public bool IsScreenPositive
        {
            get { return _kyyx; }
            set { _kyyx = value; }
        }
        
        [DataMember]
        public DateTime ScreenPositiveDate
        {
            get { return _kyyx_qzsj; }
            set { _kyyx_qzsj = value; }
        }
        
        /// <summary>
        /// IsConfirmed and IsConfirmSucceeded are separate booleans that both start false. The
        /// class lets IsConfirmSucceeded be true while IsConfirmed is false, so any rule linking
        /// them has to be enforced by the caller.
        /// </summary>
        [DataMember]
        public bool IsConfirmed
        {
            get { return _zh; }
            set { _zh = value; }
        }
        
        [DataMember]
        public DateTime ConfirmRegisterTime
        {
            get { return _zh_djsj; }
            set { _zh_djsj = value; }
        }
        
        [DataMember]
        public string zh_dybid
        {
            get { return _zh_dybid; }
            set { _zh_dybid = value; }
        }
        
        [DataMember]
        public string ConfirmDoctor
        {
            get { return _zh_dyb; }
            set { _zh_dyb = value; }
        }
        
        [DataMember]
        public bool IsConfirmSucceeded
        {
            get { return _zh_suc; }
            set { _zh_suc = value; }
        }
        
        [DataMember]
        public bool IsFollowUpPositive
        {
            get { return _qzyx; }
            set { _qzyx = value; }
        }
        
        [DataMember]
        public DateTime FollowUpDate
        {
            get { return _qzyx_qzsj; }
            set { _qzyx_qzsj = value; }
        }
        
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }
        
        /// <summary>
        /// last_modified is never updated by this class when other members change, so whoever saves
        /// the entry must assign it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        
        [DataMember]
        public string EnteredBy
        {
            get { return _lrys; }
            set { _lrys = value; }
        }
        
        [DataMember]
        public string lrysid
        {
            get { return _lrysid; }
            set { _lrysid = value; }
        }
        
        /// <summary>
        /// EntryDate, EnteredBy and lrysid are stored apart from LogDate, OperatorName and
        /// OperatorId, and the class never copies values between the two sets.
        /// </summary>
        [DataMember]
        public DateTime EntryDate
        {
            get { return _lrrq; }
            set { _lrrq = value; }
        }
        
        [DataMember]
        public string DeliveryMode
        {
            get { return _fmfs; }
            set { _fmfs = value; }
        }
        #endregion
    }
}
