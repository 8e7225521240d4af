/*
 * Holds one question-bank entry as a serializable data contract: identifiers, category codes and
 * names, the question text, up to five answer texts each paired with a byte score, a suspended
 * flag, a status byte and create, update and upload audit fields. Each private field gets its
 * starting value at construction. A [DataMember] property reads or writes each field directly with
 * no validation, so null or any other value is stored as given. The answer texts and scores are
 * tied only by their numbers, so adding a sixth answer needs both a text and a score field and
 * property.
 */
using System;
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// [DataContract] means only members marked [DataMember] are serialized. With no Name or Order
    /// set, each goes out under its property name, and DataContractSerializer writes them in
    /// alphabetical order and expects that order on read.
    /// </summary>
    [DataContract]
    public class QuestionBank
    {

        #region 构造方法的定义

        #region public QuestionBank() 类默认构造方法，所有字段均采用默认值
        /// <summary>
        /// 类默认构造方法，所有字段均采用默认值
        /// </summary>
        public QuestionBank()
        { }
        #endregion

        #endregion

        #region 属性块的定义

        #region 私有变量及默认值
        /// <summary>
        /// When DataContractSerializer reads this type, the constructor and these initializers are
        /// skipped. Any member absent from the input stays at its CLR default: null strings, 0
        /// numbers, false and DateTime.MinValue for dates.
        /// </summary>
        private string _userId = string.Empty;
        private string _questionId = string.Empty;
        private string _categoryCode = string.Empty;
        private string _categoryName = string.Empty;
        private string _subCategoryCode = string.Empty;
        private string _subCategoryName = string.Empty;
        private string _standardVersion = string.Empty;
        /// <summary>
        /// SequenceNumber is an int here, while AbilityAssessment and TaskStandardAnswer use a byte
        /// for a property of the same name. Copying between them needs an explicit cast that can
        /// wrap, so 260 becomes 4 unchecked.
        /// </summary>
        private int _sequenceNumber = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _questionText = string.Empty;
        private int _reserved1 = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _reserved2 = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Answer1 through Answer5 pair by number with Answer1Score through Answer5Score. Nothing
        /// here requires a filled answer to have a score or the reverse, so code reading them must
        /// match the pairs by index itself.
        /// </summary>
        private string _answer1 = string.Empty;
        private string _answer2 = string.Empty;
        private string _answer3 = string.Empty;
        private string _answer4 = string.Empty;
        private string _answer5 = string.Empty;
        /// <summary>
        /// In C#, adding two bytes yields an int, so 200 + 100 gives 300. Casting that sum back to
        /// byte to store it here wraps to 44 in an unchecked context.
        /// </summary>
        private byte _answer1Score = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _answer2Score = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _answer3Score = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _answer4Score = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _answer5Score = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Suspended and Status are independent; setting one does not change the other, so code
        /// that filters questions must check each flag it relies on.
        /// </summary>
        private bool _suspended = false;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The audit dates start from a shared eroStandComm default value. Because DateTime is a
        /// value type, an unset date can be told apart only by comparing it with that default,
        /// never with null.
        /// </summary>
        private DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _createdByName = string.Empty;
        private DateTime _updatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        private DateTime _uploadedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _uploadedById = string.Empty;
        private string _uploadedByName = string.Empty;
        /// <summary>
        /// The field and property keep the snake_case name last_modified, which is also the
        /// serialized member name. Renaming the property would change what the other side must
        /// send.
        /// </summary>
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

        #region [DataMember] public string QuestionId
        [DataMember]
        public string QuestionId
        {
            get { return _questionId; }
            set { _questionId = value; }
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

        #region [DataMember] public string CategoryName
        [DataMember]
        public string CategoryName
        {
            get { return _categoryName; }
            set { _categoryName = value; }
        }
        #endregion

        #region [DataMember] public string SubCategoryCode
        [DataMember]
        public string SubCategoryCode
        {
            get { return _subCategoryCode; }
            set { _subCategoryCode = value; }
        }
        #endregion

        #region [DataMember] public string SubCategoryName
        [DataMember]
        public string SubCategoryName
        {
            get { return _subCategoryName; }
            set { _subCategoryName = value; }
        }
        #endregion

        #region [DataMember] public string StandardVersion
        [DataMember]
        public string StandardVersion
        {
            get { return _standardVersion; }
            set { _standardVersion = value; }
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

        #region [DataMember] public string QuestionText
        [DataMember]
        public string QuestionText
        {
            get { return _questionText; }
            set { _questionText = value; }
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

        #region [DataMember] public string Answer1
        /// <summary>
        /// Answer texts are independent strings, and an empty or null one is stored as is. Nothing
        /// stops a later answer from being filled while an earlier one is left empty.
        /// </summary>
        [DataMember]
        public string Answer1
        {
            get { return _answer1; }
            set { _answer1 = value; }
        }
        #endregion

        #region [DataMember] public string Answer2
        [DataMember]
        public string Answer2
        {
            get { return _answer2; }
            set { _answer2 = value; }
        }
        #endregion

        #region [DataMember] public string Answer3
        [DataMember]
        public string Answer3
        {
            get { return _answer3; }
            set { _answer3 = value; }
        }
        #endregion

        #region [DataMember] public string Answer4
        [DataMember]
        public string Answer4
        {
            get { return _answer4; }
            set { _answer4 = value; }
        }
        #endregion

        #region [DataMember] public string Answer5
        [DataMember]
        public string Answer5
        {
            get { return _answer5; }
            set { _answer5 = value; }
        }
        #endregion

        #region [DataMember] public byte Answer1Score
        [DataMember]
        public byte Answer1Score
        {
            get { return _answer1Score; }
            set { _answer1Score = value; }
        }
        #endregion

        #region [DataMember] public byte Answer2Score
        [DataMember]
        public byte Answer2Score
        {
            get { return _answer2Score; }
            set { _answer2Score = value; }
        }
        #endregion

        #region [DataMember] public byte Answer3Score
        [DataMember]
        public byte Answer3Score
        {
            get { return _answer3Score; }
            set { _answer3Score = value; }
        }
        #endregion

        #region [DataMember] public byte Answer4Score
        [DataMember]
        public byte Answer4Score
        {
            get { return _answer4Score; }
            set { _answer4Score = value; }
        }
        #endregion

        #region [DataMember] public byte Answer5Score
        [DataMember]
        public byte Answer5Score
        {
            get { return _answer5Score; }
            set { _answer5Score = value; }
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

        #region [DataMember] public DateTime CreatedDate
        /// <summary>
        /// CreatedDate, UpdatedDate and UploadedDate are plain DateTime values. The setters keep
        /// whatever Kind the caller supplies, so local and UTC times can end up mixed unless
        /// callers agree on one.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        #endregion

        #region [DataMember] public string CreatedByName
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }
        #endregion

        #region [DataMember] public DateTime UpdatedDate
        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }
        #endregion

        #region [DataMember] public string UpdatedByName
        [DataMember]
        public string UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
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

        #region [DataMember] public string UploadedById
        [DataMember]
        public string UploadedById
        {
            get { return _uploadedById; }
            set { _uploadedById = value; }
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
