/*
 * Carries one log record as a serializable data-contract object: twenty-nine private fields, each
 * exposed unchanged by one get/set property marked as a data member. Besides the log header (LogId
 * to UserId), it holds identifiers and numbers (UsageId, LicenseId, BatchNo, Code, LotNo) and four
 * decimal readings, each paired with a text result. It also holds a ScreeningRecord text, a review
 * block, and dispatch, state, unit and timestamp values. Nothing is computed or validated, so
 * callers must keep paired members consistent themselves.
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
    public class rz_sj_xsesc_syxk
    {
        #region 字段属性
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _syid = string.Empty;
        private string _xkid = string.Empty;
        /// <summary>
        /// BatchNo, Code and LotNo are three independent strings, and the class neither checks
        /// their format nor ties them to each other.
        /// </summary>
        private string _pch = string.Empty;
        private string _bh = string.Empty;
        private string _ph = string.Empty;
        /// <summary>
        /// Each decimal reading (_pku, _ch, _g6pd, _cah) has its own string result field. The text
        /// is never derived from the number, so updating one without the other leaves them out of
        /// step.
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
        /// <summary>
        /// IsUsable starts at a literal false, so a new record reads false until a caller sets it.
        /// </summary>
        private bool _syyx = false;
        private string _shys = string.Empty;
        private string _shysid = string.Empty;
        private DateTime _shsj = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// There are three status-like members, each stored separately: DispatchState and status
        /// are strings and State is a byte. Changing one never changes another.
        /// </summary>
        private string _fszt = string.Empty;
        private Byte _zt = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion
        /// <summary>
        /// Parameterless and empty, so new instances carry the field initializers. If
        /// DataContractSerializer builds the object, constructors and initializers are skipped, and
        /// members missing from the input stay null, 0, false or DateTime.MinValue.
        /// </summary>
        public rz_sj_xsesc_syxk() { }

        #region 字段属性对应
        /// <summary>
        /// With no Name given, the property name is the contract name, so renaming LogId or any
        /// other property changes what serialized data must contain.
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
        public string UsageId
        {
            get { return _syid; }
            set { _syid = value; }
        }
        
        [DataMember]
        public string LicenseId
        {
            get { return _xkid; }
            set { _xkid = value; }
        }
        
        [DataMember]
        public string BatchNo
        {
            get { return _pch; }
            set { _pch = value; }
        }
        
        [DataMember]
        public string Code
        {
            get { return _bh; }
            set { _bh = value; }
        }
        
        [DataMember]
        public string LotNo
        {
            get { return _ph; }
            set { _ph = value; }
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
        public bool IsUsable
        {
            get { return _syyx; }
            set { _syyx = value; }
        }
        
        [DataMember]
        public string ReviewDoctor
        {
            get { return _shys; }
            set { _shys = value; }
        }
        
        /// <summary>
        /// shysid keeps its field-style spelling as both property name and contract name, separate
        /// from ReviewDoctor.
        /// </summary>
        [DataMember]
        public string shysid
        {
            get { return _shysid; }
            set { _shysid = value; }
        }
        
        [DataMember]
        public DateTime ReviewTime
        {
            get { return _shsj; }
            set { _shsj = value; }
        }
        
        [DataMember]
        public string DispatchState
        {
            get { return _fszt; }
            set { _fszt = value; }
        }
        
        [DataMember]
        public byte State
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
        /// last_modified is not refreshed by any setter here, so it must be assigned explicitly
        /// before saving.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
}
