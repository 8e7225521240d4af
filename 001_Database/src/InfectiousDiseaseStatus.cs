/*
 * Records three infectious-disease results for one exam as a flat data contract. Each disease has
 * the same group of members: a result text, confirmed and suspected flags, a confirmation date and
 * an opinion text. Every member is a [DataMember] property over a private field with no logic, so
 * the class does not enforce how the flags, dates and texts relate within a group. The ExamId
 * string is its only link to other records.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Members serialize under their property names and, with no Order, in alphabetical order. A
    /// rename therefore changes the contract.
    /// </summary>
    [DataContract]
    public class InfectiousDiseaseStatus
    {
        /// <summary>
        /// Empty; new instances take the field initializer values, while deserialization skips both
        /// this constructor and those initializers.
        /// </summary>
        public InfectiousDiseaseStatus()
        {

        }
        /// <summary>
        /// 用户自己的id
        /// </summary>
        string _yhid = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        string _etid = string.Empty;
        [DataMember]
        public string ExamId
        {
            get { return _etid; }
            set { _etid = value; }
        }
        /// <summary>
        /// The result is free text rather than a bool or enum, so no set of allowed values is
        /// checked here.
        /// </summary>
        string _hiv_jg = string.Empty;
        [DataMember]
        public string HivResult
        {
            get { return _hiv_jg; }
            set { _hiv_jg = value; }
        }
        string _hbv_jg = string.Empty;
        [DataMember]
        public string HbvResult
        {
            get { return _hbv_jg; }
            set { _hbv_jg = value; }
        }
        string _tp_jg = string.Empty;
        [DataMember]
        public string SyphilisResult
        {
            get { return _tp_jg; }
            set { _tp_jg = value; }
        }
        /// <summary>
        /// Independent of HivSuspected, so both flags may be true at once. Callers that need them
        /// to exclude each other must enforce that.
        /// </summary>
        bool _hiv_yx_qz = false;
        [DataMember]
        public bool HivConfirmed
        {
            get { return _hiv_yx_qz; }
            set { _hiv_yx_qz = value; }
        }
        bool _hiv_yx_xt = false;
        [DataMember]
        public bool HivSuspected
        {
            get { return _hiv_yx_xt; }
            set { _hiv_yx_xt = value; }
        }
        /// <summary>
        /// Stays at DefaultValue.DefaultValueForNullDate when HivConfirmed is set but no date is
        /// given. Test against that constant rather than relying on the flag alone.
        /// </summary>
        DateTime _hiv_yx_qzsj = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime HivConfirmDate
        {
            get { return _hiv_yx_qzsj; }
            set { _hiv_yx_qzsj = value; }
        }
        string _hiv_yx_qzyj = string.Empty;
        [DataMember]
        public string HivConfirmOpinion
        {
            get { return _hiv_yx_qzyj; }
            set { _hiv_yx_qzyj = value; }
        }
        /// <summary>
        /// Opens the HBV group, which mirrors the HIV members one for one and is equally unchecked.
        /// </summary>
        bool _hbv_yx_qz = false;
        [DataMember]
        public bool HbvConfirmed
        {
            get { return _hbv_yx_qz; }
            set { _hbv_yx_qz = value; }
        }

        bool _hbv_yx_xt = false;
        [DataMember]
        public bool HbvSuspected
        {
            get { return _hbv_yx_xt; }
            set { _hbv_yx_xt = value; }
        }
        DateTime _hbv_yx_qzsj = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime HbvConfirmDate
        {
            get { return _hbv_yx_qzsj; }
            set { _hbv_yx_qzsj = value; }
        }

        string _hbv_yx_qzyj = string.Empty;
        [DataMember]
        public string HbvConfirmOpinion
        {
            get { return _hbv_yx_qzyj; }
            set { _hbv_yx_qzyj = value; }
        }

        /// <summary>
        /// Opens the syphilis group, with the same four members and the same lack of coupling to
        /// its result text.
        /// </summary>
        bool _tp_yx_qz = false;
        [DataMember]
        public bool SyphilisConfirmed
        {
            get { return _tp_yx_qz; }
            set { _tp_yx_qz = value; }
        }
        bool _tp_yx_xt = false;
        [DataMember]
        public bool SyphilisSuspected
        {
            get { return _tp_yx_xt; }
            set { _tp_yx_xt = value; }
        }
        /// <summary>
        /// Same default-date rule as the HIV and HBV confirmation dates.
        /// </summary>
        DateTime _tp_yx_qzsj = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime SyphilisConfirmDate
        {
            get { return _tp_yx_qzsj; }
            set { _tp_yx_qzsj = value; }
        }
        string _tp_yx_qzyj = string.Empty;
        [DataMember]
        public string SyphilisConfirmOpinion
        {
            get { return _tp_yx_qzyj; }
            set { _tp_yx_qzyj = value; }
        }
        string _dwid = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// A byte from 0 to 255; the class attaches no meaning to particular values.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// 最后更新时间
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Never refreshed by the setters above, so the caller that changes any result must update
        /// it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
