/*
 * Holds one router record for DataContractSerializer: identifier, code, name and url strings, two
 * flags, a sort order, a status byte and a date. Every property is a plain read and write of its
 * private field. Defaults come from the field initializers, and no value is checked or derived.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Property names are used as-is for wire names, so the lowercase members are serialized in
    /// lowercase.
    /// </summary>
    [DataContract]
    public class dm_xtgl_router
    {
        /// <summary>
        /// DataContractSerializer does not run this constructor or the initializers, so absent
        /// members come back null or false.
        /// </summary>
        public dm_xtgl_router()
        {
        }
        private string _userId = string.Empty;
        private string _routerid = string.Empty;
        private string _routercode = string.Empty;
        private string _routername = string.Empty;
        private string _routerurl = string.Empty;
        /// <summary>
        /// Both flags start false and are independent; setting one never changes the other.
        /// </summary>
        private bool _redirect = false;
        private bool _inUse = false;
        private int _sortOrder = DefaultValue.DefaultValueForInt;
        private string _unitId = string.Empty;
        private string _remark = string.Empty;
        /// <summary>
        /// Status is a byte, limited to 0 through 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        /// <summary>
        /// The lowercase spelling is the serialized name, so renaming this property breaks payloads
        /// that use routerid.
        /// </summary>
        [DataMember]
        public string routerid
        {
            get { return _routerid; }
            set { _routerid = value; }
        }
        [DataMember]
        public string routercode
        {
            get { return _routercode; }
            set { _routercode = value; }
        }
        [DataMember]
        public string routername
        {
            get { return _routername; }
            set { _routername = value; }
        }
        [DataMember]
        public string routerurl
        {
            get { return _routerurl; }
            set { _routerurl = value; }
        }
        [DataMember]
        public bool redirect
        {
            get { return _redirect; }
            set { _redirect = value; }
        }
        [DataMember]
        public bool InUse
        {
            get { return _inUse; }
            set { _inUse = value; }
        }
        /// <summary>
        /// An int sort order with no uniqueness kept by this class.
        /// </summary>
        [DataMember]
        public int SortOrder
        {
            get { return _sortOrder; }
            set { _sortOrder = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    } //end class

}
