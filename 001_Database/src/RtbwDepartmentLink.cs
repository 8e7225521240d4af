/*
 * Holds one link record of four identifier strings, a status byte and a date as DataMember
 * properties. Each property plainly reads and writes its field, so nothing checks that the stored
 * ids refer to real records.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Wire names equal the property names because no DataMember sets Name.
    /// </summary>
    [DataContract]
    public class RtbwDepartmentLink
    {
        /// <summary>
        /// DataContractSerializer skips this constructor and the initializers, leaving absent
        /// strings null.
        /// </summary>
        public RtbwDepartmentLink()
        {
        }
        private string _userId = string.Empty;
        private string _organizationCode = string.Empty;
        private string _unitId = string.Empty;
        private string _departmentId = string.Empty;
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
        [DataMember]
        public string OrganizationCode
        {
            get { return _organizationCode; }
            set { _organizationCode = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        [DataMember]
        public string DepartmentId
        {
            get { return _departmentId; }
            set { _departmentId = value; }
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
