/*
 * Carries one record as fifteen serializable properties, each a plain get and set over a private
 * field with no checks or side effects. Strings start as string.Empty, and the date and Byte
 * fields take their start values from the DefaultValue class, so a newly constructed instance
 * holds no null strings. Nothing is shared between instances, and no call order is needed: callers
 * fill and read the properties in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No DataMember sets a Name or Order, so each wire name equals the property name and
    /// DataContractSerializer writes the members in ordinal name order. Here bz is written first
    /// and zt last, and renaming a property changes the serialized form.
    /// </summary>
    [DataContract]
    public class AppRequestLog
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot be null, so the field starts at the value
        /// DefaultValue supplies rather than at null.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sqdid = string.Empty;
        private string _sqdmc = string.Empty;
        private string _mkid = string.Empty;
        private string _sqdsm = string.Empty;
        private string _bz = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// A Byte holds only 0 to 255, so an int such as 300 cast to Byte in an unchecked context
        /// is stored as 44.
        /// </summary>
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public AppRequestLog() { }

        [DataMember]
        public string rzid
        {
            get { return _rzid; }
            set { _rzid = value; }
        }
        [DataMember]
        public string czyid
        {
            get { return _czyid; }
            set { _czyid = value; }
        }
        [DataMember]
        public string czyxm
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }
        [DataMember]
        public DateTime rq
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
        public string rzbz
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }
        [DataMember]
        public string yhid
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string sqdid
        {
            get { return _sqdid; }
            set { _sqdid = value; }
        }
        [DataMember]
        public string sqdmc
        {
            get { return _sqdmc; }
            set { _sqdmc = value; }
        }
        [DataMember]
        public string mkid
        {
            get { return _mkid; }
            set { _mkid = value; }
        }
        [DataMember]
        public string sqdsm
        {
            get { return _sqdsm; }
            set { _sqdsm = value; }
        }
        [DataMember]
        public string bz
        {
            get { return _bz; }
            set { _bz = value; }
        }
        [DataMember]
        public string dwid
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember]
        public Byte zt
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
