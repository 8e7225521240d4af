/*
 * Carries one record as twenty serializable properties, each a plain get and set over a private
 * field. Strings start as string.Empty, the three bool fields start false, and the int, Byte and
 * date fields take their start values from the DefaultValue class. The class has no methods beyond
 * its accessors, holds no shared state and needs no call order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Order given, members are written in ordinal order of their names. For example, dm is
    /// written before dm_f, because a name comes before any longer name that begins with it, and
    /// dm_f is written before dwid, because m sorts before w.
    /// </summary>
    [DataContract]
    public class CodeDictionaryLog
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _dm = string.Empty;
        private string _dm_f = string.Empty;
        /// <summary>
        /// A bool field gets false both from this initializer and when DataContractSerializer
        /// builds an instance without the member. For yz, mrz and ty, a missing value and an
        /// explicit false therefore cannot be told apart.
        /// </summary>
        private bool _yz = false;
        private string _lb = string.Empty;
        private string _mc = string.Empty;
        private string _pysx = string.Empty;
        /// <summary>
        /// xh is an int that starts at DefaultValue.DefaultValueForInt and has the full 32-bit
        /// range, unlike the Byte field zt.
        /// </summary>
        private int _xh = DefaultValue.DefaultValueForInt;
        private bool _mrz = false;
        private string _bzsm = string.Empty;
        private bool _ty = false;
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public CodeDictionaryLog() { }

        /// <summary>
        /// Each accessor reads or writes its field directly, with no trimming or null check.
        /// Assigning null stores null, and later readers see null instead of string.Empty.
        /// </summary>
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
        public string dm
        {
            get { return _dm; }
            set { _dm = value; }
        }
        [DataMember]
        public string dm_f
        {
            get { return _dm_f; }
            set { _dm_f = value; }
        }
        [DataMember]
        public bool yz
        {
            get { return _yz; }
            set { _yz = value; }
        }
        [DataMember]
        public string lb
        {
            get { return _lb; }
            set { _lb = value; }
        }
        [DataMember]
        public string mc
        {
            get { return _mc; }
            set { _mc = value; }
        }
        [DataMember]
        public string pysx
        {
            get { return _pysx; }
            set { _pysx = value; }
        }
        [DataMember]
        public int xh
        {
            get { return _xh; }
            set { _xh = value; }
        }
        [DataMember]
        public bool mrz
        {
            get { return _mrz; }
            set { _mrz = value; }
        }
        [DataMember]
        public string bzsm
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }
        [DataMember]
        public bool ty
        {
            get { return _ty; }
            set { _ty = value; }
        }
        [DataMember]
        public Byte zt
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public string dwid
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
