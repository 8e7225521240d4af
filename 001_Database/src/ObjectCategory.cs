/*
 * Holds one category record as a flat, mutable data contract that DataContractSerializer can write
 * and read. Each property is a [DataMember] that only reads or writes a private field, so values
 * pass through unchanged in both directions. The constructor does nothing, so new instances get
 * their starting values from the field initializers. Deserialization skips constructors and
 * initializers, so a member absent from incoming data keeps its CLR default instead, such as null
 * for a string.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public partial class ObjectCategory
    {
        public ObjectCategory()
        {
        }
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        private string _categoryId = string.Empty;
        [DataMember]
        public string CategoryId
        {
            get { return _categoryId; }
            set { _categoryId = value; }
        }
        private string _categoryCode = string.Empty;
        [DataMember]
        public string CategoryCode
        {
            get { return _categoryCode; }
            set { _categoryCode = value; }
        }
        private string _categoryName = string.Empty;
        [DataMember]
        public string CategoryName
        {
            get { return _categoryName; }
            set { _categoryName = value; }
        }
        /// <summary>
        /// Defaults to false, so a category built in code is not in use until a caller sets it.
        /// </summary>
        private bool _inUse = false;
        [DataMember]
        public bool InUse
        {
            get { return _inUse; }
            set { _inUse = value; }
        }
        private string _moduleId = string.Empty;
        [DataMember]
        public string ModuleId
        {
            get { return _moduleId; }
            set { _moduleId = value; }
        }
        /// <summary>
        /// Starts from the shared DefaultValue byte constant rather than 0. An object read by
        /// DataContractSerializer skips this initializer, so a Status absent from the payload
        /// arrives as 0.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
