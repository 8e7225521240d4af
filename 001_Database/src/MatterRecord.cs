/*
 * Holds one matter entry as a plain data-contract object: the log and ownership members shared
 * with the other records here, plus the matter's own id, occurrence date and description. Every
 * property is a bare get/set over a private field with no checks, so any value is accepted,
 * including null for strings.
 */
using System;

using System.Runtime.Serialization;

namespace Database
{
    #region MatterRecord
    /// <summary>
    /// With [DataContract] on the class, only the [DataMember] properties are serialized, under
    /// their own names. DataContractSerializer skips the constructor and field initializers when it
    /// reads an object back, so a member missing from the payload comes back null, zero or
    /// DateTime.MinValue rather than the defaults below.
    /// </summary>
    [DataContract]
    public class MatterRecord
    {
        #region 构造
        public MatterRecord()
        { }
        #endregion

        #region 字段
        string _logId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }

        string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }

        string _operatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _operatorName; }
            set { _operatorName = value; }
        }

        /// <summary>
        /// Dates start at the null-date constant from the DefaultValue class, so an unset date is
        /// found by comparing against that constant.
        /// </summary>
        DateTime _recordDate = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime RecordDate
        {
            get { return _recordDate; }
            set { _recordDate = value; }
        }

        string _status = string.Empty;
        /// <summary>
        /// The property name is lowercase and [DataMember] sets no Name, so the serialized element
        /// is "status". Renaming the property changes the wire name.
        /// </summary>
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        string _logRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _logRemark; }
            set { _logRemark = value; }
        }

        string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        string _matterId = string.Empty;
        [DataMember]
        public string MatterId
        {
            get { return _matterId; }
            set { _matterId = value; }
        }

        string _wardId = string.Empty;
        [DataMember]
        public string WardId
        {
            get { return _wardId; }
            set { _wardId = value; }
        }

        DateTime _occurredDate = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime OccurredDate
        {
            get { return _occurredDate; }
            set { _occurredDate = value; }
        }

        string _matterDescription = string.Empty;
        [DataMember]
        public string MatterDescription
        {
            get { return _matterDescription; }
            set { _matterDescription = value; }
        }

        string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// RecordState is a byte, so values 0 to 255 fit; this class gives none of them a meaning.
        /// </summary>
        byte _recordState = dorrevanStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte RecordState
        {
            get { return _recordState; }
            set { _recordState = value; }
        }

        DateTime _last_modified = dorrevanStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion
    }
    #endregion

}
