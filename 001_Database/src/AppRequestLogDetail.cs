/*
 * Carries one record as fourteen serializable properties, each a plain get and set over a private
 * field. It has every field of AppRequestLog except sqdmc, mkid and sqdsm, and adds yzid and yzmc.
 * Strings start as string.Empty, and the date and Byte fields start at DefaultValue's values. No
 * logic, shared state or call order is involved.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// When DataContractSerializer reads an instance, it runs neither the constructor nor the field
    /// initializers. A string member absent from the incoming data is therefore left null rather
    /// than string.Empty, and a missing date is DateTime.MinValue.
    /// </summary>
    [DataContract]
    public class AppRequestLogDetail
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sqdid = string.Empty;
        private string _yzid = string.Empty;
        private string _yzmc = string.Empty;
        private string _bz = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// The unset value of zt is not fixed in this class but comes from DefaultValue, so any
        /// check for an unset zt has to read that same constant.
        /// </summary>
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public AppRequestLogDetail() { }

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
        public string yzid
        {
            get { return _yzid; }
            set { _yzid = value; }
        }
        [DataMember]
        public string yzmc
        {
            get { return _yzmc; }
            set { _yzmc = value; }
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
