/*
 * Holds one detail line of a print record as a data contract. It covers ids and names for the
 * report and the person, post and management level fields, the appointed grade, and monthly
 * counts. Every value is an independent field behind a DataMember property, with no derived
 * members or validation. The object carries whatever the caller assigned, including IdCardNumber
 * and PhoneNumber as raw strings.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// On deserialization the constructor and field initializers are skipped, so members missing
    /// from the payload come back as null, false, 0 or DateTime.MinValue.
    /// </summary>
    [DataContract()]
    public class PrintRecordDetail
    {
        private int _printDetailId = DefaultValue.DefaultValueForInt;
        private string _detailType = string.Empty;
        /// <summary>
        /// DetailAppointmentId is a plain string. No object reference ties this detail to another
        /// record, so any grouping depends on callers comparing this value.
        /// </summary>
        private string _detailAppointmentId = string.Empty;
        private string _reportId = string.Empty;
        private string _reportName = string.Empty;
        private string _personnelFileId = string.Empty;
        private string _personName = string.Empty;
        private byte _qualification = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// IdCardNumber stays a string, so characters are kept exactly as entered, with no length
        /// or format check.
        /// </summary>
        private string _idCardNumber = string.Empty;
        private string _phoneNumber = string.Empty;
        private bool _isPostExamined = false;
        private string _postRequirement = string.Empty;
        /// <summary>
        /// EvaluationScore here is a byte, unlike the decimal on PostAssignment. Copying across
        /// needs an explicit cast, which turns 87.5m into 87 and throws OverflowException above 255
        /// or below 0.
        /// </summary>
        private byte _evaluationScore = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 岗位级别
        /// </summary>
        private string _postGrade = string.Empty;
        /// <summary>
        /// 管理级别编码
        /// </summary>
        private byte _managementLevel = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 管理级别名称
        /// </summary>
        private string _managementLevelName = string.Empty;
        /// <summary>
        /// IsAppointedLevel does not gate AppointedGrade or AppointedGradeName; all three are
        /// stored as given, even a grade while the flag is false.
        /// </summary>
        private bool _isAppointedLevel = false;
        private byte _appointedGrade = DefaultValue.DefaultValueForByte;
        private string _appointedGradeName = string.Empty;
        private string _postNote = string.Empty;
        /// <summary>
        /// ArrivalCount and SupplementCount are bytes capped at 255, while DayCount and
        /// SupplementDayCount are ints. Moving a value between them needs a range check, because
        /// (byte)260 wraps to 4 when unchecked.
        /// </summary>
        private byte _arrivalCount = DefaultValue.DefaultValueForByte;
        private byte _supplementCount = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// MonthDate is a full DateTime and nothing zeroes its day or time, so two values in the
        /// same month compare unequal unless callers normalise them.
        /// </summary>
        private DateTime _monthDate = DefaultValue.DefaultValueForNullDate;
        private int _dayCount = DefaultValue.DefaultValueForInt;
        private int _supplementDayCount = DefaultValue.DefaultValueForInt;
        private byte _statusCode = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        public PrintRecordDetail()
        { }
        #region Model

        /// <summary>
        /// PrintDetailId is an int key, distinct from the string DetailAppointmentId.
        /// </summary>
        [DataMember()]
        public int PrintDetailId
        {
            set { _printDetailId = value; }
            get { return _printDetailId; }
        }
        [DataMember()]
        public string DetailType
        {
            set { _detailType = value; }
            get { return _detailType; }
        }
        [DataMember()]
        public string DetailAppointmentId
        {
            set { _detailAppointmentId = value; }
            get { return _detailAppointmentId; }
        }
        [DataMember()]
        public string ReportId
        {
            set { _reportId = value; }
            get { return _reportId; }
        }
        [DataMember()]
        public string ReportName
        {
            set { _reportName = value; }
            get { return _reportName; }
        }
        [DataMember()]
        public string PersonnelFileId
        {
            set { _personnelFileId = value; }
            get { return _personnelFileId; }
        }
        [DataMember()]
        public string PersonName
        {
            set { _personName = value; }
            get { return _personName; }
        }
        [DataMember()]
        public byte Qualification
        {
            set { _qualification = value; }
            get { return _qualification; }
        }
        [DataMember()]
        public string IdCardNumber
        {
            set { _idCardNumber = value; }
            get { return _idCardNumber; }
        }
        [DataMember()]
        public string PhoneNumber
        {
            set { _phoneNumber = value; }
            get { return _phoneNumber; }
        }
        [DataMember()]
        public bool IsPostExamined
        {
            set { _isPostExamined = value; }
            get { return _isPostExamined; }
        }
        [DataMember()]
        public string PostRequirement
        {
            set { _postRequirement = value; }
            get { return _postRequirement; }
        }
        [DataMember()]
        public byte EvaluationScore
        {
            set { _evaluationScore = value; }
            get { return _evaluationScore; }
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
        public bool IsAppointedLevel
        {
            set { _isAppointedLevel = value; }
            get { return _isAppointedLevel; }
        }
        [DataMember()]
        public byte AppointedGrade
        {
            set { _appointedGrade = value; }
            get { return _appointedGrade; }
        }
        [DataMember()]
        public string AppointedGradeName
        {
            set { _appointedGradeName = value; }
            get { return _appointedGradeName; }
        }
        [DataMember()]
        public string PostNote
        {
            set { _postNote = value; }
            get { return _postNote; }
        }
        [DataMember()]
        public byte ArrivalCount
        {
            set { _arrivalCount = value; }
            get { return _arrivalCount; }
        }
        [DataMember()]
        public byte SupplementCount
        {
            set { _supplementCount = value; }
            get { return _supplementCount; }
        }
        /// <summary>
        /// 月度
        /// </summary>
        [DataMember()]
        public DateTime MonthDate
        {
            set { _monthDate = value; }
            get { return _monthDate; }
        }
        /// <summary>
        /// 天数
        /// </summary>
        [DataMember()]
        public int DayCount
        {
            set { _dayCount = value; }
            get { return _dayCount; }
        }
        /// <summary>
        /// SupplementDayCount is separate from DayCount and is not added into it.
        /// </summary>
        [DataMember()]
        public int SupplementDayCount
        {
            set { _supplementDayCount = value; }
            get { return _supplementDayCount; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember()]
        public byte StatusCode
        {
            set { _statusCode = value; }
            get { return _statusCode; }
        }
        /// <summary>
        /// 最后修改
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            // last_modified changes only on assignment; no other setter in this class touches it.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model
    }
}
