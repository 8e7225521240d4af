/*
 * Holds one immunization record as a Serializable set of private fields, each exposed through a
 * property that passes values through with no validation and no derived values. The fields cover
 * the vaccine and batch details, when and where the dose was given, the qualification results, and
 * create, update and delete audit data with device ids. Flags, status and audit fields are
 * independent of one another, so keeping them consistent is up to the code that assigns them.
 */
using System;

namespace Database
{
    /// <summary>
    /// 数据库表名称:sj_jhmy_jzjl
    /// 表说明:接种记录
    /// </summary>
    [Serializable]
    public class ImmunizationRecord
    {
        #region 相关变量
        /// <summary>
        /// Because the class is Serializable, field-based formatters write these private fields
        /// under their own names; renaming one changes the stored form, and data saved earlier no
        /// longer fills it.
        /// </summary>
        private string _sjid = string.Empty;
        private string _etid = string.Empty;
        private string _jhid = string.Empty;
        private string _ymmc = string.Empty;
        private DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _jzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _ymscc = string.Empty;
        private string _ymph = string.Empty;
        /// <summary>
        /// InjectionTime is text kept apart from the DateTime InjectionDate, and the type never
        /// parses the two or combines them.
        /// </summary>
        private string _jzsj = string.Empty;
        /// <summary>
        /// DoseCount and Age are bytes, so they hold 0 to 255. Assigning a larger int needs an
        /// explicit cast, which wraps in an unchecked context: an int 256 cast to byte gives 0.
        /// </summary>
        private byte _jc = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _nl = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Dosage is a short with a range of -32,768 to 32,767, and it starts at the Int16 sentinel
        /// rather than at zero.
        /// </summary>
        private short _yl = eroStandComm.DefaultValue.DefaultValueForInt16;
        /// <summary>
        /// AgeText is a free string beside the numeric Age; neither is derived from the other, so
        /// they can disagree.
        /// </summary>
        private string _sznl = string.Empty;
        private string _wasjzyy = string.Empty;
        private string _jzdwid = string.Empty;
        private string _jzdw = string.Empty;
        private string _jzys = string.Empty;
        private string _jzbw = string.Empty;
        private string _jztj = string.Empty;
        private DateTime _yxq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _ymlxid = string.Empty;
        /// <summary>
        /// Each qualification flag has a range string beside it. IsQualified and IsReExamQualified
        /// are stored as given and are not computed from QualifiedRange or ReExamQualifiedRange.
        /// </summary>
        private string _hgfw = string.Empty;
        private bool _hg = false;
        private string _zjhgfw = string.Empty;
        private bool _zjhg = false;
        /// <summary>
        /// IsVoided and IsReRegistered are separate from Status: setting IsVoided leaves Status at
        /// its earlier value, and setting Status to 2 leaves IsVoided false.
        /// </summary>
        private bool _zf = false;
        private bool _zzdj = false;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        /// <summary>
        /// The update audit keeps a date and an operator name, while creation and deletion also
        /// keep an operator id.
        /// </summary>
        private DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gxczyxm = string.Empty;
        private DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;
        /// <summary>
        /// CreatedDeviceId and DeviceId are stored separately, so DeviceId can be reassigned
        /// without touching CreatedDeviceId.
        /// </summary>
        private string _cjjqid = string.Empty;
        private string _jqid = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        public string EventId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        public string EntityId
        {
            set { _etid = value; }
            get { return _etid; }
        }
        public string PlanId
        {
            set { _jhid = value; }
            get { return _jhid; }
        }
        public string VaccineName
        {
            set { _ymmc = value; }
            get { return _ymmc; }
        }
        public DateTime AppointmentDate
        {
            set { _yyrq = value; }
            get { return _yyrq; }
        }
        public DateTime InjectionDate
        {
            set { _jzrq = value; }
            get { return _jzrq; }
        }
        public string VaccineManufacturer
        {
            set { _ymscc = value; }
            get { return _ymscc; }
        }
        public string VaccineBatchNo
        {
            set { _ymph = value; }
            get { return _ymph; }
        }
        public string InjectionTime
        {
            set { _jzsj = value; }
            get { return _jzsj; }
        }
        public byte DoseCount
        {
            set { _jc = value; }
            get { return _jc; }
        }
        public byte Age
        {
            set { _nl = value; }
            get { return _nl; }
        }
        public short Dosage
        {
            set { _yl = value; }
            get { return _yl; }
        }
        public string AgeText
        {
            set { _sznl = value; }
            get { return _sznl; }
        }
        public string ExemptionReason
        {
            set { _wasjzyy = value; }
            get { return _wasjzyy; }
        }
        public string InjectionUnitId
        {
            set { _jzdwid = value; }
            get { return _jzdwid; }
        }
        public string InjectionUnitName
        {
            set { _jzdw = value; }
            get { return _jzdw; }
        }
        public string InjectingDoctor
        {
            set { _jzys = value; }
            get { return _jzys; }
        }
        public string InjectionSite
        {
            set { _jzbw = value; }
            get { return _jzbw; }
        }
        public string InjectionMethod
        {
            set { _jztj = value; }
            get { return _jztj; }
        }
        public DateTime ExpiryDate
        {
            set { _yxq = value; }
            get { return _yxq; }
        }
        public string VaccineTypeId
        {
            set { _ymlxid = value; }
            get { return _ymlxid; }
        }
        public string QualifiedRange
        {
            set { _hgfw = value; }
            get { return _hgfw; }
        }
        public bool IsQualified
        {
            set { _hg = value; }
            get { return _hg; }
        }
        public string ReExamQualifiedRange
        {
            set { _zjhgfw = value; }
            get { return _zjhgfw; }
        }
        public bool IsReExamQualified
        {
            set { _zjhg = value; }
            get { return _zjhg; }
        }
        public bool IsVoided
        {
            set { _zf = value; }
            get { return _zf; }
        }
        public bool IsReRegistered
        {
            set { _zzdj = value; }
            get { return _zzdj; }
        }
        /// <summary>
        /// 状态：0正常，1停用，2作废，3删除
        /// </summary>		
        public byte Status
        {
            // Any byte is stored; the documented codes 0 to 3 are not enforced, and filtering out
            // deleted or voided rows is left to callers.
            set { _zt = value; }
            get { return _zt; }
        }
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        public DateTime CreatedDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        public string CreatedByUserId
        {
            set { _cjczyid = value; }
            get { return _cjczyid; }
        }
        public string CreatedByUserName
        {
            set { _cjczyxm = value; }
            get { return _cjczyxm; }
        }
        public DateTime UpdatedDate
        {
            set { _gxrq = value; }
            get { return _gxrq; }
        }
        public string UpdatedByUserName
        {
            set { _gxczyxm = value; }
            get { return _gxczyxm; }
        }
        public DateTime DeletedDate
        {
            set { _scrq = value; }
            get { return _scrq; }
        }
        public string DeletedByUserId
        {
            set { _scczyid = value; }
            get { return _scczyid; }
        }
        public string DeletedByUserName
        {
            set { _scczyxm = value; }
            get { return _scczyxm; }
        }
        public string CreatedDeviceId
        {
            set { _cjjqid = value; }
            get { return _cjjqid; }
        }
        public string DeviceId
        {
            set { _jqid = value; }
            get { return _jqid; }
        }
        /// <summary>
        /// 最后修改时间（只用于说明数据最后修改的日期，数据同步的时候不通过这个修改时间来进行同步判断）
        /// </summary>		
        public DateTime last_modified
        {
            // Setting any other property does not touch last_modified, so a caller that changes
            // the record must update it explicitly.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion
    }
}
