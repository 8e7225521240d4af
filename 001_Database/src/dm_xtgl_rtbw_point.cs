/*
 * Holds one point record of strings plus a status byte and a date as DataMember properties for
 * DataContractSerializer. The getters and setters pass values straight through, so the class
 * neither parses nor validates the shape and coordinate text it stores.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Wire names are the property names as written, including the lowercase ones.
    /// </summary>
    [DataContract]
    public class dm_xtgl_rtbw_point
    {
        /// <summary>
        /// DataContractSerializer skips this constructor and the initializers, so absent strings
        /// deserialize as null.
        /// </summary>
        public dm_xtgl_rtbw_point()
        {
        }
        private string _userId = string.Empty;
        private string _parentId = string.Empty;
        private string _imgType = string.Empty;
        private string _sectionCode = string.Empty;
        private string _shape = string.Empty;
        /// <summary>
        /// The coordinates are kept as one string with no parsing, so their format is whatever the
        /// writer stored.
        /// </summary>
        private string _coords = string.Empty;
        private string _unitId = string.Empty;
        /// <summary>
        /// Status is a byte, limited to 0 through 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// An unset date holds this DefaultValue constant, since DateTime cannot be null.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        [DataMember]
        public string ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
        }
        [DataMember]
        public string imgType
        {
            get { return _imgType; }
            set { _imgType = value; }
        }
        [DataMember]
        public string SectionCode
        {
            get { return _sectionCode; }
            set { _sectionCode = value; }
        }
        [DataMember]
        public string shape
        {
            get { return _shape; }
            set { _shape = value; }
        }
        [DataMember]
        public string coords
        {
            get { return _coords; }
            set { _coords = value; }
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
