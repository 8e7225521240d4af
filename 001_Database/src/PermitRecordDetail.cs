/*
 * Carries one permit log entry as a WCF data contract. Each of its twelve public properties is a
 * plain get/set over a private field, with no logic. Each is marked [DataMember], so
 * DataContractSerializer writes it under its exact property name. The leading log fields and the
 * trailing UnitId, State and last_modified also appear in the other two classes here.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class PermitRecordDetail
    {
        /// <summary>
        /// Field initializers run before this empty body only when the class is built with new.
        /// DataContractSerializer creates instances without running either, so a member missing
        /// from incoming data stays null or default(T), not string.Empty.
        /// </summary>
        public PermitRecordDetail()
        {
        }
        
        string _LogId = string.Empty;
        [DataMember]
        public string LogId
        {
            get { return _LogId; }
            set { _LogId = value; }
        }

        string _OperatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _OperatorId; }
            set { _OperatorId = value; }
        }

        string _OperatorName = string.Empty;
        [DataMember]
        public string OperatorName
        {
            get { return _OperatorName; }
            set { _OperatorName = value; }
        }

        DateTime _LogDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime LogDate
        {
            get { return _LogDate; }
            set { _LogDate = value; }
        }

        /// <summary>
        /// The wire name is the property name exactly as written, lowercase status included.
        /// Renaming any property changes the contract other endpoints read.
        /// </summary>
        string _status = string.Empty;
        [DataMember]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        string _LogRemark = string.Empty;
        [DataMember]
        public string LogRemark
        {
            get { return _LogRemark; }
            set { _LogRemark = value; }
        }

        string _UserId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _UserId; }
            set { _UserId = value; }
        }

        string _SubjectId = string.Empty;
        [DataMember]
        public string SubjectId
        {
            get { return _SubjectId; }
            set { _SubjectId = value; }
        }

        string _PermitId = string.Empty;
        [DataMember]
        public string PermitId
        {
            get { return _PermitId; }
            set { _PermitId = value; }
        }

        string _UnitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _UnitId; }
            set { _UnitId = value; }
        }

        /// <summary>
        /// State is a byte, so it holds 0 to 255, and the setter stores any of them.
        /// </summary>
        byte _State = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {
            get { return _State; }
            set { _State = value; }
        }

        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
