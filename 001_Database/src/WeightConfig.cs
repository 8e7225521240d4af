/*
 * Holds one weighting configuration as a serializable data contract. It carries a user and a
 * category identifier, nine numbered pairs of average and deviation values, an in-use flag,
 * status, and version, modification, upload and last-modified audit fields. Each private field is
 * set at construction and read or written through its own [DataMember] property with no
 * validation. The pairs are separate properties rather than a collection, so code that walks them
 * must name all eighteen, and a tenth pair needs two more fields and properties.
 */
using System;
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 加权法定义
    /// </summary>
    [DataContract]
    public class WeightConfig
    {

        #region 构造方法的定义

        #region public WeightConfig() 类默认构造方法，所有字段均采用默认值
        /// <summary>
        /// 类默认构造方法，所有字段均采用默认值
        /// </summary>
        public WeightConfig()
        { }
        #endregion

        #endregion

        #region 属性块的定义

        #region 私有变量及默认值
        /// <summary>
        /// When DataContractSerializer reads this type it skips the constructor and these
        /// initializers. Any member missing from the input comes back as null, false, 0 or
        /// DateTime.MinValue instead of the values set here.
        /// </summary>
        private string _userId = string.Empty;
        private string _categoryId = string.Empty;
        /// <summary>
        /// Each WeightNAverage pairs with the WeightNDeviation of the same number. The class does
        /// not check that both halves of a pair are filled, so one can be set while the other keeps
        /// its starting value.
        /// </summary>
        private string _weight1Average = string.Empty;
        /// <summary>
        /// Averages and deviations are stored as text. A caller doing arithmetic must parse them,
        /// for instance with decimal.TryParse, and handle text that is not a number.
        /// </summary>
        private string _weight1Deviation = string.Empty;
        private string _weight2Average = string.Empty;
        private string _weight2Deviation = string.Empty;
        private string _weight3Average = string.Empty;
        private string _weight3Deviation = string.Empty;
        private string _weight4Average = string.Empty;
        private string _weight4Deviation = string.Empty;
        private string _weight5Average = string.Empty;
        private string _weight5Deviation = string.Empty;
        private string _weight6Average = string.Empty;
        private string _weight6Deviation = string.Empty;
        private string _weight7Average = string.Empty;
        private string _weight7Deviation = string.Empty;
        private string _weight8Average = string.Empty;
        private string _weight8Deviation = string.Empty;
        private string _weight9Average = string.Empty;
        private string _weight9Deviation = string.Empty;
        /// <summary>
        /// InUse and Status are independent, and the class does not derive one from the other. Code
        /// that picks an active configuration must check whichever flag it relies on.
        /// </summary>
        private bool _inUse = false;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// VersionNumber, ModifiedDate, UploadedDate and last_modified are DateTime values.
        /// Comparisons between them use ticks alone and ignore Kind, so a local and a UTC value of
        /// the same instant compare as different.
        /// </summary>
        private DateTime _versionNumber = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Only names are kept for the modifier and the uploader, with no id beside them, unlike
        /// QuestionBank, which also carries UploadedById.
        /// </summary>
        private string _modifiedByName = string.Empty;
        private DateTime _uploadedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _uploadedByName = string.Empty;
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

        #region [DataMember] public string CategoryId
        /// <summary>
        /// CategoryId is the only link to a category; this class holds no category code or name,
        /// unlike ScoringMethod.
        /// </summary>
        [DataMember]
        public string CategoryId
        {
            get { return _categoryId; }
            set { _categoryId = value; }
        }
        #endregion

        #region [DataMember] public string Weight1Average
        /// <summary>
        /// No DataMember attribute sets an Order, so DataContractSerializer writes members
        /// alphabetically rather than in the field order above, and expects the same order on read.
        /// </summary>
        [DataMember]
        public string Weight1Average
        {
            get { return _weight1Average; }
            set { _weight1Average = value; }
        }
        #endregion

        #region [DataMember] public string Weight1Deviation
        [DataMember]
        public string Weight1Deviation
        {
            get { return _weight1Deviation; }
            set { _weight1Deviation = value; }
        }
        #endregion

        #region [DataMember] public string Weight2Average
        [DataMember]
        public string Weight2Average
        {
            get { return _weight2Average; }
            set { _weight2Average = value; }
        }
        #endregion

        #region [DataMember] public string Weight2Deviation
        [DataMember]
        public string Weight2Deviation
        {
            get { return _weight2Deviation; }
            set { _weight2Deviation = value; }
        }
        #endregion

        #region [DataMember] public string Weight3Average
        [DataMember]
        public string Weight3Average
        {
            get { return _weight3Average; }
            set { _weight3Average = value; }
        }
        #endregion

        #region [DataMember] public string Weight3Deviation
        [DataMember]
        public string Weight3Deviation
        {
            get { return _weight3Deviation; }
            set { _weight3Deviation = value; }
        }
        #endregion

        #region [DataMember] public string Weight4Average
        [DataMember]
        public string Weight4Average
        {
            get { return _weight4Average; }
            set { _weight4Average = value; }
        }
        #endregion

        #region [DataMember] public string Weight4Deviation
        [DataMember]
        public string Weight4Deviation
        {
            get { return _weight4Deviation; }
            set { _weight4Deviation = value; }
        }
        #endregion

        #region [DataMember] public string Weight5Average
        [DataMember]
        public string Weight5Average
        {
            get { return _weight5Average; }
            set { _weight5Average = value; }
        }
        #endregion

        #region [DataMember] public string Weight5Deviation
        [DataMember]
        public string Weight5Deviation
        {
            get { return _weight5Deviation; }
            set { _weight5Deviation = value; }
        }
        #endregion

        #region [DataMember] public string Weight6Average
        [DataMember]
        public string Weight6Average
        {
            get { return _weight6Average; }
            set { _weight6Average = value; }
        }
        #endregion

        #region [DataMember] public string Weight6Deviation
        [DataMember]
        public string Weight6Deviation
        {
            get { return _weight6Deviation; }
            set { _weight6Deviation = value; }
        }
        #endregion

        #region [DataMember] public string Weight7Average
        [DataMember]
        public string Weight7Average
        {
            get { return _weight7Average; }
            set { _weight7Average = value; }
        }
        #endregion

        #region [DataMember] public string Weight7Deviation
        [DataMember]
        public string Weight7Deviation
        {
            get { return _weight7Deviation; }
            set { _weight7Deviation = value; }
        }
        #endregion

        #region [DataMember] public string Weight8Average
        [DataMember]
        public string Weight8Average
        {
            get { return _weight8Average; }
            set { _weight8Average = value; }
        }
        #endregion

        #region [DataMember] public string Weight8Deviation
        [DataMember]
        public string Weight8Deviation
        {
            get { return _weight8Deviation; }
            set { _weight8Deviation = value; }
        }
        #endregion

        #region [DataMember] public string Weight9Average
        [DataMember]
        public string Weight9Average
        {
            get { return _weight9Average; }
            set { _weight9Average = value; }
        }
        #endregion

        #region [DataMember] public string Weight9Deviation
        [DataMember]
        public string Weight9Deviation
        {
            get { return _weight9Deviation; }
            set { _weight9Deviation = value; }
        }
        #endregion

        #region [DataMember] public bool InUse
        /// <summary>
        /// InUse starts as false, so a newly built configuration is not marked in use until a
        /// caller sets it.
        /// </summary>
        [DataMember]
        public bool InUse
        {
            get { return _inUse; }
            set { _inUse = value; }
        }
        #endregion

        #region [DataMember] public byte Status
        /// <summary>
        /// Status is a byte, 0 to 255; an unchecked cast of an int such as 257 stores 1.
        /// </summary>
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

        #region [DataMember] public DateTime ModifiedDate
        [DataMember]
        public DateTime ModifiedDate
        {
            get { return _modifiedDate; }
            set { _modifiedDate = value; }
        }
        #endregion

        #region [DataMember] public string ModifiedByName
        [DataMember]
        public string ModifiedByName
        {
            get { return _modifiedByName; }
            set { _modifiedByName = value; }
        }
        #endregion

        #region [DataMember] public DateTime UploadedDate
        [DataMember]
        public DateTime UploadedDate
        {
            get { return _uploadedDate; }
            set { _uploadedDate = value; }
        }
        #endregion

        #region [DataMember] public string UploadedByName
        [DataMember]
        public string UploadedByName
        {
            get { return _uploadedByName; }
            set { _uploadedByName = value; }
        }
        #endregion

        #region [DataMember] public DateTime last_modified
        /// <summary>
        /// The property name last_modified is also the serialized member name. Renaming it to match
        /// the other PascalCase names would change the contract.
        /// </summary>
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
