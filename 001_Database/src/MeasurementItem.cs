/*
 * Holds one data-contract record for a measured item under a registration. It carries user,
 * measurement, registration, group and item identifiers, an item name, and double value, upper,
 * lower and measured fields. It also has a boolean match flag, a label, a status byte and audit
 * fields. Each field backs a [DataMember] property with a plain getter and setter, and
 * serialization reads and writes those properties. IsMatch is stored rather than derived from
 * Value, Upper or Lower, so changing any of those leaves the flag as it was.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Members without an explicit Order are serialized in alphabetical order of their names.
    /// Renaming a property changes both its element name and its position.
    /// </summary>
    [DataContract]
    public class MeasurementItem
    {
        private string _userId = string.Empty;
        private string _measurementId = string.Empty;
        private string _registrationId = string.Empty;
        private string _group = string.Empty;
        private string _itemId = string.Empty;
        private string _itemName = string.Empty;
        /// <summary>
        /// Value, Upper, Lower and Measured are independent doubles. No setter checks that Lower is
        /// at most Upper or that Value falls between them.
        /// </summary>
        private double _value = DefaultValue.DefaultValueForDouble;
        private double _upper = DefaultValue.DefaultValueForDouble;
        private double _lower = DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// Starts false. A deserialized instance also gets false when the member is absent, because
        /// bool defaults to false.
        /// </summary>
        private bool _isMatch = false;
        private string _label = string.Empty;
        private double _measured = DefaultValue.DefaultValueForDouble;
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        private DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        
        /// <summary>
        /// DataContractSerializer never calls this constructor, so the field initializers above
        /// apply only to instances created in code.
        /// </summary>
        public MeasurementItem()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public string MeasurementId
        {
            get { return _measurementId; }
            set { _measurementId = value; }
        }

        [DataMember]
        public string RegistrationId
        {
            get { return _registrationId; }
            set { _registrationId = value; }
        }

        [DataMember]
        public string Group
        {
            get { return _group; }
            set { _group = value; }
        }

        [DataMember]
        public string ItemId
        {
            get { return _itemId; }
            set { _itemId = value; }
        }

        [DataMember]
        public string ItemName
        {
            get { return _itemName; }
            set { _itemName = value; }
        }

        [DataMember]
        public double Value
        {
            get { return _value; }
            set { _value = value; }
        }

        [DataMember]
        public double Upper
        {
            get { return _upper; }
            set { _upper = value; }
        }

        [DataMember]
        public double Lower
        {
            get { return _lower; }
            set { _lower = value; }
        }

        [DataMember]
        public bool IsMatch
        {
            get { return _isMatch; }
            set { _isMatch = value; }
        }

        [DataMember]
        public string Label
        {
            get { return _label; }
            set { _label = value; }
        }

        [DataMember]
        public double Measured
        {
            get { return _measured; }
            set { _measured = value; }
        }

        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        [DataMember]
        public DateTime VersionNo
        {
            get { return _versionNo; }
            set { _versionNo = value; }
        }

        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

        [DataMember]
        public string CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }

        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }

    }

}
