/*
 * Carries one record as eighteen serializable properties, each a plain get and set over a private
 * field, and starts with the same seven fields as AppRequestLog. Strings start as string.Empty,
 * and the Byte and date fields start from DefaultValue. There is no logic, no shared state and no
 * required call order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The attribute sets no Name, so the class name is the data contract name. Renaming the class
    /// changes the serialized root element and no longer matches data written under the old name.
    /// </summary>
    [DataContract]
    public class rz_dm_xtgl_his_link
    {
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _dyb = string.Empty;
        /// <summary>
        /// In ordinal order the link_ members are written as link_code, link_id, link_mc,
        /// link_other, link_type. All of them come after last_modified, because i sorts after a.
        /// </summary>
        private string _dybid = string.Empty;
        /// <summary>
        /// Every link_ field starts as string.Empty, so an unset link on a new instance reads as an
        /// empty string, while a deserialized instance that lacks the member reads as null.
        /// </summary>
        private string _link_id = string.Empty;
        private string _link_mc = string.Empty;
        private string _link_type = string.Empty;
        private string _link_code = string.Empty;
        private string _link_other = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// zt is a Byte that starts at DefaultValue.DefaultValueForByte and holds only 0 to 255, so
        /// an unchecked cast of an int such as 511 stores 255.
        /// </summary>
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public rz_dm_xtgl_his_link() { }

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
        public string sjid
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        public string dyb
        {
            get { return _dyb; }
            set { _dyb = value; }
        }
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }
        [DataMember]
        public string link_id
        {
            get { return _link_id; }
            set { _link_id = value; }
        }
        [DataMember]
        public string link_mc
        {
            get { return _link_mc; }
            set { _link_mc = value; }
        }
        [DataMember]
        public string link_type
        {
            get { return _link_type; }
            set { _link_type = value; }
        }
        [DataMember]
        public string link_code
        {
            get { return _link_code; }
            set { _link_code = value; }
        }
        [DataMember]
        public string link_other
        {
            get { return _link_other; }
            set { _link_other = value; }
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
