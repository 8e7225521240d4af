/*
 * Holds one epidemic case record as a data contract. Each private field is initialised to an empty
 * string, false, or a DefaultValue constant, and exactly one public DataMember property exposes it
 * with a plain get and set. Callers build an instance by assigning properties, and a serializer
 * moves it through those same properties. The class computes nothing and does not cross-check any
 * field against another, for example a release flag against its date, or a reason id against its
 * text. Its first seven members and last three match the other log classes, so shared code can set
 * those by the same property names.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name and namespace come from the class name and the CLR namespace Database.
    /// Renaming the class or moving its namespace changes what a peer must send and accept.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class EpidemicBasicInfoLog
    {
        /// <summary>
        /// These initial values apply only to objects built with new. DataContractSerializer
        /// creates objects without running field initialisers, so members absent from the incoming
        /// data arrive as null, false, zero or DateTime.MinValue.
        /// </summary>
        private string _recordId = string.Empty;
        private string _operatorId = string.Empty;
        private string _operatorName = string.Empty;
        private DateTime _recordDate = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _recordRemark = string.Empty;
        private string _userId = string.Empty;
        private string _epidemicId = string.Empty;
        private string _groupId = string.Empty;
        private string _archiveId = string.Empty;
        private string _epidemicCode = string.Empty;
        private string _personName = string.Empty;
        private string _contactPhone = string.Empty;
        /// <summary>
        /// Both levels are bytes limited to 0 to 255 and start at DefaultValue.DefaultValueForByte,
        /// like _state. Nothing here maps a level number to a meaning.
        /// </summary>
        private byte _observationLevel = DefaultValue.DefaultValueForByte;
        private byte _quarantineLevel = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Every DateTime field starts at DefaultValue.DefaultValueForNullDate because a DateTime
        /// cannot be null. "Not set" therefore means equal to that constant, not a null check.
        /// </summary>
        private DateTime _closeContactDate = DefaultValue.DefaultValueForNullDate;
        private DateTime _quarantineStartDate = DefaultValue.DefaultValueForNullDate;
        private string _isolationPlan = string.Empty;
        private bool _travelHistoryFlag = false;
        private string _entryMethod = string.Empty;
        private string _abnormalNote = string.Empty;
        private string _supplementNote = string.Empty;
        private bool _foreignTravelFlag = false;
        private string _proposedReleaseReasonId = string.Empty;
        private string _proposedReleaseReason = string.Empty;
        private bool _released = false;
        private DateTime _releaseDate = DefaultValue.DefaultValueForNullDate;
        private string _releaseReasonId = string.Empty;
        private string _releaseReason = string.Empty;
        private string _jdysid = string.Empty;
        private string _releasingOfficer = string.Empty;
        private string _registrationMethod = string.Empty;
        private string _registrarOrgId = string.Empty;
        private string _registrarOrgName = string.Empty;
        private DateTime _registrationDate = DefaultValue.DefaultValueForNullDate;
        private string _registrar = string.Empty;
        private string _djrid = string.Empty;
        private bool _transferFlag = false;
        private DateTime _transferDate = DefaultValue.DefaultValueForNullDate;
        private string _transferNote = string.Empty;
        private string _transferBy = string.Empty;
        private string _gl_zzrid = string.Empty;
        private string _otherNote = string.Empty;
        private string _unitId = string.Empty;
        private byte _state = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
       

        /// <summary>
        /// Only these DataMember properties are serialized, because the fields are unmarked. Each
        /// wire name is the property name with its exact case, so status, jdysid, djrid and
        /// gl_zzrid stay lower case. Renaming one breaks binding for data written under the old
        /// name. With no Order set, members are written in alphabetical order.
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
        public string EpidemicId
        {
            get{return _epidemicId;}
            set {_epidemicId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string GroupId
        {
            get{return _groupId;}
            set {_groupId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ArchiveId
        {
            get{return _archiveId;}
            set {_archiveId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string EpidemicCode
        {
            get{return _epidemicCode;}
            set {_epidemicCode = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string PersonName
        {
            get{return _personName;}
            set {_personName = value;}
        }
        /// <summary>
        /// ContactPhone is free text, with no format or length check.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ContactPhone
        {
            get{return _contactPhone;}
            set {_contactPhone = value;}
        }
        /// <summary>
        /// A byte setter rejects values above 255 at compile time unless cast, and an unchecked
        /// cast wraps, so 300 cast to byte stores 44.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte ObservationLevel
        {
            get{return _observationLevel;}
            set {_observationLevel = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public byte QuarantineLevel
        {
            get{return _quarantineLevel;}
            set {_quarantineLevel = value;}
        }
        /// <summary>
        /// CloseContactDate and QuarantineStartDate are stored independently. No check ensures that
        /// one comes before the other, or that either was set.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime CloseContactDate
        {
            get{return _closeContactDate;}
            set {_closeContactDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime QuarantineStartDate
        {
            get{return _quarantineStartDate;}
            set {_quarantineStartDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string IsolationPlan
        {
            get{return _isolationPlan;}
            set {_isolationPlan = value;}
        }
        /// <summary>
        /// TravelHistoryFlag and ForeignTravelFlag are separate booleans, and neither affects the
        /// other or EntryMethod.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool TravelHistoryFlag
        {
            get{return _travelHistoryFlag;}
            set {_travelHistoryFlag = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string EntryMethod
        {
            get{return _entryMethod;}
            set {_entryMethod = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string AbnormalNote
        {
            get{return _abnormalNote;}
            set {_abnormalNote = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string SupplementNote
        {
            get{return _supplementNote;}
            set {_supplementNote = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public bool ForeignTravelFlag
        {
            get{return _foreignTravelFlag;}
            set {_foreignTravelFlag = value;}
        }
        /// <summary>
        /// Each reason is stored twice, as an id and as text, and nothing keeps the two in step.
        /// The same applies to ReleaseReasonId with ReleaseReason, and RegistrarOrgId with
        /// RegistrarOrgName.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public string ProposedReleaseReasonId
        {
            get{return _proposedReleaseReasonId;}
            set {_proposedReleaseReasonId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ProposedReleaseReason
        {
            get{return _proposedReleaseReason;}
            set {_proposedReleaseReason = value;}
        }
        /// <summary>
        /// Released does not set ReleaseDate, and ReleaseDate does not set Released. A caller that
        /// marks a release must assign both, or readers see a flag with an unset date.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool Released
        {
            get{return _released;}
            set {_released = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime ReleaseDate
        {
            get{return _releaseDate;}
            set {_releaseDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ReleaseReasonId
        {
            get{return _releaseReasonId;}
            set {_releaseReasonId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ReleaseReason
        {
            get{return _releaseReason;}
            set {_releaseReason = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string jdysid
        {
            get{return _jdysid;}
            set {_jdysid = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string ReleasingOfficer
        {
            get{return _releasingOfficer;}
            set {_releasingOfficer = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RegistrationMethod
        {
            get{return _registrationMethod;}
            set {_registrationMethod = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RegistrarOrgId
        {
            get{return _registrarOrgId;}
            set {_registrarOrgId = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string RegistrarOrgName
        {
            get{return _registrarOrgName;}
            set {_registrarOrgName = value;}
        }
        /// <summary>
        /// RegistrationDate starts at the null-date constant and is never filled in automatically
        /// from RecordDate or the time of creation.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime RegistrationDate
        {
            get{return _registrationDate;}
            set {_registrationDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string Registrar
        {
            get{return _registrar;}
            set {_registrar = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string djrid
        {
            get{return _djrid;}
            set {_djrid = value;}
        }
        /// <summary>
        /// TransferFlag, TransferDate, TransferNote and TransferBy are four independent members.
        /// Clearing the flag leaves the date, note and person unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public bool TransferFlag
        {
            get{return _transferFlag;}
            set {_transferFlag = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public DateTime TransferDate
        {
            get{return _transferDate;}
            set {_transferDate = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string TransferNote
        {
            get{return _transferNote;}
            set {_transferNote = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string TransferBy
        {
            get{return _transferBy;}
            set {_transferBy = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string gl_zzrid
        {
            get{return _gl_zzrid;}
            set {_gl_zzrid = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string OtherNote
        {
            get{return _otherNote;}
            set {_otherNote = value;}
        }
        [System.Runtime.Serialization.DataMember]
        public string UnitId
        {
            get{return _unitId;}
            set {_unitId = value;}
        }
        /// <summary>
        /// State is a byte, in the range 0 to 255, and no set of allowed values is enforced here.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public byte State
        {
            get{return _state;}
            set {_state = value;}
        }
        /// <summary>
        /// last_modified changes only when assigned. Setting other properties does not touch it.
        /// </summary>
        [System.Runtime.Serialization.DataMember]
        public DateTime last_modified
        {
            get{return _last_modified;}
            set {_last_modified = value;}
        }
    }
}
