/*
 * Holds one social living ability item as a serializable data contract. It carries user and parent
 * identifiers, a sequence number, a grade, two reserved integers, a numeric category, a name, a
 * status byte and a category code. Each private field is set at construction and exposed by a
 * [DataMember] property that stores whatever it is given.
 */
using System.Data.SqlTypes;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// With [DataContract], only [DataMember] properties are serialized. DataContractSerializer
    /// does not run the constructor or field initializers when reading, so absent members come back
    /// as null or 0, not the starting values below.
    /// </summary>
    [DataContract]
    public class SocialLivingAbility
    {

        #region 构造方法的定义

        #region public SocialLivingAbility() 类默认构造方法，所有字段均采用默认值
        /// <summary>
        /// 类默认构造方法，所有字段均采用默认值
        /// </summary>
        public SocialLivingAbility()
        { }
        #endregion

        #endregion

        #region 属性块的定义

        #region 私有变量及默认值
        private string _userId = string.Empty;
        private string _parentId = string.Empty;
        /// <summary>
        /// SequenceNumber is an int here, unlike the byte SequenceNumber in AbilityAssessment.
        /// Values above 255 therefore fit in this type but not in that one.
        /// </summary>
        private int _sequenceNumber = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Grade is a byte, so it holds 0 to 255; an unchecked cast of the int 256 stores 0.
        /// </summary>
        private byte _grade = eroStandComm.DefaultValue.DefaultValueForByte;
        private int _reserved1 = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _reserved2 = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Category is an int while CategoryCode is a string, and the class does not keep them in
        /// step. A caller changing one must update the other itself.
        /// </summary>
        private int _category = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _name = string.Empty;
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _categoryCode = string.Empty;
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

        #region [DataMember] public int SequenceNumber
        [DataMember]
        public int SequenceNumber
        {
            get { return _sequenceNumber; }
            set { _sequenceNumber = value; }
        }
        #endregion

        #region [DataMember] public byte Grade
        [DataMember]
        public byte Grade
        {
            get { return _grade; }
            set { _grade = value; }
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

        #region [DataMember] public int Category
        [DataMember]
        public int Category
        {
            get { return _category; }
            set { _category = value; }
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

        #region [DataMember] public byte Status
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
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

        #endregion

    }

}
