/*
 * Holds the values of one record as a plain data carrier for DataContractSerializer: each public
 * property reads and writes one private field with no checks, and every property is a
 * [DataMember]. Besides the leading LogId-to-UserId members, it carries ItemId, Code and
 * ParentCode, descriptive strings, two unit strings with an int StorageUnitRatio, and flags. A new
 * instance has empty strings and false flags, and its int, byte and date fields come from the
 * DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// No [DataMember] sets Name or Order, so each wire name is the exact property name and members
    /// are serialized in alphabetical order; renaming a property changes the contract.
    /// </summary>
    [DataContract]
    public class MaterialItem2
    {
        /// <summary>
        /// DataContractSerializer does not run field initializers, so any member missing from an
        /// incoming payload is null here instead of string.Empty.
        /// </summary>
        private string _LogId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _LogId; }
            set { _LogId = value; }
        }
        private string _OperatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _OperatorId; }
            set { _OperatorId = value; }
        }
        private string _OperatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _OperatorName; }
            set { _OperatorName = value; }
        }
        private DateTime _LogDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _LogDate; }
            set { _LogDate = value; }
        }
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _LogRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _LogRemark; }
            set { _LogRemark = value; }
        }
        private string _UserId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _UserId; }
            set { _UserId = value; }
        }
        private string _ItemId = string.Empty;
        [DataMember]
        public string ItemId
        {
            get { return _ItemId; }
            set { _ItemId = value; }
        }
        private string _Code = string.Empty;
        [DataMember]
        public string Code
        {
            get { return _Code; }
            set { _Code = value; }
        }
        /// <summary>
        /// The parent is referenced only by its code string; nothing here resolves it to another
        /// object.
        /// </summary>
        private string _ParentCode = string.Empty;
        [DataMember]
        public string ParentCode
        {
            get { return _ParentCode; }
            set { _ParentCode = value; }
        }
        private string _Name = string.Empty;
        [DataMember]
        public string Name
        {
            get { return _Name; }
            set { _Name = value; }
        }
        /// <summary>
        /// IsValid and IsDisabled both start false, so a new instance is neither valid nor disabled
        /// until a caller sets them.
        /// </summary>
        private bool _IsValid = false;
        [DataMember]
        public bool IsValid
        {
            get { return _IsValid; }
            set { _IsValid = value; }
        }
        private string _PinyinCode = string.Empty;
        [DataMember]
        public string PinyinCode
        {
            get { return _PinyinCode; }
            set { _PinyinCode = value; }
        }
        private string _Specification = string.Empty;
        [DataMember]
        public string Specification
        {
            get { return _Specification; }
            set { _Specification = value; }
        }
        private string _Model = string.Empty;
        [DataMember]
        public string Model
        {
            get { return _Model; }
            set { _Model = value; }
        }
        /// <summary>
        /// Unit and StorageUnit are independent strings; nothing here keeps them consistent with
        /// each other or with StorageUnitRatio.
        /// </summary>
        private string _Unit = string.Empty;
        [DataMember]
        public string Unit
        {
            get { return _Unit; }
            set { _Unit = value; }
        }
        private string _StorageUnit = string.Empty;
        [DataMember]
        public string StorageUnit
        {
            get { return _StorageUnit; }
            set { _StorageUnit = value; }
        }
        /// <summary>
        /// A 32-bit int that starts at DefaultValue.DefaultValueForInt; no range check is applied,
        /// so zero or negative values are stored as given.
        /// </summary>
        private int _StorageUnitRatio = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StorageUnitRatio
        {
            get { return _StorageUnitRatio; }
            set { _StorageUnitRatio = value; }
        }
        private string _LicenseNumber = string.Empty;
        [DataMember]
        public string LicenseNumber
        {
            get { return _LicenseNumber; }
            set { _LicenseNumber = value; }
        }
        private string _RegistrationNumber = string.Empty;
        [DataMember]
        public string RegistrationNumber
        {
            get { return _RegistrationNumber; }
            set { _RegistrationNumber = value; }
        }
        private string _Remark = string.Empty;
        [DataMember]
        public string Remark
        {
            get { return _Remark; }
            set { _Remark = value; }
        }
        private bool _IsDisabled = false;
        [DataMember]
        public bool IsDisabled
        {
            get { return _IsDisabled; }
            set { _IsDisabled = value; }
        }
        private string _UnitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _UnitId; }
            set { _UnitId = value; }
        }
        /// <summary>
        /// State is a byte, 0 to 255, starting from DefaultValue.DefaultValueForByte; an int above
        /// 255 must be cast and wraps in an unchecked context, e.g. (byte)257 is 1.
        /// </summary>
        private byte _State = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _State; }
            set { _State = value; }
        }
        /// <summary>
        /// DateTime cannot be null, so an unset last_modified holds the null-date constant; test
        /// against DefaultValue.DefaultValueForNullDate to see whether it was set.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
