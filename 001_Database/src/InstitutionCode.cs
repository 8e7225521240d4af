/*
 * Holds one institution code record: identifying strings, a district code and name, four byte
 * flags, two level strings, a status byte, and three audit groups of date, user id and user name
 * for creation, update and deletion. Every property is a data member that simply reads or writes
 * its field. Nothing keeps the audit groups consistent or fills their dates automatically. The
 * class is a data contract under its own name, so the property names are the serialized member
 * names.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name is set, so the contract name is InstitutionCode. No member gives an Order, so under
    /// the default rules members are written in alphabetical order of their names.
    /// </summary>
    [DataContract]
    public class InstitutionCode
    {
        /// <summary>
        /// jgysid and s_dwid are kept as strings and are serialized under exactly these names.
        /// </summary>
        private string _jgysid = string.Empty;
        private string _s_dwid = string.Empty;
        private string _unitName = string.Empty;
        private string _systemCode = string.Empty;
        private string _systemCodeCategory = string.Empty;
        private string _institutionName = string.Empty;
        private string _districtCode = string.Empty;
        private string _districtName = string.Empty;
        /// <summary>
        /// The four flags are bytes, not booleans, so any value from 0 to 255 can be stored, and
        /// this class gives no meaning to particular values.
        /// </summary>
        private byte _adminManagedFlag = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _externalManagedFlag = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _issuingBodyFlag = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _registrationFlag = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// AdminLevel is a string here, while AdminRegion2 and RegionUnitSetting hold a member of
        /// the same name as a byte. Values moved between these classes need an explicit conversion.
        /// </summary>
        private string _adminLevel = string.Empty;
        private string _institutionLevel = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The DataContract serializer does not run field initializers. A deserialized record that
        /// lacks any of these dates therefore gets DateTime.MinValue rather than the initializer
        /// value.
        /// </summary>
        private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _createdByUserId = string.Empty;
        private string _createdByUserName = string.Empty;
        private DateTime _updatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _updatedByUserId = string.Empty;
        private string _updatedByUserName = string.Empty;
        private DateTime _deletedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _deletedByUserId = string.Empty;
        private string _deletedByUserName = string.Empty;

        #region 构造函数
        /// <summary>
        /// The empty constructor is used when callers create a record; deserialization bypasses it.
        /// </summary>
        public InstitutionCode()
        { }
        #endregion
        #region Public Properties
        [DataMember]
        public string jgysid
        {
            get { return _jgysid; }
            set { _jgysid = value; }
        }
        [DataMember]
        public string s_dwid
        {
            get { return _s_dwid; }
            set { _s_dwid = value; }
        }
        [DataMember]
        public string UnitName
        {
            get { return _unitName; }
            set { _unitName = value; }
        }
        [DataMember]
        public string SystemCode
        {
            get { return _systemCode; }
            set { _systemCode = value; }
        }
        [DataMember]
        public string SystemCodeCategory
        {
            get { return _systemCodeCategory; }
            set { _systemCodeCategory = value; }
        }
        [DataMember]
        public string InstitutionName
        {
            get { return _institutionName; }
            set { _institutionName = value; }
        }
        [DataMember]
        public string DistrictCode
        {
            get { return _districtCode; }
            set { _districtCode = value; }
        }
        [DataMember]
        public string DistrictName
        {
            get { return _districtName; }
            set { _districtName = value; }
        }
        [DataMember]
        public byte AdminManagedFlag
        {
            get { return _adminManagedFlag; }
            set { _adminManagedFlag = value; }
        }
        [DataMember]
        public byte ExternalManagedFlag
        {
            get { return _externalManagedFlag; }
            set { _externalManagedFlag = value; }
        }
        [DataMember]
        public byte IssuingBodyFlag
        {
            get { return _issuingBodyFlag; }
            set { _issuingBodyFlag = value; }
        }
        [DataMember]
        public byte RegistrationFlag
        {
            get { return _registrationFlag; }
            set { _registrationFlag = value; }
        }
        [DataMember]
        public string AdminLevel
        {
            get { return _adminLevel; }
            set { _adminLevel = value; }
        }
        [DataMember]
        public string InstitutionLevel
        {
            get { return _institutionLevel; }
            set { _institutionLevel = value; }
        }
        /// <summary>
        /// Status is independent of the deletion fields: setting DeletedDate does not change
        /// Status, and setting Status does not change DeletedDate.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember]
        public string CreatedByUserId
        {
            get { return _createdByUserId; }
            set { _createdByUserId = value; }
        }
        [DataMember]
        public string CreatedByUserName
        {
            get { return _createdByUserName; }
            set { _createdByUserName = value; }
        }
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        [DataMember]
        public string UpdatedByUserId
        {
            get { return _updatedByUserId; }
            set { _updatedByUserId = value; }
        }
        [DataMember]
        public string UpdatedByUserName
        {
            get { return _updatedByUserName; }
            set { _updatedByUserName = value; }
        }
        [DataMember]
        public DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }
        [DataMember]
        public string DeletedByUserId
        {
            get { return _deletedByUserId; }
            set { _deletedByUserId = value; }
        }
        [DataMember]
        public string DeletedByUserName
        {
            get { return _deletedByUserName; }
            set { _deletedByUserName = value; }
        }
        #endregion
    }
}
