/*
 * Holds the answers to one food intake survey for a child, one free-text value per food group plus
 * notes, as a serializable record. UserId, SurveyId and ChildId link the entry to its user, survey
 * and child, though nothing here checks them. Every field sits behind a [DataMember] pass-through
 * property, so setting one value never alters another. The trailing status, audit and sync fields
 * follow the same pattern and defaults as the other record types in this namespace.
 */
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Members are serialized under their property names, alphabetically, because no Name or Order
    /// is given. Only [DataMember] properties are included.
    /// </summary>
    [DataContract]
    public class FoodIntakeRecord
    {
        public FoodIntakeRecord()
        {
        }

        private string _userId = string.Empty;
        /// <summary>
        /// SurveyId and ChildId are separate strings. The class does not require either one to be
        /// non-empty before the record is used or serialized.
        /// </summary>
        private string _surveyId = string.Empty;
        private string _childId = string.Empty;
        /// <summary>
        /// Each food group is free text, so amounts or frequencies are not parsed or validated
        /// here. An unanswered group stays string.Empty on a new instance, or null if it was absent
        /// from deserialized data.
        /// </summary>
        private string _stapleFood = string.Empty;
        private string _nuts = string.Empty;
        private string _otherFood = string.Empty;
        private string _eggs = string.Empty;
        private string _vegetables = string.Empty;
        private string _tubers = string.Empty;
        private string _soyProducts = string.Empty;
        private string _meat = string.Empty;
        private string _fish = string.Empty;
        private string _offal = string.Empty;
        private string _dairy = string.Empty;
        private string _fruit = string.Empty;
        /// <summary>
        /// OtherNotes is independent of OtherFood; filling one does not copy or clear the other.
        /// </summary>
        private string _otherNotes = string.Empty;
        /// <summary>
        /// Status starts at DefaultValue.DefaultValueForByte and accepts any byte from 0 to 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        private string _unitId = string.Empty;
        /// <summary>
        /// Dates start at DefaultValue.DefaultValueForNullDate on construction but at
        /// default(DateTime) when missing from deserialized input. A check for an unset date needs
        /// to allow for both.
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
        /// InUse and SyncDeleted start false and are never changed by the deletion fields above.
        /// </summary>
        private bool _inUse = false;
        private string _createdMachineId = string.Empty;
        private string _machineId = string.Empty;
        /// <summary>
        /// The serialized member name is last_modified exactly as written here.
        /// </summary>
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        private bool _syncDeleted = false;

        /// <summary>
        /// Every property below stores or returns its field unchanged, with no null check, trimming
        /// or side effect.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public string SurveyId
        {
            get { return _surveyId; }
            set { _surveyId = value; }
        }

        [DataMember]
        public string ChildId
        {
            get { return _childId; }
            set { _childId = value; }
        }

        [DataMember]
        public string StapleFood
        {
            get { return _stapleFood; }
            set { _stapleFood = value; }
        }

        [DataMember]
        public string Nuts
        {
            get { return _nuts; }
            set { _nuts = value; }
        }

        [DataMember]
        public string OtherFood
        {
            get { return _otherFood; }
            set { _otherFood = value; }
        }

        [DataMember]
        public string Eggs
        {
            get { return _eggs; }
            set { _eggs = value; }
        }

        [DataMember]
        public string Vegetables
        {
            get { return _vegetables; }
            set { _vegetables = value; }
        }

        [DataMember]
        public string Tubers
        {
            get { return _tubers; }
            set { _tubers = value; }
        }

        [DataMember]
        public string SoyProducts
        {
            get { return _soyProducts; }
            set { _soyProducts = value; }
        }

        [DataMember]
        public string Meat
        {
            get { return _meat; }
            set { _meat = value; }
        }

        [DataMember]
        public string Fish
        {
            get { return _fish; }
            set { _fish = value; }
        }

        [DataMember]
        public string Offal
        {
            get { return _offal; }
            set { _offal = value; }
        }

        [DataMember]
        public string Dairy
        {
            get { return _dairy; }
            set { _dairy = value; }
        }

        [DataMember]
        public string Fruit
        {
            get { return _fruit; }
            set { _fruit = value; }
        }

        /// <summary>
        /// Assigning null here replaces the empty-string start value with null.
        /// </summary>
        [DataMember]
        public string OtherNotes
        {
            get { return _otherNotes; }
            set { _otherNotes = value; }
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

        /// <summary>
        /// Renaming this property would rename the serialized member as well.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        /// <summary>
        /// Setting SyncDeleted only stores the flag and leaves the other fields unchanged.
        /// </summary>
        [DataMember]
        public bool SyncDeleted
        {
            get { return _syncDeleted; }
            set { _syncDeleted = value; }
        }
    }
}
