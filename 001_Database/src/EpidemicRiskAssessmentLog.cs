/*
 * Holds one risk-assessment entry for an epidemic record as a data contract. Each private field
 * has a default and one public DataMember property with a plain get and set, so the class stores
 * values and computes nothing. EpidemicId is plain text that the class never checks against any
 * other record. The first seven and last three members repeat the shared log layout used by the
 * sibling classes.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name comes from the class name and the CLR namespace Database, so renaming or
    /// moving the class changes the contract.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class EpidemicRiskAssessmentLog
    {
        /// <summary>
        /// DataContractSerializer does not run these initialisers when deserializing. Missing
        /// members therefore stay null, false, zero or DateTime.MinValue rather than these
        /// defaults.
        /// </summary>
        private string _recordId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _recordRemark = string.Empty;
        private string _userId = string.Empty;
        private string _riskId = string.Empty;
        private string _epidemicId = string.Empty;
        private string _judgmentId = string.Empty;
        private string _judgmentName = string.Empty;
        private string _judgment = string.Empty;
        private string _riskRemark = string.Empty;
        private string _recordedBy = string.Empty;
        private string _recordedById = string.Empty;
        private DateTime _recordedDate = DefaultValue.DefaultValueForNullDate;
        private string _unitId = string.Empty;
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
       

        /// <summary>
        /// Property names are the wire names, with case preserved, so status and last_modified go
        /// out in lower case. Renaming a property drops data stored under the old name.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string RecordId
        {
            get{return _recordId;}
            set {_recordId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string OperatorId
        {
            get{return _operatorId;}
            set {_operatorId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string OperatorName
        {
            get{return _operatorName;}
            set {_operatorName = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime RecordDate
        {
            get{return _recordDate;}
            set {_recordDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string status
        {
            get{return _status;}
            set {_status = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RecordRemark
        {
            get{return _recordRemark;}
            set {_recordRemark = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UserId
        {
            get{return _userId;}
            set {_userId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RiskId
        {
            get{return _riskId;}
            set {_riskId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string EpidemicId
        {
            get{return _epidemicId;}
            set {_epidemicId = value;}
        }
        /// <summary>
        /// JudgmentId, JudgmentName and Judgment are three separate strings with nothing tying them
        /// together. Updating one leaves the others as they were.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string JudgmentId
        {
            get{return _judgmentId;}
            set {_judgmentId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string JudgmentName
        {
            get{return _judgmentName;}
            set {_judgmentName = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string Judgment
        {
            get{return _judgment;}
            set {_judgment = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RiskRemark
        {
            get{return _riskRemark;}
            set {_riskRemark = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RecordedBy
        {
            get{return _recordedBy;}
            set {_recordedBy = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RecordedById
        {
            get{return _recordedById;}
            set {_recordedById = value;}
        }
        /// <summary>
        /// RecordedDate and RecordDate are distinct fields, and neither is copied into the other.
        /// Both start at DefaultValue.DefaultValueForNullDate until assigned.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime RecordedDate
        {
            get{return _recordedDate;}
            set {_recordedDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            get{return _unitId;}
            set {_unitId = value;}
        }
        /// <summary>
        /// State accepts only 0 to 255 as a byte, and no code here restricts it further.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte State
        {
            get{return _state;}
            set {_state = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            get{return _last_modified;}
            set {_last_modified = value;}
        }
    }
}
