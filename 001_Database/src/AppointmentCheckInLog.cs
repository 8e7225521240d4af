/*
 * Holds one appointment and check-in record as a data contract. Each private field starts as an
 * empty string, false, or a constant from DefaultValue, and exactly one public DataMember property
 * reads and writes it unchanged. Callers fill an instance by assignment, and a serializer reads or
 * writes it through the properties. No property validates, converts or links to another, so null
 * text, any date and any number pass straight through. The first seven members and the last three
 * match the sibling log classes in name and type, so code that handles them by property name works
 * on every one of these logs.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Name or Namespace argument, the contract takes the class name and a namespace built
    /// from the CLR namespace Database. Renaming or moving the class therefore changes the contract
    /// that the other side must match.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class AppointmentCheckInLog
    {
        /// <summary>
        /// These initialisers run only when the object is created with new. DataContractSerializer
        /// builds instances without running constructors or field initialisers, so a member missing
        /// from incoming data comes back as null, false, zero or DateTime.MinValue instead of these
        /// values.
        /// </summary>
        private string _recordId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        /// <summary>
        /// DateTime is a value type and cannot be null, so unset dates hold
        /// DefaultValue.DefaultValueForNullDate. Code that asks whether a date was filled in must
        /// compare against that same constant.
        /// </summary>
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _recordRemark = string.Empty;
        private string _userId = string.Empty;
        private string _appointmentId = string.Empty;
        private string _detailId = string.Empty;
        private string _openid = string.Empty;
        private string _reportName = string.Empty;
        private string _dybid = string.Empty;
        private bool _appointed = false;
        private DateTime _appointmentTime = DefaultValue.DefaultValueForNullDate;
        private bool _appointmentCancelled = false;
        private DateTime _appointmentCancelTime = DefaultValue.DefaultValueForNullDate;
        private string _appointmentCancelReason = string.Empty;
        private bool _checkedIn = false;
        private DateTime _checkInTime = DefaultValue.DefaultValueForNullDate;
        private int _score = DefaultValue.DefaultValueForInt;
        private string _comment = string.Empty;
        private string _remark = string.Empty;
        private string _unitId = string.Empty;
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
       

        /// <summary>
        /// The fields carry no DataMember, so only the properties are serialized. DataMember
        /// without Name uses the property name exactly as written, and member names are
        /// case-sensitive, so status, openid, dybid and last_modified go out in lower case.
        /// Renaming a property stops data written under the old name from binding to it.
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
        public string AppointmentId
        {
            get{return _appointmentId;}
            set {_appointmentId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string DetailId
        {
            get{return _detailId;}
            set {_detailId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string openid
        {
            get{return _openid;}
            set {_openid = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ReportName
        {
            get{return _reportName;}
            set {_reportName = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string dybid
        {
            get{return _dybid;}
            set {_dybid = value;}
        }
        /// <summary>
        /// Appointed and AppointmentTime are independent, so setting one leaves the other as it
        /// was. AppointmentCancelled with AppointmentCancelTime, and CheckedIn with CheckInTime,
        /// work the same way, so the caller must keep each pair consistent.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool Appointed
        {
            get{return _appointed;}
            set {_appointed = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime AppointmentTime
        {
            get{return _appointmentTime;}
            set {_appointmentTime = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public bool AppointmentCancelled
        {
            get{return _appointmentCancelled;}
            set {_appointmentCancelled = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime AppointmentCancelTime
        {
            get{return _appointmentCancelTime;}
            set {_appointmentCancelTime = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string AppointmentCancelReason
        {
            get{return _appointmentCancelReason;}
            set {_appointmentCancelReason = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public bool CheckedIn
        {
            get{return _checkedIn;}
            set {_checkedIn = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime CheckInTime
        {
            get{return _checkInTime;}
            set {_checkInTime = value;}
        }
        /// <summary>
        /// Score starts at DefaultValue.DefaultValueForInt and accepts any int with no range check.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public int Score
        {
            get{return _score;}
            set {_score = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string Comment
        {
            get{return _comment;}
            set {_comment = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string Remark
        {
            get{return _remark;}
            set {_remark = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            get{return _unitId;}
            set {_unitId = value;}
        }
        /// <summary>
        /// State is a byte, so it holds 0 to 255. Assigning an int needs an explicit cast, and in
        /// an unchecked context casting 256 stores 0.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte State
        {
            get{return _state;}
            set {_state = value;}
        }
        /// <summary>
        /// Nothing in this class refreshes last_modified when another property changes, so the
        /// caller must set it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            get{return _last_modified;}
            set {_last_modified = value;}
        }
    }
}
