/*
 * Holds one file entry for a course chapter, keyed by FileId and linked to its chapter and course
 * only through the ChapterId and CourseId strings. SortOrder is an int position, and the remaining
 * members are plain pass-through values.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// The contract has no Name, so its wire name is the class name itself. Renaming the class
    /// changes the format, unlike the other contracts, whose names are fixed in their attributes.
    /// </summary>
    [DataContractAttribute(Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class sj_yfxx_kczj_files
    {
        #region Constructure
        public sj_yfxx_kczj_files() { }
        #endregion

        #region Public Properties

        [DataMember(Name = "yhid")]
        public string UserId { get { return _yhid; } set { _yhid = value; } }
        [DataMember(Name = "sjid")]
        public string FileId { get { return _sjid; } set { _sjid = value; } }
        [DataMember(Name = "zjid")]
        public string ChapterId { get { return _zjid; } set { _zjid = value; } }
        [DataMember(Name = "kcid")]
        public string CourseId { get { return _kcid; } set { _kcid = value; } }
        [DataMember(Name = "xh")]
        public int SortOrder { get { return _xh; } set { _xh = value; } }
        /// <summary>
        /// files_type and files_url are free strings with no format or value checks. As Name-less
        /// members they go on the wire under these exact property names, so renaming them breaks
        /// peers.
        /// </summary>
        [DataMember]
        public string files_type { get { return _files_type; } set { _files_type = value; } }
        [DataMember]
        public string files_url { get { return _files_url; } set { _files_url = value; } }
        [DataMember(Name = "dwid")]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }
        [DataMember(Name = "zt")]
        public byte Status { get { return _zt; } set { _zt = value; } }
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
        #endregion

        #region Private Properties
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _zjid = string.Empty;
        private string _kcid = string.Empty;
        private int _xh = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _files_type = string.Empty;
        private string _files_url = string.Empty;
        private string _dwid = string.Empty;
        /// <summary>
        /// Status and last_modified start from the shared eroStandComm defaults only when the
        /// constructor runs; a serializer-created object missing them holds 0 and DateTime.MinValue
        /// instead.
        /// </summary>
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion
    }
}
