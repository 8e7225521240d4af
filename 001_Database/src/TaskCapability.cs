/*
 * Holds one task capability record as a serializable data contract. It carries user and parent
 * identifiers, main and sub category names, a decimal level, percentage, score and status bytes,
 * and dates for the version and the last change. Each private field is set at construction and
 * read or written through a [DataMember] property with no validation, so values outside any
 * expected range are stored unchanged.
 */
using System;
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only [DataMember] properties are serialized. On read, DataContractSerializer skips the
    /// constructor and initializers, so missing members stay null, 0 or DateTime.MinValue.
    /// </summary>
    [DataContract]
    public class TaskCapability
    {

        #region 构造方法的定义

        #region public TaskCapability() 类默认构造方法，所有字段均采用默认值
        /// <summary>
        /// 类默认构造方法，所有字段均采用默认值
        /// </summary>
        public TaskCapability()
        { }
        #endregion

        #endregion

        #region 属性块的定义

        #region 私有变量及默认值
        private string _userId = string.Empty;
        private string _parentId = string.Empty;
        private string _mainCategory = string.Empty;
        private string _subCategory = string.Empty;
        /// <summary>
        /// Level is a decimal, so fractional levels such as 2.5 are kept exactly, unlike the byte
        /// Score beside it.
        /// </summary>
        private decimal _level = eroStandComm.DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// Percentage is a byte, so the type allows 0 to 255 and nothing here holds it to 100; a
        /// value such as 150 is kept as is.
        /// </summary>
        private byte _percentage = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _score = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// VersionNumber is typed as DateTime, so any comparison of versions uses DateTime
        /// ordering, where the earlier instant is the smaller value.
        /// </summary>
        private DateTime _versionNumber = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        #endregion

        #region [DataMember] public string UserId
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        #endregion

        #region [DataMember] public string ParentId
        [DataMember]
        public string ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
        }
        #endregion

        #region [DataMember] public string MainCategory
        [DataMember]
        public string MainCategory
        {
            get { return _mainCategory; }
            set { _mainCategory = value; }
        }
        #endregion

        #region [DataMember] public string SubCategory
        [DataMember]
        public string SubCategory
        {
            get { return _subCategory; }
            set { _subCategory = value; }
        }
        #endregion

        #region [DataMember] public decimal Level
        [DataMember]
        public decimal Level
        {
            get { return _level; }
            set { _level = value; }
        }
        #endregion

        #region [DataMember] public byte Percentage
        [DataMember]
        public byte Percentage
        {
            get { return _percentage; }
            set { _percentage = value; }
        }
        #endregion

        #region [DataMember] public byte Score
        [DataMember]
        public byte Score
        {
            get { return _score; }
            set { _score = value; }
        }
        #endregion

        #region [DataMember] public byte Status
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        #endregion

        #region [DataMember] public DateTime VersionNumber
        [DataMember]
        public DateTime VersionNumber
        {
            get { return _versionNumber; }
            set { _versionNumber = value; }
        }
        #endregion

        #region [DataMember] public DateTime last_modified
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion

        #endregion

    }

}
