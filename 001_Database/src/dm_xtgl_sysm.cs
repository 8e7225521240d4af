/*
 * Holds one record pairing a parent id, sort order, file type and url with creation and
 * modification data, all as DataMember properties. Each property plainly reads and writes one
 * field, so nothing fills in dates or the creator by itself and nothing checks the url.
 */
using System;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Name or Order on members, property names are the wire names and members serialize
    /// alphabetically.
    /// </summary>
    [DataContract]
    public class dm_xtgl_sysm
    {
        /// <summary>
        /// This constructor and the field initializers do not run on DataContractSerializer
        /// deserialization, so absent strings come back null.
        /// </summary>
        public dm_xtgl_sysm()
        {
        }
        private string _userId = string.Empty;
        private string _parentId = string.Empty;
        private int _sortOrder = DefaultValue.DefaultValueForInt;
        private string _filetype = string.Empty;
        /// <summary>
        /// HttpUrl is stored as plain text; no property parses or checks it.
        /// </summary>
        private string _httpUrl = string.Empty;
        /// <summary>
        /// CreatedDate and last_modified are separate fields. Neither setter touches the other, so
        /// the caller must set each.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _creator = string.Empty;
        private string _unitId = string.Empty;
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
        public string ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
        }
        [DataMember]
        public int SortOrder
        {
            get { return _sortOrder; }
            set { _sortOrder = value; }
        }
        [DataMember]
        public string filetype
        {
            get { return _filetype; }
            set { _filetype = value; }
        }
        [DataMember]
        public string HttpUrl
        {
            get { return _httpUrl; }
            set { _httpUrl = value; }
        }
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        [DataMember]
        public string Creator
        {
            get { return _creator; }
            set { _creator = value; }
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
