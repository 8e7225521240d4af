/*
 * Represents the header of an application. ApplicationId keys it, UserId and UnitId record whose
 * it is, and the name, description and note are free text. Its line items are
 * ExpenseApplicationDetail records carrying the same ApplicationId, and this class neither holds
 * nor totals them.
 */
namespace Database
{
    /// <summary>
    /// 用于描述家校沟通表的申请事由
    /// </summary>
    [System.Runtime.Serialization.DataContract()]
    public class ExpenseApplication
    {
        /// <summary>
        /// Initial values apply only to constructed objects. DataContractSerializer skips them, so
        /// missing members deserialize as null or zero.
        /// </summary>
        private string _userId = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string UserId { get { return _userId; } set{ _userId=value;}}

        /// <summary>
        /// 申请单ID
        /// </summary>
        private string _applicationId = string.Empty;
        /// <summary>
        /// This is the join key to detail rows. Changing it on a header means details still holding
        /// the old value no longer match.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ApplicationId { get { return _applicationId; } set{ _applicationId=value;}}

        /// <summary>
        /// 申请单名称
        /// </summary>
        private string _applicationName = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ApplicationName { get { return _applicationName; } set{ _applicationName=value;}}

        /// <summary>
        /// 模块id(低助自动处理)
        /// </summary>
        private string _moduleId = string.Empty;
        /// <summary>
        /// Not validated against SystemModule's ModuleId. Any string is stored.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ModuleId { get { return _moduleId; } set{ _moduleId=value;}}

        /// <summary>
        /// 申请单说明
        /// </summary>
        private string _applicationDescription = string.Empty;
        [System.Runtime.Serialization.DataMember]
        public string ApplicationDescription { get { return _applicationDescription; } set{ _applicationDescription=value;}}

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
        [System.Runtime.Serialization.DataMember]
        public string UnitId { get { return _unitId; } set{ _unitId=value;}}

        /// <summary>
        /// Every byte value is accepted, and no state meanings are defined here.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [System.Runtime.Serialization.DataMember]
        public byte Status { get { return _status; } set{ _status=value;}}

        /// <summary>
        /// 系统自动记录每笔数据状态的修改日期。
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Moves only when a caller sets it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public System.DateTime last_modified { get { return _last_modified; } set{ _last_modified=value;}}

    }
}
