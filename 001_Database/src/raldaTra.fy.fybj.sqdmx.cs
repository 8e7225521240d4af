/*
 * Holds one line of an application. ApplicationId links the line to its header, and ExpenseId with
 * ExpenseName identifies what the line refers to. Neither this class nor the header holds a
 * collection of the other, so the lines of one application are found by matching ApplicationId
 * values.
 */
namespace Database
{
    /// <summary>
    /// 用于描述家校沟通表的申请事由
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class ExpenseApplicationDetail
    {
        /// <summary>
        /// Skipped by DataContractSerializer on deserialization, so absent members arrive null or
        /// zero.
        /// </summary>
        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId { get { return _userId; } set{ _userId=value;}}

        /// <summary>
        /// 申请单ID
        /// </summary>
        private string _applicationId = string.Empty;
        /// <summary>
        /// Must equal the header's ApplicationId exactly for the line to be grouped with it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ApplicationId { get { return _applicationId; } set{ _applicationId=value;}}

        /// <summary>
        /// 申请单关联要者ID
        /// </summary>
        private string _expenseId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ExpenseId { get { return _expenseId; } set{ _expenseId=value;}}

        /// <summary>
        /// 申请单关联要者名称
        /// </summary>
        private string _expenseName = string.Empty;
        /// <summary>
        /// The name is stored next to the id rather than looked up. It keeps whatever value it was
        /// given until reassigned.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ExpenseName { get { return _expenseName; } set{ _expenseName=value;}}

        /// <summary>
        /// 备注
        /// </summary>
        private string _note = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string Note { get { return _note; } set{ _note=value;}}

        /// <summary>
        /// 单位代码
        /// </summary>
        private string _unitId = string.Empty;
        /// <summary>
        /// Stored on the line as well as the header, with no check that the two match.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string UnitId { get { return _unitId; } set{ _unitId=value;}}

        /// <summary>
        /// Any byte is accepted, and no meaning is set here.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Status { get { return _status; } set{ _status=value;}}

        /// <summary>
        /// 系统自动记录每笔数据状态的修改日期。
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Assigned only by callers.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified { get { return _last_modified; } set{ _last_modified=value;}}

    }
}
