/*
 * Stores the fields of one appointment row as a serializable data contract. Each value is set and
 * read one by one through a DataMember property. No member is derived from another, and nothing
 * checks ranges, formats or consistency between fields, so every such rule lies with the code that
 * fills the object.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Without Order on the DataMember attributes, DataContractSerializer writes members
    /// alphabetically, not in declaration order. On read it skips the constructor and initializers,
    /// so missing members arrive as null, 0 or DateTime.MinValue.
    /// </summary>
    [DataContract()]
    public class PostAssignment
    {
        /// <summary>
        /// AppointmentRecordId is an int while AppointmentId is a string; they are separate values,
        /// and neither is generated here.
        /// </summary>
        private int _appointmentRecordId = DefaultValue.DefaultValueForInt;
        private string _appointmentId = string.Empty;
        private string _regionId = string.Empty;
        /// <summary>
        /// Byte fields hold only 0 to 255. An int cast into them in an unchecked context wraps, so
        /// (byte)300 becomes 44; check the range before casting.
        /// </summary>
        private byte _adminLevel = DefaultValue.DefaultValueForByte;
        private string _personnelFileId = string.Empty;
        private string _personName = string.Empty;
        private string _postType = string.Empty;
        private byte _age = DefaultValue.DefaultValueForByte;
        private string _phoneNumber = string.Empty;
        private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Decimal keeps a score such as 87.5 exactly. PrintRecordDetail stores EvaluationScore as
        /// a byte, and the explicit decimal-to-byte conversion truncates 87.5 to 87 and throws
        /// OverflowException outside 0 to 255.
        /// </summary>
        private decimal _evaluationScore = DefaultValue.DefaultValueForDecimal;
        private string _postRequirement = string.Empty;
        private string _postGrade = string.Empty;
        private string _postNote = string.Empty;
        private byte _managementLevel = DefaultValue.DefaultValueForByte;
        private string _managementLevelName = string.Empty;
        private string _removalReason = string.Empty;
        private string _removalOfficer = string.Empty;
        private byte _statusCode = DefaultValue.DefaultValueForByte;

        public PostAssignment()
        { }
        #region Model

        /// <summary>
        /// 数据ID
        /// </summary>
        [DataMember()]
        public int AppointmentRecordId
        {
            set { _appointmentRecordId = value; }
            get { return _appointmentRecordId; }
        }
        [DataMember()]
        public string AppointmentId
        {
            set { _appointmentId = value; }
            get { return _appointmentId; }
        }
        /// <summary>
        /// 地区ID
        /// </summary>
        [DataMember()]
        public string RegionId
        {
            set { _regionId = value; }
            get { return _regionId; }
        }
        /// <summary>
        /// 行政级别
        /// </summary>
        [DataMember()]
        public byte AdminLevel
        {
            set { _adminLevel = value; }
            get { return _adminLevel; }
        }
        [DataMember()]
        public string PersonnelFileId
        {
            set { _personnelFileId = value; }
            get { return _personnelFileId; }
        }
        /// <summary>
        /// 姓名
        /// </summary>
        [DataMember()]
        public string PersonName
        {
            set { _personName = value; }
            get { return _personName; }
        }
        /// <summary>
        /// 岗位类型
        /// </summary>
        [DataMember()]
        public string PostType
        {
            set { _postType = value; }
            get { return _postType; }
        }
        /// <summary>
        /// 年龄
        /// </summary>
        [DataMember()]
        public byte Age
        {
            set { _age = value; }
            get { return _age; }
        }
        /// <summary>
        /// 联系电话
        /// </summary>
        [DataMember()]
        public string PhoneNumber
        {
            // PhoneNumber is kept as text with no format check, so leading zeros and separators
            // survive as entered.
            set { _phoneNumber = value; }
            get { return _phoneNumber; }
        }
        [DataMember()]
        public DateTime AppointmentDate
        {
            set { _appointmentDate = value; }
            get { return _appointmentDate; }
        }
        [DataMember()]
        public decimal EvaluationScore
        {
            set { _evaluationScore = value; }
            get { return _evaluationScore; }
        }
        /// <summary>
        /// 岗位要求
        /// </summary>
        [DataMember()]
        public string PostRequirement
        {
            set { _postRequirement = value; }
            get { return _postRequirement; }
        }
        /// <summary>
        /// 岗位级别
        /// </summary>
        [DataMember()]
        public string PostGrade
        {
            set { _postGrade = value; }
            get { return _postGrade; }
        }
        [DataMember()]
        public string PostNote
        {
            set { _postNote = value; }
            get { return _postNote; }
        }
        /// <summary>
        /// 管理级别编码
        /// </summary>
        [DataMember()]
        public byte ManagementLevel
        {
            set { _managementLevel = value; }
            get { return _managementLevel; }
        }
        /// <summary>
        /// 管理级别名称
        /// </summary>
        [DataMember()]
        public string ManagementLevelName
        {
            set { _managementLevelName = value; }
            get { return _managementLevelName; }
        }
        [DataMember()]
        public string RemovalReason
        {
            // RemovalReason and RemovalOfficer are plain strings that start empty; nothing here
            // links them to StatusCode.
            set { _removalReason = value; }
            get { return _removalReason; }
        }
        [DataMember()]
        public string RemovalOfficer
        {
            set { _removalOfficer = value; }
            get { return _removalOfficer; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember()]
        public byte StatusCode
        {
            // StatusCode is stored raw; this class defines no mapping from a code to its meaning.
            set { _statusCode = value; }
            get { return _statusCode; }
        }
        #endregion Model
    }
}
