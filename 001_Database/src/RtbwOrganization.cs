/*
 * Holds one organization record as mutable DataMember properties for DataContractSerializer, each
 * backed by one private field. Strings start empty, and the sort order, status and date start from
 * DefaultValue constants. No property validates input or derives one value from another.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Because no member sets Order, members serialize alphabetically, and each property name is
    /// its wire name.
    /// </summary>
    [DataContract]
    public class RtbwOrganization
    {
        /// <summary>
        /// This constructor and the field initializers are skipped on DataContractSerializer
        /// deserialization, so absent strings come back null, not empty.
        /// </summary>
        public RtbwOrganization()
        {
        }
        private string _userId = string.Empty;
        /// <summary>
        /// OrganizationCode and Code are two independent strings, and setting one leaves the other
        /// unchanged.
        /// </summary>
        private string _organizationCode = string.Empty;
        private string _code = string.Empty;
        private string _organizationName = string.Empty;
        /// <summary>
        /// An int sort order is not tied to any other field; the class does not keep values unique,
        /// so two records may share one.
        /// </summary>
        private int _sortOrder = DefaultValue.DefaultValueForInt;
        private string _pinyinCode = string.Empty;
        private string _remark = string.Empty;
        private string _unitId = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// DateTime cannot be null, so an unset date is this DefaultValue constant.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string OrganizationCode
        {
            get { return _organizationCode; }
            set { _organizationCode = value; }
        }
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }
        [DataMember]
        public string OrganizationName
        {
            get { return _organizationName; }
            set { _organizationName = value; }
        }
        [DataMember]
        public int SortOrder
        {
            get { return _sortOrder; }
            set { _sortOrder = value; }
        }
        [DataMember]
        public string PinyinCode
        {
            get { return _pinyinCode; }
            set { _pinyinCode = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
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
