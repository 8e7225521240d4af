/*
 * Represents one follow-up form record as a serializable data contract. Each of its 23 private
 * fields has exactly one DataMember property whose getter and setter read and write it directly.
 * The object only holds data and enforces nothing about which fields belong together. Strings
 * default to empty, while the four dates and the byte State take their defaults from the shared
 * DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name is set on the contract or its members, so the type name FollowUpForm2 and each
    /// property name appear in serialized data exactly as written, lower-case sfrid and
    /// last_modified included. Renaming any of them breaks stored or remote payloads.
    /// </summary>
    [DataContract]
    public class FollowUpForm2
    {
        private string _yhid = string.Empty;
        private string _sfid = string.Empty;
        private string _daid = string.Empty;
        private string _sfqk = string.Empty;
        private string _sfqk_sm = string.Empty;
        private string _sffs = string.Empty;
        private string _chqk = string.Empty;
        private DateTime _chqk_swsj = DefaultValue.DefaultValueForNullDate;
        private string _chqk_swyy = string.Empty;
        private string _zzfw = string.Empty;
        private string _zzfw_yy = string.Empty;
        private string _zzfw_jg = string.Empty;
        private string _byqk = string.Empty;
        private DateTime _by_kssj = DefaultValue.DefaultValueForNullDate;
        private string _byqk_ff = string.Empty;
        /// <summary>
        /// _sfrq backs FollowUpDate. A form created with new and never filled in reports the
        /// null-date sentinel here, not the current time.
        /// </summary>
        private DateTime _sfrq = DefaultValue.DefaultValueForNullDate;
        private string _sfyy = string.Empty;
        private string _sfyyid = string.Empty;
        private string _sfr = string.Empty;
        private string _sfrid = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Field initializers run when code calls new, but not when DataContractSerializer rebuilds
        /// an instance. A payload that omits FollowUpDate therefore yields DateTime.MinValue, which
        /// need not equal the sentinel.
        /// </summary>
        public FollowUpForm2() {}

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string FollowUpId
        {
            get { return _sfid; }
            set { _sfid = value; }
        }

        [DataMember]
        public string ArchiveId
        {
            get { return _daid; }
            set { _daid = value; }
        }

        [DataMember]
        public string FollowUpStatus
        {
            get { return _sfqk; }
            set { _sfqk = value; }
        }

        [DataMember]
        public string FollowUpStatusNote
        {
            get { return _sfqk_sm; }
            set { _sfqk_sm = value; }
        }

        [DataMember]
        public string FollowUpMethod
        {
            get { return _sffs; }
            set { _sffs = value; }
        }

        [DataMember]
        public string InitialStatus
        {
            get { return _chqk; }
            set { _chqk = value; }
        }

        [DataMember]
        public DateTime InitialDate
        {
            get { return _chqk_swsj; }
            set { _chqk_swsj = value; }
        }

        [DataMember]
        public string InitialReason
        {
            get { return _chqk_swyy; }
            set { _chqk_swyy = value; }
        }

        [DataMember]
        public string ServiceScope
        {
            get { return _zzfw; }
            set { _zzfw = value; }
        }

        [DataMember]
        public string ServiceScopeReason
        {
            get { return _zzfw_yy; }
            set { _zzfw_yy = value; }
        }

        [DataMember]
        public string ServiceScopeOrg
        {
            get { return _zzfw_jg; }
            set { _zzfw_jg = value; }
        }

        [DataMember]
        public string ExtraStatus
        {
            get { return _byqk; }
            set { _byqk = value; }
        }

        [DataMember]
        public DateTime ExtraStartDate
        {
            get { return _by_kssj; }
            set { _by_kssj = value; }
        }

        [DataMember]
        public string ExtraMethod
        {
            get { return _byqk_ff; }
            set { _byqk_ff = value; }
        }

        [DataMember]
        public DateTime FollowUpDate
        {
            get { return _sfrq; }
            set { _sfrq = value; }
        }

        [DataMember]
        public string FollowUpReason
        {
            get { return _sfyy; }
            set { _sfyy = value; }
        }

        /// <summary>
        /// FollowUpReason and FollowUpReasonId are stored separately and nothing links them. A
        /// caller that changes one must set the other itself.
        /// </summary>
        [DataMember]
        public string FollowUpReasonId
        {
            get { return _sfyyid; }
            set { _sfyyid = value; }
        }

        [DataMember]
        public string FollowUpPerson
        {
            get { return _sfr; }
            set { _sfr = value; }
        }

        /// <summary>
        /// sfrid is stored independently of FollowUpPerson, so the two can disagree unless the
        /// caller assigns both.
        /// </summary>
        [DataMember]
        public string sfrid
        {
            get { return _sfrid; }
            set { _sfrid = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// State accepts any byte from 0 to 255 without validation.
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
