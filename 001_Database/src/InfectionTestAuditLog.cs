/*
 * Records one audit-log entry for an infection-screening record as a serializable bag of values:
 * private fields behind public get/set properties marked [DataMember], with no logic or
 * validation. After the log header (LogId through UserId) and EncounterId, the body repeats one
 * pattern three times, for HIV, HBV and syphilis. Each group holds a result string, two bool
 * flags, a confirmation date and an opinion string. The groups are stored side by side and never
 * cross-checked, so a result, its flags and its date can disagree unnoticed. UnitId, State and
 * last_modified close the member list.
 */
using System;

namespace Database
{
    using System.Runtime.Serialization;

    /// <summary>
    /// None of the [DataMember] properties sets Order, so DataContractSerializer writes them in
    /// ordinal alphabetical order. The three test groups therefore interleave by name on the wire
    /// rather than appearing as declared. Each property name is also its serialized member name, so
    /// renaming one breaks existing payloads.
    /// </summary>
    [DataContract]
    public class InfectionTestAuditLog
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _etid = string.Empty;
        /// <summary>
        /// The three result fields are plain strings, and no fixed set of values is enforced here.
        /// The empty string is only the construction default. After deserialization an absent
        /// result is null, because DataContractSerializer skips field initializers.
        /// </summary>
        private string _hiv_jg = string.Empty;
        private string _hbv_jg = string.Empty;
        private string _tp_jg = string.Empty;
        /// <summary>
        /// Each Confirmed/Suspected pair is two separate bools, so both may be true at once. Any
        /// rule that they exclude each other has to be kept by the caller.
        /// </summary>
        private bool _hiv_yx_qz = false;
        private bool _hiv_yx_xt = false;
        /// <summary>
        /// The three confirmation dates start at eroStandComm.DefaultValue.DefaultValueForNullDate.
        /// They are neither set nor cleared when the matching Confirmed flag changes. For example,
        /// setting HivPositiveConfirmed to true leaves HivConfirmDate at its starting value.
        /// </summary>
        private DateTime _hiv_yx_qzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _hiv_yx_qzyj = string.Empty;
        private bool _hbv_yx_qz = false;
        private bool _hbv_yx_xt = false;
        private DateTime _hbv_yx_qzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _hbv_yx_qzyj = string.Empty;
        private bool _tp_yx_qz = false;
        private bool _tp_yx_xt = false;
        private DateTime _tp_yx_qzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _tp_yx_qzyj = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// State is a byte, so only 0–255 fit. Wider values must be cast by the caller, and an
        /// unchecked cast wraps.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// 构造
        /// </summary>
        public InfectionTestAuditLog()
        { }
        #region Model
        [DataMember]
        public string LogId
        {
            set { _rzid = value; }
            get { return _rzid; }
        }
        [DataMember]
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }
        [DataMember]
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }
        [DataMember]
        public DateTime LogDate
        {
            set { _rq = value; }
            get { return _rq; }
        }
        [DataMember]
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }
        [DataMember]
        public string LogRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        [DataMember]
        public string EncounterId
        {
            set { _etid = value; }
            get { return _etid; }
        }
        [DataMember]
        public string HivResult
        {
            set { _hiv_jg = value; }
            get { return _hiv_jg; }
        }
        [DataMember]
        public string HbvResult
        {
            set { _hbv_jg = value; }
            get { return _hbv_jg; }
        }
        [DataMember]
        public string SyphilisResult
        {
            set { _tp_jg = value; }
            get { return _tp_jg; }
        }
        [DataMember]
        public bool HivPositiveConfirmed
        {
            set { _hiv_yx_qz = value; }
            get { return _hiv_yx_qz; }
        }
        [DataMember]
        public bool HivPositiveSuspected
        {
            set { _hiv_yx_xt = value; }
            get { return _hiv_yx_xt; }
        }
        [DataMember]
        public DateTime HivConfirmDate
        {
            set { _hiv_yx_qzsj = value; }
            get { return _hiv_yx_qzsj; }
        }
        [DataMember]
        public string HivConfirmOpinion
        {
            set { _hiv_yx_qzyj = value; }
            get { return _hiv_yx_qzyj; }
        }
        [DataMember]
        public bool HbvPositiveConfirmed
        {
            set { _hbv_yx_qz = value; }
            get { return _hbv_yx_qz; }
        }
        [DataMember]
        public bool HbvPositiveSuspected
        {
            set { _hbv_yx_xt = value; }
            get { return _hbv_yx_xt; }
        }
        [DataMember]
        public DateTime HbvConfirmDate
        {
            set { _hbv_yx_qzsj = value; }
            get { return _hbv_yx_qzsj; }
        }
        [DataMember]
        public string HbvConfirmOpinion
        {
            set { _hbv_yx_qzyj = value; }
            get { return _hbv_yx_qzyj; }
        }
        [DataMember]
        public bool SyphilisPositiveConfirmed
        {
            set { _tp_yx_qz = value; }
            get { return _tp_yx_qz; }
        }
        [DataMember]
        public bool SyphilisPositiveSuspected
        {
            set { _tp_yx_xt = value; }
            get { return _tp_yx_xt; }
        }
        [DataMember]
        public DateTime SyphilisConfirmDate
        {
            set { _tp_yx_qzsj = value; }
            get { return _tp_yx_qzsj; }
        }
        [DataMember]
        public string SyphilisConfirmOpinion
        {
            set { _tp_yx_qzyj = value; }
            get { return _tp_yx_qzyj; }
        }
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        [DataMember]
        public byte State
        {
            set { _zt = value; }
            get { return _zt; }
        }
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
