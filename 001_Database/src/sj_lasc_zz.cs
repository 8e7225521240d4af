/*
 * Holds one sj_lasc_zz record as a flat data contract. Going by its property names, its members
 * cover a sending side (transfer unit, person, department, doctor and contact), a receiving unit,
 * and an acceptance block led by the bool IsAccepted. Every field is private, has a default in its
 * initializer and is exposed one-to-one through a DataMember property with no logic. The class
 * enforces no workflow: setting the flag, the acceptance date and the acceptor are separate
 * assignments the caller must make together.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class sj_lasc_zz
    {
        private string _yhid = string.Empty;
        private string _zzid = string.Empty;
        private string _djid = string.Empty;
        private string _grid = string.Empty;
        private string _bqzd = string.Empty;
        private DateTime _zjrq = DefaultValue.DefaultValueForNullDate;
        private string _zjdwid = string.Empty;
        private string _zjdwmc = string.Empty;
        private string _zjr = string.Empty;
        private string _zjrid = string.Empty;
        private string _zjksid = string.Empty;
        private string _zjksmc = string.Empty;
        private string _zjys = string.Empty;
        private string _zjysid = string.Empty;
        private string _zjlxr = string.Empty;
        private string _zjlxrid = string.Empty;
        private string _zjlxdh = string.Empty;
        private string _zrdwid = string.Empty;
        private string _zrdwmc = string.Empty;
        /// <summary>
        /// _js is the only bool here and starts false. The other acceptance fields are neither
        /// filled nor cleared when it changes, so IsAccepted can be true while AcceptDate still
        /// holds the null-date sentinel.
        /// </summary>
        private bool _js = false;
        /// <summary>
        /// _js_status backs js_status, a string kept alongside the IsAccepted flag; nothing keeps
        /// the two consistent.
        /// </summary>
        private string _js_status = string.Empty;
        private DateTime _js_rq = DefaultValue.DefaultValueForNullDate;
        private string _js_ryid = string.Empty;
        private string _js_ys = string.Empty;
        private string _js_ksid = string.Empty;
        private string _js_ksmc = string.Empty;
        private string _js_sm = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// DataContractSerializer bypasses this constructor and the field initializers. A payload
        /// without IsAccepted still arrives as false, but missing strings arrive as null rather
        /// than empty.
        /// </summary>
        public sj_lasc_zz() {}

        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string ReferralId
        {
            get { return _zzid; }
            set { _zzid = value; }
        }

        [DataMember]
        public string RegisterId
        {
            get { return _djid; }
            set { _djid = value; }
        }

        [DataMember]
        public string GroupId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        [DataMember]
        public string TargetField
        {
            get { return _bqzd; }
            set { _bqzd = value; }
        }

        [DataMember]
        public DateTime TransferDate
        {
            get { return _zjrq; }
            set { _zjrq = value; }
        }

        [DataMember]
        public string TransferUnitId
        {
            get { return _zjdwid; }
            set { _zjdwid = value; }
        }

        [DataMember]
        public string TransferUnitName
        {
            get { return _zjdwmc; }
            set { _zjdwmc = value; }
        }

        [DataMember]
        public string TransferrName
        {
            get { return _zjr; }
            set { _zjr = value; }
        }

        [DataMember]
        public string TransferrId
        {
            get { return _zjrid; }
            set { _zjrid = value; }
        }

        /// <summary>
        /// zjksid, js_status, js_ryid and js_ksid keep lower-case property names, and those exact
        /// names are their serialized member names.
        /// </summary>
        [DataMember]
        public string zjksid
        {
            get { return _zjksid; }
            set { _zjksid = value; }
        }

        [DataMember]
        public string TransferDeptName
        {
            get { return _zjksmc; }
            set { _zjksmc = value; }
        }

        [DataMember]
        public string TransferDoctor
        {
            get { return _zjys; }
            set { _zjys = value; }
        }

        [DataMember]
        public string TransferDoctorId
        {
            get { return _zjysid; }
            set { _zjysid = value; }
        }

        [DataMember]
        public string ContactName
        {
            get { return _zjlxr; }
            set { _zjlxr = value; }
        }

        [DataMember]
        public string ContactId
        {
            get { return _zjlxrid; }
            set { _zjlxrid = value; }
        }

        /// <summary>
        /// ContactPhone is a plain string with no format check; any text, including empty or null,
        /// is kept exactly as given.
        /// </summary>
        [DataMember]
        public string ContactPhone
        {
            get { return _zjlxdh; }
            set { _zjlxdh = value; }
        }

        /// <summary>
        /// TargetUnitId and TargetUnitName are set independently of each other and of
        /// TransferUnitId, so the same unit on both sides is not rejected.
        /// </summary>
        [DataMember]
        public string TargetUnitId
        {
            get { return _zrdwid; }
            set { _zrdwid = value; }
        }

        [DataMember]
        public string TargetUnitName
        {
            get { return _zrdwmc; }
            set { _zrdwmc = value; }
        }

        /// <summary>
        /// The flag defaults to false on construction and on deserialization alike, so an unset
        /// record reads as not accepted.
        /// </summary>
        [DataMember]
        public bool IsAccepted
        {
            get { return _js; }
            set { _js = value; }
        }

        [DataMember]
        public string js_status
        {
            get { return _js_status; }
            set { _js_status = value; }
        }

        [DataMember]
        public DateTime AcceptDate
        {
            get { return _js_rq; }
            set { _js_rq = value; }
        }

        [DataMember]
        public string js_ryid
        {
            get { return _js_ryid; }
            set { _js_ryid = value; }
        }

        [DataMember]
        public string AcceptDoctor
        {
            get { return _js_ys; }
            set { _js_ys = value; }
        }

        [DataMember]
        public string js_ksid
        {
            get { return _js_ksid; }
            set { _js_ksid = value; }
        }

        [DataMember]
        public string AcceptDeptName
        {
            get { return _js_ksmc; }
            set { _js_ksmc = value; }
        }

        [DataMember]
        public string AcceptNote
        {
            get { return _js_sm; }
            set { _js_sm = value; }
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
        /// last_modified changes only when a caller assigns it; the other setters leave it alone.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
