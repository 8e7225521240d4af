/*
 * Holds one child's report record as a serializable set of values. It covers the child's name,
 * size and defect, the birth place, family contact details, attached photos and materials, the
 * reporter, and the usual status, audit and sync fields. Every value sits in a private field
 * behind one [DataMember] property that passes it straight through, so no member derives from or
 * updates another. New instances start from empty strings, false flags and DefaultValue constants.
 * Deserialized instances skip those initializers, so absent members arrive as null, zero, false or
 * default(DateTime).
 */
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// With no Name or Order on any [DataMember], the serialized member names are the property
    /// names in alphabetical order. Adding, renaming or removing a property changes what readers of
    /// stored or transmitted data must expect.
    /// </summary>
    [DataContract]
    public class ChildRecord
    {
        public ChildRecord()
        {
        }

        /// <summary>
        /// ChildId and UserId are plain strings with no format or uniqueness check here. Duplicates
        /// or empty values are accepted as given.
        /// </summary>
        private string _childId = string.Empty;
        private string _userId = string.Empty;
        /// <summary>
        /// FatherAge is a byte, so it holds 0 to 255; assigning a larger int needs an explicit cast
        /// by the caller. It starts at DefaultValue.DefaultValueForByte rather than at a guaranteed
        /// zero.
        /// </summary>
        private byte _fatherAge = DefaultValue.DefaultValueForByte;
        private string _fatherEthnicity = string.Empty;
        private string _homeAddress = string.Empty;
        /// <summary>
        /// The contact fields are free text with no format check. A postal code or phone number is
        /// stored exactly as supplied, including an empty string.
        /// </summary>
        private string _homePostalCode = string.Empty;
        private string _homePhone = string.Empty;
        private string _mobilePhone = string.Empty;
        private string _childName = string.Empty;
        /// <summary>
        /// Weight and height are strings, not numbers, so no unit or numeric range is enforced.
        /// Code doing arithmetic with them must parse them itself and handle text that does not
        /// parse.
        /// </summary>
        private string _childWeight = string.Empty;
        private string _childHeight = string.Empty;
        /// <summary>
        /// Defect and birth place each come as a code and a name stored separately. Nothing here
        /// checks that a name matches its code; changing DefectCode leaves DefectName as it was.
        /// </summary>
        private string _defectCode = string.Empty;
        private string _defectName = string.Empty;
        private string _birthPlaceCode = string.Empty;
        private string _birthPlaceName = string.Empty;
        /// <summary>
        /// AuxiliaryPhotos and AuxiliaryPhotoCount are independent. Assigning a new AuxiliaryPhotos
        /// string leaves the count at its old value, for example DefaultValue.DefaultValueForInt on
        /// a new instance. The same holds for OtherMaterials and OtherMaterialCount.
        /// </summary>
        private string _auxiliaryPhotos = string.Empty;
        private int _auxiliaryPhotoCount = DefaultValue.DefaultValueForInt;
        private string _otherMaterials = string.Empty;
        private int _otherMaterialCount = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// DiagnosisLevel and DiagnosisLevelOther are both stored as given, and neither is cleared
        /// when the other is set.
        /// </summary>
        private string _diagnosisLevel = string.Empty;
        private string _diagnosisLevelOther = string.Empty;
        private string _reporterName = string.Empty;
        private string _reporterTitle = string.Empty;
        private string _reportingUnit = string.Empty;
        /// <summary>
        /// ReportTime is a DateTime starting at DefaultValue.DefaultValueForNullDate, like the
        /// audit dates below. An unset test compares against that constant on a built instance, and
        /// against default(DateTime) after deserialization of data lacking it.
        /// </summary>
        private System.DateTime _reportTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Status is an unchecked byte; any value from 0 to 255 is stored.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        private System.DateTime _revisionDate = DefaultValue.DefaultValueForNullDate;
        private string _createdById = string.Empty;
        private string _createdByName = string.Empty;
        private System.DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _updatedByName = string.Empty;
        /// <summary>
        /// The deletion fields do not affect InUse, Status or SyncDeleted. Each one is set
        /// separately by whoever deletes the record.
        /// </summary>
        private System.DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _deletedById = string.Empty;
        private string _deletedByName = string.Empty;
        private string _deleteReason = string.Empty;
        private bool _inUse = false;
        private string _createdMachineId = string.Empty;
        private string _machineId = string.Empty;
        /// <summary>
        /// last_modified keeps its underscored name on both field and property, and that exact name
        /// is the serialized member name.
        /// </summary>
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private bool _syncDeleted = false;

        /// <summary>
        /// All properties from here on are pass-throughs; a setter given null stores null and
        /// replaces the string.Empty start value.
        /// </summary>
        [DataMember]
        public string ChildId
        {
            get { return _childId; }
            set { _childId = value; }
        }

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public byte FatherAge
        {
            get { return _fatherAge; }
            set { _fatherAge = value; }
        }

        [DataMember]
        public string FatherEthnicity
        {
            get { return _fatherEthnicity; }
            set { _fatherEthnicity = value; }
        }

        [DataMember]
        public string HomeAddress
        {
            get { return _homeAddress; }
            set { _homeAddress = value; }
        }

        [DataMember]
        public string HomePostalCode
        {
            get { return _homePostalCode; }
            set { _homePostalCode = value; }
        }

        [DataMember]
        public string HomePhone
        {
            get { return _homePhone; }
            set { _homePhone = value; }
        }

        [DataMember]
        public string MobilePhone
        {
            get { return _mobilePhone; }
            set { _mobilePhone = value; }
        }

        [DataMember]
        public string ChildName
        {
            get { return _childName; }
            set { _childName = value; }
        }

        [DataMember]
        public string ChildWeight
        {
            get { return _childWeight; }
            set { _childWeight = value; }
        }

        [DataMember]
        public string ChildHeight
        {
            get { return _childHeight; }
            set { _childHeight = value; }
        }

        [DataMember]
        public string DefectCode
        {
            get { return _defectCode; }
            set { _defectCode = value; }
        }

        [DataMember]
        public string DefectName
        {
            get { return _defectName; }
            set { _defectName = value; }
        }

        [DataMember]
        public string BirthPlaceCode
        {
            get { return _birthPlaceCode; }
            set { _birthPlaceCode = value; }
        }

        [DataMember]
        public string BirthPlaceName
        {
            get { return _birthPlaceName; }
            set { _birthPlaceName = value; }
        }

        [DataMember]
        public string AuxiliaryPhotos
        {
            get { return _auxiliaryPhotos; }
            set { _auxiliaryPhotos = value; }
        }

        /// <summary>
        /// The setter accepts any int, including negative values, and is not recomputed from
        /// AuxiliaryPhotos.
        /// </summary>
        [DataMember]
        public int AuxiliaryPhotoCount
        {
            get { return _auxiliaryPhotoCount; }
            set { _auxiliaryPhotoCount = value; }
        }

        [DataMember]
        public string OtherMaterials
        {
            get { return _otherMaterials; }
            set { _otherMaterials = value; }
        }

        [DataMember]
        public int OtherMaterialCount
        {
            get { return _otherMaterialCount; }
            set { _otherMaterialCount = value; }
        }

        [DataMember]
        public string DiagnosisLevel
        {
            get { return _diagnosisLevel; }
            set { _diagnosisLevel = value; }
        }

        [DataMember]
        public string DiagnosisLevelOther
        {
            get { return _diagnosisLevelOther; }
            set { _diagnosisLevelOther = value; }
        }

        [DataMember]
        public string ReporterName
        {
            get { return _reporterName; }
            set { _reporterName = value; }
        }

        [DataMember]
        public string ReporterTitle
        {
            get { return _reporterTitle; }
            set { _reporterTitle = value; }
        }

        [DataMember]
        public string ReportingUnit
        {
            get { return _reportingUnit; }
            set { _reportingUnit = value; }
        }

        /// <summary>
        /// Reading ReportTime returns the stored value unchanged, with no conversion between local
        /// and UTC time.
        /// </summary>
        [DataMember]
        public System.DateTime ReportTime
        {
            get { return _reportTime; }
            set { _reportTime = value; }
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

        [DataMember]
        public System.DateTime RevisionDate
        {
            get { return _revisionDate; }
            set { _revisionDate = value; }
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

        /// <summary>
        /// A change to this property's name would also rename the serialized member.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        /// <summary>
        /// SyncDeleted only stores the flag; setting it true leaves InUse and the deletion fields
        /// untouched.
        /// </summary>
        [DataMember]
        public bool SyncDeleted
        {
            get { return _syncDeleted; }
            set { _syncDeleted = value; }
        }
    }
}
