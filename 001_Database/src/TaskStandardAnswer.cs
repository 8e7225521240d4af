/*
 * Holds one item of a task's standard answer as a serializable data contract. It carries user and
 * parent identifiers, a main category, a sequence number, an indicator, a question number, the
 * answer as a byte, a suspended flag, status, and version and last-modified dates. Each private
 * field is set at construction and exposed through a [DataMember] property that stores values as
 * given.
 */
using System;
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// 标准答案体系答案组成项目的定义
    /// </summary>
    [DataContract]
    public class TaskStandardAnswer
    {

        #region 构造方法的定义

        #region public TaskStandardAnswer() 类默认构造方法，所有字段均采用默认值
        /// <summary>
        /// 类默认构造方法，所有字段均采用默认值
        /// </summary>
        public TaskStandardAnswer()
        { }
        #endregion

        #endregion

        #region 属性块的定义

        #region 私有变量及默认值
        /// <summary>
        /// DataContractSerializer skips the constructor and these initializers when reading.
        /// Members absent from the input keep CLR defaults: null, 0, false or DateTime.MinValue.
        /// </summary>
        private string _userId = string.Empty;
        private string _parentId = string.Empty;
        private string _mainCategory = string.Empty;
        /// <summary>
        /// SequenceNumber is a byte here, as in AbilityAssessment, while QuestionBank uses an int.
        /// Copying from an int wraps past 255 in an unchecked cast, so 260 becomes 4.
        /// </summary>
        private byte _sequenceNumber = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _indicator = string.Empty;
        /// <summary>
        /// QuestionNumber and Answer are bytes, so both range from 0 to 255. The answer is stored
        /// as a number rather than answer text, and nothing here checks it against a question's
        /// answer count.
        /// </summary>
        private byte _questionNumber = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _answer = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Suspended and Status are separate; changing one leaves the other as it was.
        /// </summary>
        private bool _suspended = false;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// VersionNumber keeps the caller's DateTime Kind. DateTime comparison ignores Kind, so a
        /// local and a UTC value of the same instant compare as different versions.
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

        #region [DataMember] public byte SequenceNumber
        [DataMember]
        public byte SequenceNumber
        {
            get { return _sequenceNumber; }
            set { _sequenceNumber = value; }
        }
        #endregion

        #region [DataMember] public string Indicator
        [DataMember]
        public string Indicator
        {
            get { return _indicator; }
            set { _indicator = value; }
        }
        #endregion

        #region [DataMember] public byte QuestionNumber
        [DataMember]
        public byte QuestionNumber
        {
            get { return _questionNumber; }
            set { _questionNumber = value; }
        }
        #endregion

        #region [DataMember] public byte Answer
        [DataMember]
        public byte Answer
        {
            get { return _answer; }
            set { _answer = value; }
        }
        #endregion

        #region [DataMember] public bool Suspended
        [DataMember]
        public bool Suspended
        {
            get { return _suspended; }
            set { _suspended = value; }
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
