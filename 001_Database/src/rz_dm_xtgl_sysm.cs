/*
 * Holds one record's values as a plain data carrier: each public property reads and writes one
 * private field with no logic, and each is a [DataMember] for DataContractSerializer. A new
 * instance starts with empty strings, and its SortOrder, State and two dates come from the
 * DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// No [DataMember] sets Name, so wire names are the property names exactly as spelled, such as
    /// filetype and FileUrl; members go out in alphabetical order.
    /// </summary>
    [DataContract]
    public class rz_dm_xtgl_sysm
    {
        /// <summary>
        /// Field initializers do not run when DataContractSerializer creates the object, so strings
        /// absent from the payload are null, not string.Empty.
        /// </summary>
        private string _LogId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _LogId; }
            set { _LogId = value; }
        }
        private string _OperatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _OperatorId; }
            set { _OperatorId = value; }
        }
        private string _OperatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _OperatorName; }
            set { _OperatorName = value; }
        }
        private DateTime _LogDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _LogDate; }
            set { _LogDate = value; }
        }
        private string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }
        private string _LogRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _LogRemark; }
            set { _LogRemark = value; }
        }
        private string _UserId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _UserId; }
            set { _UserId = value; }
        }
        private string _RecordId = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _RecordId; }
            set { _RecordId = value; }
        }
        /// <summary>
        /// SortOrder is an int here, so it takes values above 255 and below zero without any cast.
        /// </summary>
        private int _SortOrder = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SortOrder
        {
            get { return _SortOrder; }
            set { _SortOrder = value; }
        }
        private string _filetype = string.Empty;
        [DataMember]
        public string filetype
        {
            get { return _filetype; }
            set { _filetype = value; }
        }
        /// <summary>
        /// Stored as a plain string; nothing here checks its format or that it matches filetype.
        /// </summary>
        private string _FileUrl = string.Empty;
        [DataMember]
        public string FileUrl
        {
            get { return _FileUrl; }
            set { _FileUrl = value; }
        }
        /// <summary>
        /// An unset CreatedDate holds DefaultValue.DefaultValueForNullDate, because DateTime cannot
        /// be null; compare with that constant to tell whether it was filled.
        /// </summary>
        private DateTime _CreatedDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _CreatedDate; }
            set { _CreatedDate = value; }
        }
        private string _CreatedBy = string.Empty;
        [DataMember]
        public string CreatedBy
        {
            get { return _CreatedBy; }
            set { _CreatedBy = value; }
        }
        private string _UnitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _UnitId; }
            set { _UnitId = value; }
        }
        private byte _State = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _State; }
            set { _State = value; }
        }
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
