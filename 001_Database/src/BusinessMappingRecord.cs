/*
 * Holds one serializable record that pairs log and operator fields with a module, parent, query,
 * category and print template reference. Each private field backs one public property, and the
 * getters and setters pass values through unchanged. Nothing here validates, converts or links one
 * field to another. Only members marked DataMember travel when the object goes through
 * DataContractSerializer.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContract makes serialization opt-in, so a new property also needs DataMember to be sent.
    /// Members without an Order are written in ordinal name order, so uppercase names such as
    /// UserId come before lowercase ones such as dybid, and moving properties around in this source
    /// does not change the wire layout.
    /// </summary>
    [DataContract]
    public class BusinessMappingRecord
    {
        /// <summary>
        /// String fields start as string.Empty, so a record built with new reads empty text rather
        /// than null. DataContractSerializer does not run field initializers when it rebuilds an
        /// object, so a member absent from the payload stays null.
        /// </summary>
        private string _logId = string.Empty;
        /// <summary>
        /// 日志ID
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }
        private string _operatorId = string.Empty;
        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        private string _operatorName = string.Empty;
        /// <summary>
        /// 操作员姓名
        /// </summary>
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }
        /// <summary>
        /// The null-date default from DefaultValue applies only to objects made with new; a
        /// deserialized record whose payload lacks LogDate holds DateTime.MinValue instead.
        /// </summary>
        private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 日期
        /// </summary>
        [DataMember]
        public DateTime LogDate
        {
            get { return _logDate; }
            set { _logDate = value; }
        }
        /// <summary>
        /// DataMember has no Name here, so the lowercase property name is used verbatim as the
        /// serialized element name, and renaming it breaks readers of the old name. This string is
        /// independent of the byte State below.
        /// </summary>
        private string _status = string.Empty;
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _logRemark = string.Empty;
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }
        private string _userId = string.Empty;
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        private string _parentId = string.Empty;
        /// <summary>
        /// 上级ID
        /// </summary>
        [DataMember]
        public string ParentId
        {
            get { return _parentId; }
            set { _parentId = value; }
        }
        /// <summary>
        /// ModuleId is an int here, while MedicalOrderRangeRecord keeps ModuleId as a string, so
        /// copying between the two needs a conversion.
        /// </summary>
        private int _moduleId = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 模块ID
        /// </summary>
        [DataMember]
        public int ModuleId
        {
            get { return _moduleId; }
            set { _moduleId = value; }
        }
        private string _appQuery = string.Empty;
        /// <summary>
        /// 应用查询
        /// </summary>
        [DataMember]
        public string AppQuery
        {
            get { return _appQuery; }
            set { _appQuery = value; }
        }
        private string _category = string.Empty;
        /// <summary>
        /// 类别
        /// </summary>
        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }
        private string _printTemplate = string.Empty;
        /// <summary>
        /// 打印模板
        /// </summary>
        [DataMember]
        public string PrintTemplate
        {
            get { return _printTemplate; }
            set { _printTemplate = value; }
        }
        private string _dybid = string.Empty;
        /// <summary>
        /// 打印模板ID
        /// </summary>
        [DataMember]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }
        /// <summary>
        /// State is a byte, so only 0 through 255 fit. It is set separately from the string status,
        /// and nothing keeps the two in step.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 状态位
        /// </summary>
        [DataMember]
        public byte State
        {
            get { return _state; }
            set { _state = value; }
        }
        private string _unitId = string.Empty;
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
