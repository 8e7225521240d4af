/*
 * Holds one resident management record as a data contract. Each private field is initialised to an
 * empty string, false, or a DefaultValue constant, and is exposed by exactly one public DataMember
 * property with a plain get and set. Values go in and come out unchanged, with no validation,
 * derived values, or links between flags and their dates. The first seven members and the last
 * three repeat the layout shared by the other log classes, so code can fill those the same way for
 * each log.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Without a Name or Namespace argument, the contract is named after the class and the CLR
    /// namespace Database. Both must stay fixed for existing peers to keep matching.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class ResidentBasicInfoLog
    {
        /// <summary>
        /// Field initialisers run only on construction with new. Objects produced by
        /// DataContractSerializer skip them, so fields missing from the input hold null, false,
        /// zero or DateTime.MinValue.
        /// </summary>
        private string _recordId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _recordRemark = string.Empty;
        private string _userId = string.Empty;
        private string _archiveId = string.Empty;
        private string _groupId = string.Empty;
        private DateTime _managedDate = DefaultValue.DefaultValueForNullDate;
        private byte _currentAge = DefaultValue.DefaultValueForByte;
        private string _contactPhone = string.Empty;
        private string _workUnit = string.Empty;
        private string _managingUnitName = string.Empty;
        private string _gldwid = string.Empty;
        private string _manager = string.Empty;
        private string _glrid = string.Empty;
        private string _stateinfo = string.Empty;
        private bool _registered = false;
        private DateTime _registrationDate = DefaultValue.DefaultValueForNullDate;
        private string _registrationNote = string.Empty;
        private bool _closed = false;
        private DateTime _closureDate = DefaultValue.DefaultValueForNullDate;
        private string _closureReason = string.Empty;
        private string _unitId = string.Empty;
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
       

        /// <summary>
        /// Only these properties are serialized, because the backing fields carry no DataMember.
        /// The wire name is the property name with its exact case, so gldwid, glrid and stateinfo
        /// travel as written. Renaming one stops old data from filling it.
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
        public string ArchiveId
        {
            get{return _archiveId;}
            set {_archiveId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string GroupId
        {
            get{return _groupId;}
            set {_groupId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime ManagedDate
        {
            get{return _managedDate;}
            set {_managedDate = value;}
        }
        /// <summary>
        /// CurrentAge is stored, not computed from any date, so it stays at whatever was last
        /// assigned. As a byte it holds 0 to 255, and an unchecked cast of a larger int wraps; for
        /// example, 256 becomes 0.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte CurrentAge
        {
            get{return _currentAge;}
            set {_currentAge = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ContactPhone
        {
            get{return _contactPhone;}
            set {_contactPhone = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string WorkUnit
        {
            get{return _workUnit;}
            set {_workUnit = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ManagingUnitName
        {
            get{return _managingUnitName;}
            set {_managingUnitName = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string gldwid
        {
            get{return _gldwid;}
            // stateinfo is plain text, separate from the byte State below, and setting one does
            // not change the other.
            set {_gldwid = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string Manager
        {
            get{return _manager;}
            set {_manager = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string glrid
        {
            get{return _glrid;}
            set {_glrid = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string stateinfo
        {
            get{return _stateinfo;}
            set {_stateinfo = value;}
        }
        /// <summary>
        /// Registered and RegistrationDate are independent, so a caller that sets the flag must
        /// also set the date. Otherwise the date keeps DefaultValue.DefaultValueForNullDate.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool Registered
        {
            get{return _registered;}
            set {_registered = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime RegistrationDate
        {
            get{return _registrationDate;}
            set {_registrationDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RegistrationNote
        {
            get{return _registrationNote;}
            set {_registrationNote = value;}
        }
        /// <summary>
        /// Closed, ClosureDate and ClosureReason are not linked. Setting Closed to false does not
        /// clear the date or reason, and a reason can be set while Closed stays false.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool Closed
        {
            get{return _closed;}
            set {_closed = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime ClosureDate
        {
            get{return _closureDate;}
            set {_closureDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ClosureReason
        {
            get{return _closureReason;}
            set {_closureReason = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            get{return _unitId;}
            set {_unitId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public byte State
        {
            get{return _state;}
            set {_state = value;}
        }
        /// <summary>
        /// Nothing here updates last_modified when another property changes, so the caller must
        /// assign it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            get{return _last_modified;}
            set {_last_modified = value;}
        }
    }
}
