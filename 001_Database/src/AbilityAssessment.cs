/*
 * Holds one ability assessment record as a serializable data contract. Ten private fields get
 * their starting values when the object is built. Each field has a public [DataMember] property
 * that reads or writes it directly, with no checks or side effects. Nothing in the class links the
 * fields or needs calls in a set order, so callers may fill and read the properties in any
 * sequence. Text and numbers are carried exactly as given.
 */
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in, so only the [DataMember] properties below go on
    /// the wire, each under its property name. Renaming a property changes the contract that the
    /// other side must match.
    /// </summary>
    [DataContract]
    public class AbilityAssessment
    {


        #region 构造方法的定义

        #region public AbilityAssessment() 类默认构造方法，所有字段均采用默认值
        /// <summary>
        /// 类默认构造方法，所有字段均采用默认值
        /// </summary>
        public AbilityAssessment()
        { }
        #endregion

        #endregion

        #region 属性块的定义

        #region 私有变量及默认值
        /// <summary>
        /// Under DataContractSerializer the constructor and these initializers do not run on read.
        /// A member missing from the input therefore keeps its CLR default (null for strings, 0 for
        /// numbers) rather than the value set here.
        /// </summary>
        private string _userId = string.Empty;
        private string _parentId = string.Empty;
        private byte _sequenceNumber = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _abilityLevel = string.Empty;
        private int _reserved1 = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _reserved2 = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Factor1, Factor2, Score and Status are bytes, so they hold 0 to 255. An int cast to byte
        /// wraps in an unchecked context, so 300 becomes 44; in a checked context the cast throws
        /// OverflowException.
        /// </summary>
        private byte _factor1 = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _factor2 = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _score = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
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

        #region [DataMember] public byte SequenceNumber
        [DataMember]
        public byte SequenceNumber
        {
            get { return _sequenceNumber; }
            set { _sequenceNumber = value; }
        }
        #endregion

        #region [DataMember] public string AbilityLevel
        [DataMember]
        public string AbilityLevel
        {
            get { return _abilityLevel; }
            set { _abilityLevel = value; }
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

        #region [DataMember] public byte Factor1
        [DataMember]
        public byte Factor1
        {
            get { return _factor1; }
            set { _factor1 = value; }
        }
        #endregion

        #region [DataMember] public byte Factor2
        [DataMember]
        public byte Factor2
        {
            get { return _factor2; }
            set { _factor2 = value; }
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

        #endregion

    }

}
