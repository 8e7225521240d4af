/*
 * Carries one record as fifteen serializable properties, each a plain get and set over a private
 * field. Strings start as string.Empty, leaf starts false, and the two Byte fields and the two
 * dates start from DefaultValue. There is no logic, shared state or required call order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Unlike AppRequestLog and CodeDictionaryLog, this class has no dwid member, so incoming data
    /// carrying dwid fills nothing here. DataContractSerializer skips unknown elements, and because
    /// this type does not implement IExtensionDataObject, they are not kept for a round trip.
    /// </summary>
    [DataContract]
    public class CodeTreeLog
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
        /// leaf starts false, which is also what the serializer leaves when the member is absent,
        /// so an absent value reads as false.
        /// </summary>
        private bool _leaf = false;
        private string _mc = string.Empty;
        private string _zysx = string.Empty;
        private Byte _zt = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Here xh is a Byte rather than an int as in CodeDictionaryLog, so it holds only 0 to 255,
        /// and an unchecked cast of 256 stores 0.
        /// </summary>
        private Byte _xh = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public CodeTreeLog() { }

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
        public bool leaf
        {
            get { return _leaf; }
            set { _leaf = value; }
        }
        [DataMember]
        public string mc
        {
            get { return _mc; }
            set { _mc = value; }
        }
        [DataMember]
        public string zysx
        {
            get { return _zysx; }
            set { _zysx = value; }
        }
        [DataMember]
        public Byte zt
        {
            get { return _zt; }
            set { _zt = value; }
        }
        [DataMember]
        public Byte xh
        {
            get { return _xh; }
            set { _xh = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
