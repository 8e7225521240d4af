/*
 * Carries one group log entry as a data contract, with private fields and initializers behind
 * [DataMember] properties, no methods and no links between members. It repeats the
 * RecordId-to-UserId header and the UnitId, State and last_modified tail of the other log classes
 * in this namespace under the same wire names, but it is a separate type with no shared base.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class rz_sj_lasc_group
    {
        private string _rzid = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        private string _czyid = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        private string _czyxm = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _rq; }
            set { _rq = value; }
        }
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _rzbz = string.Empty;
        [DataMember]
        public string RecordRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        private string _yhid = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// groupid, groupname and groupType begin with lowercase letters, so under the serializer's
        /// ordinal name sorting they follow every capitalized member. The tail of the XML is
        /// groupType, groupid, groupname, last_modified, status, because 'T' sorts below 'i'.
        /// </summary>
        private string _groupid = string.Empty;
        [DataMember]
        public string groupid
        {
            get { return _groupid; }
            set { _groupid = value; }
        }
        private string _groupname = string.Empty;
        [DataMember]
        public string groupname
        {
            get { return _groupname; }
            set { _groupname = value; }
        }
        private string _groupType = string.Empty;
        [DataMember]
        public string groupType
        {
            get { return _groupType; }
            set { _groupType = value; }
        }
        /// <summary>
        /// Year is an int with no range check, so any value, including zero or a negative number,
        /// is stored as given. It starts from DefaultValue.DefaultValueForInt on a new object, but
        /// is 0 after deserialization if the element is absent.
        /// </summary>
        private int _nf = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Year
        {
            get { return _nf; }
            set { _nf = value; }
        }
        private string _dwid = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        private byte _zt = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
