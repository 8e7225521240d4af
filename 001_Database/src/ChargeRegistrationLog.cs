/*
 * Carries one charge log record as a serializable data-contract object: twenty-three private
 * fields, each exposed unchanged by one get/set property marked as a data member. A log header
 * (LogId to UserId, then UnitId, State and last_modified) surrounds the charge members: ids, type,
 * method, status, notes, date, reason, doctor and an appointment date. No property validates,
 * converts or derives anything, so a value read back is exactly the value last assigned, and
 * keeping related members consistent is up to the caller.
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
    public class ChargeRegistrationLog
    {
        #region 字段属性
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// The DateTime fields start at dorrevanStandComm.DefaultValue.DefaultValueForNullDate, not
        /// default(DateTime). Code that tests whether LogDate, ChargeDate, AppointmentDate or
        /// last_modified was ever set must compare against that same constant.
        /// </summary>
        private DateTime _rq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sfid = string.Empty;
        private string _xkid = string.Empty;
        private string _sflx = string.Empty;
        private string _sffs = string.Empty;
        private string _sfqk = string.Empty;
        private string _sfsm = string.Empty;
        private string _bzsm = string.Empty;
        private DateTime _sfrq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _sfyy = string.Empty;
        private string _sfyyid = string.Empty;
        private string _sfys = string.Empty;
        private string _sfysid = string.Empty;
        private DateTime _yyrq = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        private string _dwid = string.Empty;
        /// <summary>
        /// State starts at DefaultValueForByte from the same shared defaults, so an untouched
        /// record reports whatever that constant holds.
        /// </summary>
        private Byte _zt = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion
        /// <summary>
        /// Parameterless and empty, so a new record has every member at its initializer and none is
        /// required before use. A serializer that skips constructors and initializers, as
        /// DataContractSerializer does, leaves members missing from the input at null, 0 or
        /// DateTime.MinValue instead.
        /// </summary>
        public ChargeRegistrationLog() { }

        #region 字段属性对应
        /// <summary>
        /// With no Name argument, the data-member name is the property name. This member is
        /// therefore serialized as LogId while it is stored in _rzid, and renaming any property
        /// changes the contract that serialized data depends on.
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
        /// status is a lowercase string member stored apart from the byte State below, and nothing
        /// in the class keeps the two in step.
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
        public string ChargeId
        {
            get { return _sfid; }
            set { _sfid = value; }
        }
        
        [DataMember]
        public string LicenseId
        {
            get { return _xkid; }
            set { _xkid = value; }
        }
        
        [DataMember]
        public string ChargeType
        {
            get { return _sflx; }
            set { _sflx = value; }
        }
        
        [DataMember]
        public string ChargeMethod
        {
            get { return _sffs; }
            set { _sffs = value; }
        }
        
        [DataMember]
        public string ChargeStatus
        {
            get { return _sfqk; }
            set { _sfqk = value; }
        }
        
        [DataMember]
        public string ChargeNote
        {
            get { return _sfsm; }
            set { _sfsm = value; }
        }
        
        [DataMember]
        public string RemarkNote
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }
        
        [DataMember]
        public DateTime ChargeDate
        {
            get { return _sfrq; }
            set { _sfrq = value; }
        }
        
        [DataMember]
        public string ChargeReason
        {
            get { return _sfyy; }
            set { _sfyy = value; }
        }
        
        [DataMember]
        public string ChargeReasonId
        {
            get { return _sfyyid; }
            set { _sfyyid = value; }
        }
        
        [DataMember]
        public string ChargeDoctor
        {
            get { return _sfys; }
            set { _sfys = value; }
        }
        
        /// <summary>
        /// sfysid keeps its field-style spelling as both property name and contract name. It is
        /// stored independently of ChargeDoctor.
        /// </summary>
        [DataMember]
        public string sfysid
        {
            get { return _sfysid; }
            set { _sfysid = value; }
        }
        
        [DataMember]
        public DateTime AppointmentDate
        {
            get { return _yyrq; }
            set { _yyrq = value; }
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
        /// Nothing here refreshes last_modified when other members change, so whoever saves the
        /// record has to assign it.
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
