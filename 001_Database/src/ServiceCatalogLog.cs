/*
 * Carries one record as thirty-two serializable properties, each a plain get and set over a
 * private field with no validation. Strings start as string.Empty, the six bool fields start
 * false, and the int, Byte, decimal and date fields take their start values from the DefaultValue
 * class. No property checks any other, so any combination of values can be stored. No state is
 * shared and no call order is required.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Members without an Order are serialized in ordinal name order, so bzje is written before
    /// bzje_dw and hc before hc_fwdm. A new DataMember therefore lands according to its name, not
    /// according to where it is declared.
    /// </summary>
    [DataContract]
    public class ServiceCatalogLog
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _dqid = string.Empty;
        private int _nf = DefaultValue.DefaultValueForInt;
        private string _dm = string.Empty;
        private string _dm_f = string.Empty;
        private string _mkid = string.Empty;
        private string _fwdm = string.Empty;
        private string _mc = string.Empty;
        /// <summary>
        /// qsz, zzz and cs are Bytes, each limited to 0 to 255, and nothing here keeps one below
        /// another. An int such as 260 cast to Byte unchecked is stored as 4.
        /// </summary>
        private Byte _qsz = DefaultValue.DefaultValueForByte;
        private Byte _zzz = DefaultValue.DefaultValueForByte;
        private string _dw = string.Empty;
        private Byte _cs = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// bzje is a decimal, so a value such as 0.1 is held exactly, with no binary rounding. The
        /// class applies no scale or rounding, and bzje_dw is a separate string that is never
        /// checked against it.
        /// </summary>
        private decimal _bzje = DefaultValue.DefaultValueForDecimal;
        private string _bzje_dw = string.Empty;
        private string _fwjgjb = string.Empty;
        private string _fwjgjbmc = string.Empty;
        /// <summary>
        /// The six bool fields start false, and DataContractSerializer also leaves a bool member
        /// false when it is missing from incoming data, so a missing flag looks the same as an
        /// explicit false.
        /// </summary>
        private bool _hc = false;
        /// <summary>
        /// hc_fwdm is kept apart from hc: setting hc to true does not require it, and setting it
        /// does not change hc.
        /// </summary>
        private string _hc_fwdm = string.Empty;
        private bool _sd = false;
        private bool _ty = false;
        private bool _fzjc = false;
        private bool _ybb = false;
        private bool _jkfw = false;
        private string _bz = string.Empty;
        private Byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The serializer builds instances without running field initializers, so a deserialized
        /// record that lacks last_modified holds DateTime.MinValue, not the DefaultValue start
        /// value used here.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public ServiceCatalogLog() { }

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
        public string dqid
        {
            get { return _dqid; }
            set { _dqid = value; }
        }
        [DataMember]
        public int nf
        {
            get { return _nf; }
            set { _nf = value; }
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
        public string mkid
        {
            get { return _mkid; }
            set { _mkid = value; }
        }
        [DataMember]
        public string fwdm
        {
            get { return _fwdm; }
            set { _fwdm = value; }
        }
        [DataMember]
        public string mc
        {
            get { return _mc; }
            set { _mc = value; }
        }
        [DataMember]
        public Byte qsz
        {
            get { return _qsz; }
            set { _qsz = value; }
        }
        [DataMember]
        public Byte zzz
        {
            get { return _zzz; }
            set { _zzz = value; }
        }
        [DataMember]
        public string dw
        {
            get { return _dw; }
            set { _dw = value; }
        }
        [DataMember]
        public Byte cs
        {
            get { return _cs; }
            set { _cs = value; }
        }
        [DataMember]
        public decimal bzje
        {
            get { return _bzje; }
            set { _bzje = value; }
        }
        [DataMember]
        public string bzje_dw
        {
            get { return _bzje_dw; }
            set { _bzje_dw = value; }
        }
        [DataMember]
        public string fwjgjb
        {
            get { return _fwjgjb; }
            set { _fwjgjb = value; }
        }
        [DataMember]
        public string fwjgjbmc
        {
            get { return _fwjgjbmc; }
            set { _fwjgjbmc = value; }
        }
        [DataMember]
        public bool hc
        {
            get { return _hc; }
            set { _hc = value; }
        }
        [DataMember]
        public string hc_fwdm
        {
            get { return _hc_fwdm; }
            set { _hc_fwdm = value; }
        }
        [DataMember]
        public bool sd
        {
            get { return _sd; }
            set { _sd = value; }
        }
        [DataMember]
        public bool ty
        {
            get { return _ty; }
            set { _ty = value; }
        }
        [DataMember]
        public bool fzjc
        {
            get { return _fzjc; }
            set { _fzjc = value; }
        }
        [DataMember]
        public bool ybb
        {
            get { return _ybb; }
            set { _ybb = value; }
        }
        [DataMember]
        public bool jkfw
        {
            get { return _jkfw; }
            set { _jkfw = value; }
        }
        [DataMember]
        public string bz
        {
            get { return _bz; }
            set { _bz = value; }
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
