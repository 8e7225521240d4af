/*
 * Holds one diagnosis entry for a child as a mutable data carrier that a DataContractSerializer
 * can write and read. Each private field has exactly one [DataMember] property, and its getter and
 * setter pass the value straight through, so no property validates, converts or touches another
 * field. A new instance starts with empty strings, false flags, and byte and DateTime values taken
 * from DefaultValue. Deserialization runs neither the constructor nor these initializers, so a
 * member missing from the input comes back as null, zero, false or default(DateTime).
 */
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: only members tagged [DataMember] are written. No
    /// Name or Order is given, so each member goes under its property name and members are ordered
    /// alphabetically. Renaming a property therefore changes the serialized form.
    /// </summary>
    [DataContract]
    public class ChildDiagnosis
    {
        public ChildDiagnosis()
        {
        }

        /// <summary>
        /// Strings start as string.Empty rather than null, so a freshly built instance can be read
        /// without null checks. A setter can still store null, because none of them checks its
        /// value.
        /// </summary>
        private string _userId = string.Empty;
        private string _doctorId = string.Empty;
        private string _childId = string.Empty;
        private string _icd10Code = string.Empty;
        private string _icd10Name = string.Empty;
        private string _bodyPart = string.Empty;
        private string _diagnosis = string.Empty;
        private string _category = string.Empty;
        private string _doctorName = string.Empty;
        /// <summary>
        /// The diagnosis time is free text, not a DateTime like the audit dates below. No format is
        /// enforced, and an unset value is the empty string rather than a date default.
        /// </summary>
        private string _diagnosisTime = string.Empty;
        /// <summary>
        /// The three source bytes start at DefaultValue.DefaultValueForByte, whatever that constant
        /// holds. A test for "not chosen" has to compare against that constant rather than assume
        /// zero. They are independent, so any number of them, including none, can be set.
        /// </summary>
        private byte _diagnosisSourceCode = DefaultValue.DefaultValueForByte;
        private byte _diagnosisSourceDoctor = DefaultValue.DefaultValueForByte;
        private byte _diagnosisSourceTeam = DefaultValue.DefaultValueForByte;
        private string _diagnosisBasis = string.Empty;
        private string _diagnosisBasisExam = string.Empty;
        private string _diagnosisBasisExamOther = string.Empty;
        private string _diagnosisBasisOther = string.Empty;
        private string _remarks = string.Empty;
        /// <summary>
        /// Status is a raw byte with no range check, so any value from 0 to 255 is accepted. Its
        /// meaning is not fixed by this class.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// Every DateTime field starts at DefaultValue.DefaultValueForNullDate, so an "unset" test
        /// on a built instance compares against that constant. After deserialization an absent date
        /// is default(DateTime) instead, which need not equal it.
        /// </summary>
        private System.DateTime _revisionDate = DefaultValue.DefaultValueForNullDate;
        private System.DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private System.DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        private System.DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _deletedById = string.Empty;
        private string _deletedByName = string.Empty;
        private string _deleteReason = string.Empty;
        /// <summary>
        /// Setting DeletedDate, DeletedById or DeleteReason does not change InUse, SyncDeleted or
        /// Status. A caller marking the record deleted sets each of them itself.
        /// </summary>
        private bool _inUse = false;
        private string _createdMachineId = string.Empty;
        private string _machineId = string.Empty;
        /// <summary>
        /// The lower-case, underscored name is kept on the property too, so the serialized member
        /// is also called last_modified. Changing it breaks matching with data written under the
        /// old name.
        /// </summary>
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private bool _syncDeleted = false;

        /// <summary>
        /// Each property below only stores or returns its field. The [DataMember] attribute is what
        /// carries the value through the serializer, and removing it drops that value from anything
        /// sent or stored that way.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public string DoctorId
        {
            get { return _doctorId; }
            set { _doctorId = value; }
        }

        [DataMember]
        public string ChildId
        {
            get { return _childId; }
            set { _childId = value; }
        }

        [DataMember]
        public string Icd10Code
        {
            get { return _icd10Code; }
            set { _icd10Code = value; }
        }

        [DataMember]
        public string Icd10Name
        {
            get { return _icd10Name; }
            set { _icd10Name = value; }
        }

        [DataMember]
        public string BodyPart
        {
            get { return _bodyPart; }
            set { _bodyPart = value; }
        }

        [DataMember]
        public string Diagnosis
        {
            get { return _diagnosis; }
            set { _diagnosis = value; }
        }

        [DataMember]
        public string Category
        {
            get { return _category; }
            set { _category = value; }
        }

        [DataMember]
        public string DoctorName
        {
            get { return _doctorName; }
            set { _doctorName = value; }
        }

        [DataMember]
        public string DiagnosisTime
        {
            get { return _diagnosisTime; }
            set { _diagnosisTime = value; }
        }

        [DataMember]
        public byte DiagnosisSourceCode
        {
            get { return _diagnosisSourceCode; }
            set { _diagnosisSourceCode = value; }
        }

        [DataMember]
        public byte DiagnosisSourceDoctor
        {
            get { return _diagnosisSourceDoctor; }
            set { _diagnosisSourceDoctor = value; }
        }

        [DataMember]
        public byte DiagnosisSourceTeam
        {
            get { return _diagnosisSourceTeam; }
            set { _diagnosisSourceTeam = value; }
        }

        [DataMember]
        public string DiagnosisBasis
        {
            get { return _diagnosisBasis; }
            set { _diagnosisBasis = value; }
        }

        [DataMember]
        public string DiagnosisBasisExam
        {
            get { return _diagnosisBasisExam; }
            set { _diagnosisBasisExam = value; }
        }

        [DataMember]
        public string DiagnosisBasisExamOther
        {
            get { return _diagnosisBasisExamOther; }
            set { _diagnosisBasisExamOther = value; }
        }

        [DataMember]
        public string DiagnosisBasisOther
        {
            get { return _diagnosisBasisOther; }
            set { _diagnosisBasisOther = value; }
        }

        [DataMember]
        public string Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }

        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// RevisionDate, UpdatedDate and last_modified are separate fields. Assigning one never
        /// moves the others, so each is set explicitly when the entry changes.
        /// </summary>
        [DataMember]
        public System.DateTime RevisionDate
        {
            get { return _revisionDate; }
            set { _revisionDate = value; }
        }

        [DataMember]
        public System.DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }

        [DataMember]
        public string CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }

        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }

        [DataMember]
        public System.DateTime UpdatedDate
        {
            get { return _updatedDate; }
            set { _updatedDate = value; }
        }

        [DataMember]
        public string UpdatedByName
        {
            get { return _updatedByName; }
            set { _updatedByName = value; }
        }

        [DataMember]
        public System.DateTime DeletedDate
        {
            get { return _deletedDate; }
            set { _deletedDate = value; }
        }

        [DataMember]
        public string DeletedById
        {
            get { return _deletedById; }
            set { _deletedById = value; }
        }

        [DataMember]
        public string DeletedByName
        {
            get { return _deletedByName; }
            set { _deletedByName = value; }
        }

        [DataMember]
        public string DeleteReason
        {
            get { return _deleteReason; }
            set { _deleteReason = value; }
        }

        [DataMember]
        public bool InUse
        {
            get { return _inUse; }
            set { _inUse = value; }
        }

        [DataMember]
        public string CreatedMachineId
        {
            get { return _createdMachineId; }
            set { _createdMachineId = value; }
        }

        [DataMember]
        public string MachineId
        {
            get { return _machineId; }
            set { _machineId = value; }
        }

        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        /// <summary>
        /// The setter only stores the flag, with no effect on InUse or the deletion fields.
        /// </summary>
        [DataMember]
        public bool SyncDeleted
        {
            get { return _syncDeleted; }
            set { _syncDeleted = value; }
        }
    }
}
