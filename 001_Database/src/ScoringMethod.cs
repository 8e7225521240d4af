/*
 * Holds one scoring method record as a serializable data contract. It carries project and category
 * identifiers, a sequence number, code and name, default-result settings, normal and abnormal
 * values, a result weight, in-use flags, status, the uploader's name, the last-modified time and a
 * decimal score. Each private field is set at construction and is read or written through a
 * [DataMember] property with no validation or side effects. Threshold and weight values are kept
 * as strings, so callers must parse them before comparing or doing arithmetic.
 */
using System;
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only [DataMember] properties are serialized, under their property names. A property added
    /// without that attribute stays off the wire, and renaming one breaks readers that expect the
    /// old name.
    /// </summary>
    [DataContract]
    public class ScoringMethod
    {

        #region 构造方法的定义

        #region public ScoringMethod() 类默认构造方法，所有字段均采用默认值
        /// <summary>
        /// 类默认构造方法，所有字段均采用默认值
        /// </summary>
        public ScoringMethod()
        { }
        #endregion

        #endregion

        #region 属性块的定义

        #region 私有变量及默认值
        /// <summary>
        /// DataContractSerializer skips the constructor and these initializers when reading.
        /// Members missing from the input keep CLR defaults (null, 0, false, DateTime.MinValue, 0m)
        /// instead of these values.
        /// </summary>
        private string _userId = string.Empty;
        private string _projectId = string.Empty;
        private string _categoryId = string.Empty;
        private string _categoryCode = string.Empty;
        /// <summary>
        /// Category, CategoryCode and CategoryId are three separate strings. Setting one does not
        /// update the others, so callers must keep them consistent.
        /// </summary>
        private string _category = string.Empty;
        private int _sequenceNumber = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _code = string.Empty;
        private string _name = string.Empty;
        private int _reserved1 = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _reserved2 = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// DefaultInUse and InUse are separate flags with no link in this class; each is set and
        /// read on its own.
        /// </summary>
        private bool _defaultInUse = false;
        private string _defaultScoreResult = string.Empty;
        private string _defaultScoreLevel = string.Empty;
        private string _methodDescription = string.Empty;
        /// <summary>
        /// NormalValue, AbnormalValue and ResultWeight are text, not numbers. A caller must parse
        /// them, for example with decimal.TryParse, and decide what to do when the text is not a
        /// number.
        /// </summary>
        private string _normalValue = string.Empty;
        private string _abnormalValue = string.Empty;
        private string _resultWeight = string.Empty;
        private bool _inUse = false;
        /// <summary>
        /// Status is a byte, 0 to 255; an int cast to it wraps in an unchecked context, so 256
        /// becomes 0.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _uploadedByName = string.Empty;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Score is a decimal, while the weight fields are strings, and nothing here derives Score.
        /// Any product, such as a parsed weight of 0.5 times a score of 80 giving 40, must be
        /// computed by the caller.
        /// </summary>
        private decimal _score = eroStandComm.DefaultValue.DefaultValueForDecimal;
        #endregion

        #region [DataMember] public string UserId
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        #endregion

        #region [DataMember] public string ProjectId
        [DataMember]
        public string ProjectId
        {
            get { return _projectId; }
            set { _projectId = value; }
        }
        #endregion

        #region [DataMember] public string CategoryId
        [DataMember]
        public string CategoryId
        {
            get { return _categoryId; }
            set { _categoryId = value; }
        }
        #endregion

        #region [DataMember] public string CategoryCode
        [DataMember]
        public string CategoryCode
        {
            get { return _categoryCode; }
            set { _categoryCode = value; }
        }
        #endregion

        #region [DataMember] public string Category
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }
        #endregion

        #region [DataMember] public int SequenceNumber
        [DataMember]
        public int SequenceNumber
        {
            get { return _sequenceNumber; }
            set { _sequenceNumber = value; }
        }
        #endregion

        #region [DataMember] public string Code
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }
        #endregion

        #region [DataMember] public string Name
        [DataMember]
        public string Name
        {
            get { return _name; }
            set { _name = value; }
        }
        #endregion

        #region [DataMember] public int Reserved1
        [DataMember]
        public int Reserved1
        {
            get { return _reserved1; }
            set { _reserved1 = value; }
        }
        #endregion

        #region [DataMember] public int Reserved2
        [DataMember]
        public int Reserved2
        {
            get { return _reserved2; }
            set { _reserved2 = value; }
        }
        #endregion

        #region [DataMember] public bool DefaultInUse
        [DataMember]
        public bool DefaultInUse
        {
            get { return _defaultInUse; }
            set { _defaultInUse = value; }
        }
        #endregion

        #region [DataMember] public string DefaultScoreResult
        [DataMember]
        public string DefaultScoreResult
        {
            get { return _defaultScoreResult; }
            set { _defaultScoreResult = value; }
        }
        #endregion

        #region [DataMember] public string DefaultScoreLevel
        [DataMember]
        public string DefaultScoreLevel
        {
            get { return _defaultScoreLevel; }
            set { _defaultScoreLevel = value; }
        }
        #endregion

        #region [DataMember] public string MethodDescription
        [DataMember]
        public string MethodDescription
        {
            get { return _methodDescription; }
            set { _methodDescription = value; }
        }
        #endregion

        #region [DataMember] public string NormalValue
        [DataMember]
        public string NormalValue
        {
            get { return _normalValue; }
            set { _normalValue = value; }
        }
        #endregion

        #region [DataMember] public string AbnormalValue
        [DataMember]
        public string AbnormalValue
        {
            get { return _abnormalValue; }
            set { _abnormalValue = value; }
        }
        #endregion

        #region [DataMember] public string ResultWeight
        [DataMember]
        public string ResultWeight
        {
            get { return _resultWeight; }
            set { _resultWeight = value; }
        }
        #endregion

        #region [DataMember] public bool InUse
        [DataMember]
        public bool InUse
        {
            get { return _inUse; }
            set { _inUse = value; }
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
        /// last_modified keeps its snake_case name as the serialized member name, unlike the
        /// PascalCase properties around it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion

        #region [DataMember] public decimal Score
        [DataMember]
        public decimal Score
        {
            get { return _score; }
            set { _score = value; }
        }
        #endregion

        #endregion

    }

}
