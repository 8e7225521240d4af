/*
 * Represents one knowledge category with id, lbid_f, code and name strings, two booleans, a status
 * byte and two dates. All of them are data members that copy values in and out without checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class KnowledgeCategory
    {
        private string _categoryId = string.Empty;
        private string _lbid_f = string.Empty;
        private string _categoryCode = string.Empty;
        private string _categoryName = string.Empty;
        /// <summary>
        /// IsEnabled and IsInUse are independent switches that both start false. Setting one does
        /// not touch the other or Status.
        /// </summary>
        private bool _isEnabled = false;
        private bool _isInUse = false;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Version and last_modified are separate dates that both start at the shared null-date
        /// default, and neither setter updates the other.
        /// </summary>
        private DateTime _version = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        #region 构造函数
        public KnowledgeCategory()
        { }
        #endregion
        #region Public Properties
        [DataMember]
        public string CategoryId
        {
            get { return _categoryId; }
            set { _categoryId = value; }
        }
        /// <summary>
        /// lbid_f keeps its lowercase name in serialized data, because the member name comes from
        /// the property.
        /// </summary>
        [DataMember]
        public string lbid_f
        {
            get { return _lbid_f; }
            set { _lbid_f = value; }
        }
        [DataMember]
        public string CategoryCode
        {
            get { return _categoryCode; }
            set { _categoryCode = value; }
        }
        [DataMember]
        public string CategoryName
        {
            get { return _categoryName; }
            set { _categoryName = value; }
        }
        [DataMember]
        public bool IsEnabled
        {
            get { return _isEnabled; }
            set { _isEnabled = value; }
        }
        [DataMember]
        public bool IsInUse
        {
            get { return _isInUse; }
            set { _isInUse = value; }
        }
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        [DataMember]
        public DateTime Version
        {
            get { return _version; }
            set { _version = value; }
        }
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
}
