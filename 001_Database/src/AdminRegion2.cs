/*
 * Holds one administrative region record as a plain property bag. Each public property reads and
 * writes its own private field with no validation, conversion or cross-field check, so callers can
 * set any mix of values, including null strings. The class carries a data contract named
 * AdminRegion, and only properties marked as data members take part in contract serialization.
 * Nothing here links ParentRegionId or SupervisingRegionId to other instances, so any tree of
 * regions is built by the code that fills these objects.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The Name setting makes the serialized contract name AdminRegion rather than AdminRegion2.
    /// Data written or read under that name still matches this class, and renaming the class leaves
    /// the wire name unchanged, while changing Name does not.
    /// </summary>
    [DataContract(Name = "AdminRegion")]
    public class AdminRegion2
    {
        /// <summary>
        /// Field initializers give a fresh object non-null strings and the shared eroStandComm
        /// defaults. A DataContractSerializer run does not call the constructor or these
        /// initializers, so members missing from incoming data keep CLR defaults such as null or
        /// zero instead.
        /// </summary>
        private Int32 _superiorId = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _regionId = string.Empty;
        private string _parentRegionId = string.Empty;
        private string _regionName = string.Empty;
        private byte _adminLevel = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _adminLevelName = string.Empty;
        private string _managingUnitName = string.Empty;
        private string _gldwid = string.Empty;
        private string _managerName = string.Empty;
        private string _managerCode = string.Empty;
        private string _supervisingRegionId = string.Empty;
        private string _supervisingRegionName = string.Empty;
        private byte _supervisingAdminLevel = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _category = string.Empty;
        private string _reportType = string.Empty;
        private string _reporterIdCardNo = string.Empty;

        #region 构造函数
        /// <summary>
        /// The parameterless constructor lets callers create an empty instance and then fill it
        /// through the setters.
        /// </summary>
        public AdminRegion2()
        { }
        #endregion
        #region Public Properties
        [DataMember]
        public int SuperiorId
        {
            get { return _superiorId; }
            set { _superiorId = value; }
        }
        [DataMember]
        public string RegionId
        {
            get { return _regionId; }
            set { _regionId = value; }
        }
        [DataMember]
        public string ParentRegionId
        {
            get { return _parentRegionId; }
            set { _parentRegionId = value; }
        }
        [DataMember]
        public string RegionName
        {
            get { return _regionName; }
            set { _regionName = value; }
        }
        [DataMember]
        public byte AdminLevel
        {
            get { return _adminLevel; }
            set { _adminLevel = value; }
        }
        [DataMember]
        public string AdminLevelName
        {
            get { return _adminLevelName; }
            set { _adminLevelName = value; }
        }
        [DataMember]
        public string ManagingUnitName
        {
            get { return _managingUnitName; }
            set { _managingUnitName = value; }
        }
        /// <summary>
        /// Each data member name is taken from its property, so gldwid, last_modified and the other
        /// names appear in serialized data exactly as written, and renaming one changes the
        /// contract.
        /// </summary>
        [DataMember]
        public string gldwid
        {
            get { return _gldwid; }
            set { _gldwid = value; }
        }
        [DataMember]
        public string ManagerName
        {
            get { return _managerName; }
            set { _managerName = value; }
        }
        [DataMember]
        public string ManagerCode
        {
            get { return _managerCode; }
            set { _managerCode = value; }
        }
        [DataMember]
        public string SupervisingRegionId
        {
            get { return _supervisingRegionId; }
            set { _supervisingRegionId = value; }
        }
        [DataMember]
        public string SupervisingRegionName
        {
            get { return _supervisingRegionName; }
            set { _supervisingRegionName = value; }
        }
        [DataMember]
        public byte SupervisingAdminLevel
        {
            get { return _supervisingAdminLevel; }
            set { _supervisingAdminLevel = value; }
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
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }
        [DataMember]
        public string ReportType
        {
            get { return _reportType; }
            set { _reportType = value; }
        }
        [DataMember]
        public string ReporterIdCardNo
        {
            get { return _reporterIdCardNo; }
            set { _reporterIdCardNo = value; }
        }
        #endregion
    }
}
