/*
 * Defines five data-contract record types. Each one carries a single row of descriptive strings,
 * audit members (who created, updated or deleted it and when), PrintTable, dybid, last_modified
 * and a byte Status. Every class is a plain mutable container: each public property reads and
 * writes its own private field, with no validation, conversion or side effect, and no property
 * reads another. Fields start at string.Empty, or at the DefaultValue constants from eroStandComm
 * for dates and the byte, so a newly constructed instance has no null strings. Because every
 * property carries DataMemberAttribute, a data-contract serializer writes and reads all of them
 * under their property names.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// OtherCodeRecord is keyed by DataId and IndicatorId and holds five descriptive strings,
    /// followed by the audit and bookkeeping members shared with the other classes.
    /// DataContractAttribute makes serialization opt-in, so only members marked DataMemberAttribute
    /// travel; a property added without that attribute is silently left out of the contract.
    /// </summary>
    [DataContractAttribute]
    public  class OtherCodeRecord
    {
        /// <summary>
        /// Strings default to string.Empty rather than null, so reading a new, unpopulated instance
        /// needs no null check; the setters do not keep this rule, so assigning null later stores
        /// null.
        /// </summary>
        private string _dataId=string.Empty;
        private string _indicatorId=string.Empty;
        /// <summary>
        /// The five descriptive strings are independent: no member checks, derives from or clears
        /// another, so any mix of filled and empty values is accepted.
        /// </summary>
        private string _otherHazardCode=string.Empty;
        private string _otherOccurrenceCause = string.Empty;
        private string _otherFactorCode = string.Empty;
        private string _otherProcessCode = string.Empty;
        private string _otherControlMeasure = string.Empty;
        /// <summary>
        /// Creator, updater and deleter members form three groups of id, name and date; each group
        /// is filled only by whoever assigns it, never by the class itself.
        /// </summary>
        private string _creatorId = string.Empty;
        private string _creatorName = string.Empty;
        /// <summary>
        /// Dates use DefaultValue.DefaultValueForNullDate instead of a nullable DateTime; test for
        /// "not set" by comparing with that constant, since nothing here ties it to
        /// default(DateTime).
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        private string _updaterId = string.Empty;
        private string _updaterName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _deleterId = string.Empty;
        private string _deleterName = string.Empty;
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// PrintTable, dybid, last_modified and Status close every class in this file with the same
        /// names and types, so they serialize under identical element names across all five
        /// contracts.
        /// </summary>
        private string _printTable=string.Empty;
        private string _dybid=string.Empty;
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Status is a byte, so it holds 0 through 255; converting a wider integer outside that
        /// range wraps in an unchecked context and throws in a checked one.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The constructor does nothing; the defaults come from the field initializers. A
        /// DataContractSerializer creates instances without running constructors or field
        /// initializers, so after deserialization any member missing from the payload is null,
        /// default(DateTime) or 0, not the defaults above.
        /// </summary>
        public OtherCodeRecord()
        {
        }

        /// <summary>
        /// No DataMemberAttribute sets Order, Name or IsRequired. A DataContractSerializer
        /// therefore writes members in alphabetical order of property name, not declaration order,
        /// and a missing member on input is not an error.
        /// </summary>
        [DataMemberAttribute]
        public string DataId
        {
            // Getters return the stored reference; strings are immutable, so a caller cannot
            // change the record through a returned value.
            get
            {
                return _dataId;
            }
            // Setters store the value exactly as given: no trimming, length limit or null check,
            // and no update to UpdatedDate, last_modified or any other audit member.
            set
            {
                _dataId = value;
            }
        }

        /// <summary>
        /// IndicatorId is a plain string like DataId; nothing here checks that either is set,
        /// unique or in any format, so an instance with both empty is valid to this class.
        /// </summary>
        [DataMemberAttribute]
        public string IndicatorId
        {
            get
            {
                return _indicatorId;
            }
            set
            {
                _indicatorId = value;
            }
        }

        /// <summary>
        /// OtherHazardCode is the member that OtherWorkpostRecord replaces with OtherWorkHazard;
        /// data moved between the two types must be mapped by hand, because the element names
        /// differ.
        /// </summary>
        [DataMemberAttribute]
        public string OtherHazardCode
        {
            get
            {
                return _otherHazardCode;
            }
            set
            {
                _otherHazardCode = value;
            }
        }

        /// <summary>
        /// OtherOccurrenceCause, OtherProcessCode and OtherControlMeasure keep the same names in
        /// OtherCodeRecord, OtherWorkpostRecord and OtherIndicatorRecord, so those values appear
        /// under the same element names in all three contracts.
        /// </summary>
        [DataMemberAttribute]
        public string OtherOccurrenceCause
        {
            get
            {
                return _otherOccurrenceCause;
            }
            set
            {
                _otherOccurrenceCause = value;
            }
        }

        [DataMemberAttribute]
        public string OtherFactorCode
        {
            get
            {
                return _otherFactorCode;
            }
            set
            {
                _otherFactorCode = value;
            }
        }

        [DataMemberAttribute]
        public string OtherProcessCode
        {
            get
            {
                return _otherProcessCode;
            }
            set
            {
                _otherProcessCode = value;
            }
        }

        [DataMemberAttribute]
        public string OtherControlMeasure
        {
            get
            {
                return _otherControlMeasure;
            }
            set
            {
                _otherControlMeasure = value;
            }
        }

        /// <summary>
        /// Setting CreatorId does not fill CreatorName or CreatedDate; a caller that records a
        /// creation must set all three itself, or the group is left partly at its defaults.
        /// </summary>
        [DataMemberAttribute]
        public string CreatorId
        {
            get
            {
                return _creatorId;
            }
            set
            {
                _creatorId = value;
            }
        }

        [DataMemberAttribute]
        public string CreatorName
        {
            get
            {
                return _creatorName;
            }
            set
            {
                _creatorName = value;
            }
        }

        /// <summary>
        /// CreatedDate is a writable property like the rest, so nothing stops it from being changed
        /// after creation or from being later than UpdatedDate.
        /// </summary>
        [DataMemberAttribute]
        public DateTime CreatedDate
        {
            get
            {
                return _createdDate;
            }
            set
            {
                _createdDate = value;
            }
        }

        /// <summary>
        /// The updater group is overwritten in place, so each instance keeps only the latest
        /// updater id, name and date; earlier values are lost on the next assignment.
        /// </summary>
        [DataMemberAttribute]
        public string UpdaterId
        {
            get
            {
                return _updaterId;
            }
            set
            {
                _updaterId = value;
            }
        }

        [DataMemberAttribute]
        public string UpdaterName
        {
            get
            {
                return _updaterName;
            }
            set
            {
                _updaterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime UpdatedDate
        {
            get
            {
                return _updatedDate;
            }
            set
            {
                _updatedDate = value;
            }
        }

        /// <summary>
        /// The deleter group only records a deletion: the class does not hide or lock an instance
        /// whose deleter fields are filled, and every other property stays readable and writable.
        /// </summary>
        [DataMemberAttribute]
        public string DeleterId
        {
            get
            {
                return _deleterId;
            }
            set
            {
                _deleterId = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterName
        {
            get
            {
                return _deleterName;
            }
            set
            {
                _deleterName = value;
            }
        }

        /// <summary>
        /// DeletedDate stays at DefaultValue.DefaultValueForNullDate until assigned, so comparing
        /// with that constant tells whether a deletion date was ever set on this instance.
        /// </summary>
        [DataMemberAttribute]
        public DateTime DeletedDate
        {
            get
            {
                return _deletedDate;
            }
            set
            {
                _deletedDate = value;
            }
        }

		/// <summary>
		/// PrintTable has no link to any other member; an empty string is its unset state, and null
		/// is stored as given.
		/// </summary>
		[DataMemberAttribute]
		public string PrintTable
		{
			get
			{
				return _printTable;
			}
			set
			{
				_printTable=value;
			}
		}
		
		/// <summary>
		/// dybid and last_modified keep lower-case names because DataMemberAttribute sets no Name,
		/// so the property name is the serialized name; renaming either property changes the
		/// element name, and existing payloads would no longer fill it.
		/// </summary>
		[DataMemberAttribute]
		public string dybid
		{
			get
			{
				return _dybid;
			}
			set
			{
				_dybid=value;
			}
		}
		
		/// <summary>
		/// last_modified is separate from UpdatedDate, and neither setter touches the other, so the
		/// two values can disagree.
		/// </summary>
		[DataMemberAttribute]
		public DateTime last_modified
		{
			get
			{
				return _last_modified;
			}
			set
			{
				_last_modified=value;
			}
		}
		
		/// <summary>
		/// None of the classes override Equals or GetHashCode, so two instances holding identical
		/// values compare unequal and count as distinct keys in a dictionary or set.
		/// </summary>
		[DataMemberAttribute]
		public byte Status
		{
			get
			{
				return _status;
			}
			set
			{
				_status=value;
			}
		}
    }
    /// <summary>
    /// OtherWorkpostRecord has the same key, audit and bookkeeping members as OtherCodeRecord. Its
    /// descriptive strings replace OtherHazardCode with OtherWorkHazard and add
    /// OtherLaborIntensity. The two classes share no base type or interface, so code that handles
    /// both has to treat each separately, and a change to a shared member has to be made in each
    /// class.
    /// </summary>
    [DataContractAttribute]
    public  class OtherWorkpostRecord
    {
        private string _dataId=string.Empty;
        private string _indicatorId=string.Empty;
        /// <summary>
        /// OtherWorkHazard takes the place of OtherHazardCode; there is no alias, so a payload
        /// written for one class does not fill this member in the other.
        /// </summary>
        private string _otherWorkHazard=string.Empty;
        private string _otherOccurrenceCause=string.Empty;
        private string _otherFactorCode=string.Empty;
        private string _otherProcessCode=string.Empty;
        private string _otherControlMeasure=string.Empty;
        /// <summary>
        /// OtherLaborIntensity is held as a string, not a number; nothing here parses or
        /// range-checks it.
        /// </summary>
        private string _otherLaborIntensity=string.Empty;
        /// <summary>
        /// Updater fields are declared before creator fields here, unlike in OtherCodeRecord;
        /// declaration order does not affect the contract, which orders members by name.
        /// </summary>
        private string _updaterId=string.Empty;
        private string _updaterName=string.Empty;
        private DateTime _updatedDate=DefaultValue.DefaultValueForNullDate;
        private string _creatorId=string.Empty;
        private string _creatorName=string.Empty;
        private DateTime _createdDate=DefaultValue.DefaultValueForNullDate;
        private string _deleterId = string.Empty;
        private string _deleterName = string.Empty;
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _printTable=string.Empty;
        private string _dybid=string.Empty;
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Like the other classes, this type does not implement IExtensibleDataObject, so on
        /// deserialization a DataContractSerializer discards any extra elements in the payload and
        /// does not write them back out.
        /// </summary>
        public OtherWorkpostRecord()
        {
        }

        /// <summary>
        /// DataId defaults to an empty string, so a new instance that is never assigned an id
        /// serializes with an empty DataId rather than omitting it.
        /// </summary>
        [DataMemberAttribute]
        public string DataId
        {
            get
            {
                return _dataId;
            }
            set
            {
                _dataId = value;
            }
        }

        [DataMemberAttribute]
        public string IndicatorId
        {
            get
            {
                return _indicatorId;
            }
            set
            {
                _indicatorId = value;
            }
        }

        /// <summary>
        /// OtherWorkHazard and the other descriptive strings accept any text, including null; the
        /// class enforces no relation between them.
        /// </summary>
        [DataMemberAttribute]
        public string OtherWorkHazard
        {
            get
            {
                return _otherWorkHazard;
            }
            set
            {
                _otherWorkHazard = value;
            }
        }

        [DataMemberAttribute]
        public string OtherOccurrenceCause
        {
            get
            {
                return _otherOccurrenceCause;
            }
            set
            {
                _otherOccurrenceCause = value;
            }
        }

        [DataMemberAttribute]
        public string OtherFactorCode
        {
            get
            {
                return _otherFactorCode;
            }
            set
            {
                _otherFactorCode = value;
            }
        }

        [DataMemberAttribute]
        public string OtherProcessCode
        {
            get
            {
                return _otherProcessCode;
            }
            set
            {
                _otherProcessCode = value;
            }
        }

        [DataMemberAttribute]
        public string OtherControlMeasure
        {
            get
            {
                return _otherControlMeasure;
            }
            set
            {
                _otherControlMeasure = value;
            }
        }

        /// <summary>
        /// OtherLaborIntensity has no counterpart in the other classes, so copying values from this
        /// type into OtherCodeRecord has nowhere to put it.
        /// </summary>
        [DataMemberAttribute]
        public string OtherLaborIntensity
        {
            get
            {
                return _otherLaborIntensity;
            }
            set
            {
                _otherLaborIntensity = value;
            }
        }

        /// <summary>
        /// The updater, creator and deleter groups behave as described for OtherCodeRecord:
        /// independent id, name and date members that the class never fills on its own.
        /// </summary>
        [DataMemberAttribute]
        public string UpdaterId
        {
            get
            {
                return _updaterId;
            }
            set
            {
                _updaterId = value;
            }
        }

        [DataMemberAttribute]
        public string UpdaterName
        {
            get
            {
                return _updaterName;
            }
            set
            {
                _updaterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime UpdatedDate
        {
            get
            {
                return _updatedDate;
            }
            set
            {
                _updatedDate = value;
            }
        }

        [DataMemberAttribute]
        public string CreatorId
        {
            get
            {
                return _creatorId;
            }
            set
            {
                _creatorId = value;
            }
        }

        [DataMemberAttribute]
        public string CreatorName
        {
            get
            {
                return _creatorName;
            }
            set
            {
                _creatorName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime CreatedDate
        {
            get
            {
                return _createdDate;
            }
            set
            {
                _createdDate = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterId
        {
            get
            {
                return _deleterId;
            }
            set
            {
                _deleterId = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterName
        {
            get
            {
                return _deleterName;
            }
            set
            {
                _deleterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime DeletedDate
        {
            get
            {
                return _deletedDate;
            }
            set
            {
                _deletedDate = value;
            }
        }

		/// <summary>
		/// PrintTable, dybid, last_modified and Status match OtherCodeRecord exactly, including
		/// their defaults, so code reading these four members can treat both record types alike.
		/// </summary>
		[DataMemberAttribute]
		public string PrintTable
		{
			get
			{
				return _printTable;
			}
			set
			{
				_printTable=value;
			}
		}
		
		[DataMemberAttribute]
		public string dybid
		{
			get
			{
				return _dybid;
			}
			set
			{
				_dybid=value;
			}
		}
		
		[DataMemberAttribute]
		public DateTime last_modified
		{
			get
			{
				return _last_modified;
			}
			set
			{
				_last_modified=value;
			}
		}
		
		/// <summary>
		/// Status starts at DefaultValue.DefaultValueForByte; only a comparison with that constant
		/// shows whether Status was ever assigned, because any byte value is accepted.
		/// </summary>
		[DataMemberAttribute]
		public byte Status
		{
			get
			{
				return _status;
			}
			set
			{
				_status=value;
			}
		}
    }
    /// <summary>
    /// OtherIndicatorRecord follows the same pattern. OtherIndicatorFactor and OtherDiagnosisType
    /// take the places of the hazard and factor codes, while occurrence cause, process code and
    /// control measure keep the names used by the other Other* classes.
    /// </summary>
    [DataContractAttribute]
    public  class OtherIndicatorRecord
    {
        private string _dataId=string.Empty;
        private string _indicatorId=string.Empty;
        /// <summary>
        /// OtherIndicatorFactor and OtherDiagnosisType appear only in this class, so mapping to or
        /// from OtherCodeRecord or OtherWorkpostRecord leaves them without a counterpart.
        /// </summary>
        private string _otherIndicatorFactor=string.Empty;
        private string _otherOccurrenceCause=string.Empty;
        private string _otherDiagnosisType=string.Empty;
        private string _otherProcessCode=string.Empty;
        private string _otherControlMeasure=string.Empty;
        private string _updaterId=string.Empty;
        private string _updaterName=string.Empty;
        private DateTime _updatedDate=DefaultValue.DefaultValueForNullDate;
        private string _creatorId=string.Empty;
        private string _creatorName=string.Empty;
        private DateTime _createdDate=DefaultValue.DefaultValueForNullDate;
        private string _deleterId = string.Empty;
        private string _deleterName = string.Empty;
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _printTable=string.Empty;
        private string _dybid=string.Empty;
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The empty constructor relies on the field initializers, so every string starts as
        /// string.Empty and every date as DefaultValue.DefaultValueForNullDate until a setter runs.
        /// </summary>
        public OtherIndicatorRecord()
        {
        }

        [DataMemberAttribute]
        public string DataId
        {
            get
            {
                return _dataId;
            }
            set
            {
                _dataId = value;
            }
        }

        [DataMemberAttribute]
        public string IndicatorId
        {
            get
            {
                return _indicatorId;
            }
            set
            {
                _indicatorId = value;
            }
        }

        /// <summary>
        /// Each setter in this class stores its value and returns; no event or flag marks the
        /// instance as changed, so change tracking is left to callers.
        /// </summary>
        [DataMemberAttribute]
        public string OtherIndicatorFactor
        {
            get
            {
                return _otherIndicatorFactor;
            }
            set
            {
                _otherIndicatorFactor = value;
            }
        }

        [DataMemberAttribute]
        public string OtherOccurrenceCause
        {
            get
            {
                return _otherOccurrenceCause;
            }
            set
            {
                _otherOccurrenceCause = value;
            }
        }

        [DataMemberAttribute]
        public string OtherDiagnosisType
        {
            get
            {
                return _otherDiagnosisType;
            }
            set
            {
                _otherDiagnosisType = value;
            }
        }

        [DataMemberAttribute]
        public string OtherProcessCode
        {
            get
            {
                return _otherProcessCode;
            }
            set
            {
                _otherProcessCode = value;
            }
        }

        [DataMemberAttribute]
        public string OtherControlMeasure
        {
            get
            {
                return _otherControlMeasure;
            }
            set
            {
                _otherControlMeasure = value;
            }
        }

        /// <summary>
        /// Audit members here match the other classes by name and type, which lets one piece of
        /// code read the creator, updater and deleter groups from any of the five records.
        /// </summary>
        [DataMemberAttribute]
        public string UpdaterId
        {
            get
            {
                return _updaterId;
            }
            set
            {
                _updaterId = value;
            }
        }

        [DataMemberAttribute]
        public string UpdaterName
        {
            get
            {
                return _updaterName;
            }
            set
            {
                _updaterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime UpdatedDate
        {
            get
            {
                return _updatedDate;
            }
            set
            {
                _updatedDate = value;
            }
        }

        [DataMemberAttribute]
        public string CreatorId
        {
            get
            {
                return _creatorId;
            }
            set
            {
                _creatorId = value;
            }
        }

        [DataMemberAttribute]
        public string CreatorName
        {
            get
            {
                return _creatorName;
            }
            set
            {
                _creatorName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime CreatedDate
        {
            get
            {
                return _createdDate;
            }
            set
            {
                _createdDate = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterId
        {
            get
            {
                return _deleterId;
            }
            set
            {
                _deleterId = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterName
        {
            get
            {
                return _deleterName;
            }
            set
            {
                _deleterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime DeletedDate
        {
            get
            {
                return _deletedDate;
            }
            set
            {
                _deletedDate = value;
            }
        }

		[DataMemberAttribute]
		public string PrintTable
		{
			get
			{
				return _printTable;
			}
			set
			{
				_printTable=value;
			}
		}
		
		[DataMemberAttribute]
		public string dybid
		{
			get
			{
				return _dybid;
			}
			set
			{
				_dybid=value;
			}
		}
		
		/// <summary>
		/// last_modified, like UpdatedDate, is never set automatically; a freshly constructed
		/// instance reports DefaultValue.DefaultValueForNullDate for both.
		/// </summary>
		[DataMemberAttribute]
		public DateTime last_modified
		{
			get
			{
				return _last_modified;
			}
			set
			{
				_last_modified=value;
			}
		}
		
		[DataMemberAttribute]
		public byte Status
		{
			get
			{
				return _status;
			}
			set
			{
				_status=value;
			}
		}
    }
    /// <summary>
    /// DiseaseDiagnosisRecord has the most members. Most descriptive members come in pairs of a
    /// value and a matching *Other string, such as Category and CategoryOther; OtherCondition
    /// stands alone. The class enforces no relation within a pair, so either half can be filled,
    /// empty or null independently of the other.
    /// </summary>
    [DataContractAttribute]
    public  class DiseaseDiagnosisRecord
    {
        private string _dataId = string.Empty;
        private string _indicatorId=string.Empty;
        /// <summary>
        /// Category and CategoryOther are separate members; setting one never clears or fills the
        /// other, so consistency between them has to be handled wherever they are assigned.
        /// </summary>
        private string _category=string.Empty;
        private string _categoryOther=string.Empty;
        private string _sourceDetail=string.Empty;
        private string _sourceDetailOther=string.Empty;
        /// <summary>
        /// SwxField and HxxField, with their *Other partners, follow the same value-and-companion
        /// pattern; their names as written are the serialized names.
        /// </summary>
        private string _swxField=string.Empty;
        private string _swxFieldOther=string.Empty;
        private string _hxxField=string.Empty;
        private string _hxxFieldOther=string.Empty;
        private string _movablePart=string.Empty;
        private string _movablePartOther=string.Empty;
        /// <summary>
        /// OtherCondition is the only descriptive string in this class without a companion member.
        /// </summary>
        private string _otherCondition=string.Empty;
        private string _occurrenceCause=string.Empty;
        private string _occurrenceCauseOther=string.Empty;
        private string _preventedInjury=string.Empty;
        private string _preventedInjuryOther=string.Empty;
        private string _responsibleUnit=string.Empty;
        private string _responsibleUnitOther=string.Empty;
        private string _processCode=string.Empty;
        private string _processCodeOther=string.Empty;
        private string _controlMeasure=string.Empty;
        private string _controlMeasureOther=string.Empty;
        private string _creatorId=string.Empty;
        private string _creatorName=string.Empty;
        private DateTime _createdDate=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Here the deleter fields come before the updater fields; as elsewhere, declaration order
        /// has no effect on the contract.
        /// </summary>
        private string _deleterId = string.Empty;
        private string _deleterName = string.Empty;
        private DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        private string _updaterId = string.Empty;
        private string _updaterName = string.Empty;
        private DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        private string _printTable=string.Empty;
        private string _dybid=string.Empty;
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// As with the other records, a DataContractSerializer bypasses this constructor, so after
        /// deserialization any pair member missing from the payload is null rather than
        /// string.Empty.
        /// </summary>
        public DiseaseDiagnosisRecord()
        {
        }

        [DataMemberAttribute]
        public string DataId
        {
            get
            {
                return _dataId;
            }
            set
            {
                _dataId = value;
            }
        }

        [DataMemberAttribute]
        public string IndicatorId
        {
            get
            {
                return _indicatorId;
            }
            set
            {
                _indicatorId = value;
            }
        }

        /// <summary>
        /// Category is a string, not an enum, so any text is accepted and no list of allowed values
        /// is checked here.
        /// </summary>
        [DataMemberAttribute]
        public string Category
        {
            get
            {
                return _category;
            }
            set
            {
                _category = value;
            }
        }

        [DataMemberAttribute]
        public string CategoryOther
        {
            get
            {
                return _categoryOther;
            }
            set
            {
                _categoryOther = value;
            }
        }

        [DataMemberAttribute]
        public string SourceDetail
        {
            get
            {
                return _sourceDetail;
            }
            set
            {
                _sourceDetail = value;
            }
        }

        [DataMemberAttribute]
        public string SourceDetailOther
        {
            get
            {
                return _sourceDetailOther;
            }
            set
            {
                _sourceDetailOther = value;
            }
        }

        /// <summary>
        /// SwxField stores any string; a value in SwxFieldOther does not require SwxField to hold
        /// anything particular, because the class never compares them.
        /// </summary>
        [DataMemberAttribute]
        public string SwxField
        {
            get
            {
                return _swxField;
            }
            set
            {
                _swxField = value;
            }
        }

        [DataMemberAttribute]
        public string SwxFieldOther
        {
            get
            {
                return _swxFieldOther;
            }
            set
            {
                _swxFieldOther = value;
            }
        }

        [DataMemberAttribute]
        public string HxxField
        {
            get
            {
                return _hxxField;
            }
            set
            {
                _hxxField = value;
            }
        }

        [DataMemberAttribute]
        public string HxxFieldOther
        {
            get
            {
                return _hxxFieldOther;
            }
            set
            {
                _hxxFieldOther = value;
            }
        }

        [DataMemberAttribute]
        public string MovablePart
        {
            get
            {
                return _movablePart;
            }
            set
            {
                _movablePart = value;
            }
        }

        [DataMemberAttribute]
        public string MovablePartOther
        {
            get
            {
                return _movablePartOther;
            }
            set
            {
                _movablePartOther = value;
            }
        }

        /// <summary>
        /// OtherCondition uses the same empty-string default as the paired members and accepts null
        /// through its setter.
        /// </summary>
        [DataMemberAttribute]
        public string OtherCondition
        {
            get
            {
                return _otherCondition;
            }
            set
            {
                _otherCondition = value;
            }
        }

        [DataMemberAttribute]
        public string OccurrenceCause
        {
            get
            {
                return _occurrenceCause;
            }
            set
            {
                _occurrenceCause = value;
            }
        }

        [DataMemberAttribute]
        public string OccurrenceCauseOther
        {
            get
            {
                return _occurrenceCauseOther;
            }
            set
            {
                _occurrenceCauseOther = value;
            }
        }

        [DataMemberAttribute]
        public string PreventedInjury
        {
            get
            {
                return _preventedInjury;
            }
            set
            {
                _preventedInjury = value;
            }
        }

        [DataMemberAttribute]
        public string PreventedInjuryOther
        {
            get
            {
                return _preventedInjuryOther;
            }
            set
            {
                _preventedInjuryOther = value;
            }
        }

        /// <summary>
        /// ResponsibleUnit and ResponsibleUnitOther exist here as a pair, while
        /// MedicalInstitutionRecord has only ResponsibleUnit, so copying between the two types has
        /// no target for ResponsibleUnitOther.
        /// </summary>
        [DataMemberAttribute]
        public string ResponsibleUnit
        {
            get
            {
                return _responsibleUnit;
            }
            set
            {
                _responsibleUnit = value;
            }
        }

        [DataMemberAttribute]
        public string ResponsibleUnitOther
        {
            get
            {
                return _responsibleUnitOther;
            }
            set
            {
                _responsibleUnitOther = value;
            }
        }

        [DataMemberAttribute]
        public string ProcessCode
        {
            get
            {
                return _processCode;
            }
            set
            {
                _processCode = value;
            }
        }

        [DataMemberAttribute]
        public string ProcessCodeOther
        {
            get
            {
                return _processCodeOther;
            }
            set
            {
                _processCodeOther = value;
            }
        }

        /// <summary>
        /// ControlMeasure also pairs with ControlMeasureOther here, whereas
        /// MedicalInstitutionRecord keeps ControlMeasure alone.
        /// </summary>
        [DataMemberAttribute]
        public string ControlMeasure
        {
            get
            {
                return _controlMeasure;
            }
            set
            {
                _controlMeasure = value;
            }
        }

        [DataMemberAttribute]
        public string ControlMeasureOther
        {
            get
            {
                return _controlMeasureOther;
            }
            set
            {
                _controlMeasureOther = value;
            }
        }

        /// <summary>
        /// The creator group is declared after the descriptive pairs; in a DataContractSerializer
        /// payload all members still appear alphabetically by name.
        /// </summary>
        [DataMemberAttribute]
        public string CreatorId
        {
            get
            {
                return _creatorId;
            }
            set
            {
                _creatorId = value;
            }
        }

        [DataMemberAttribute]
        public string CreatorName
        {
            get
            {
                return _creatorName;
            }
            set
            {
                _creatorName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime CreatedDate
        {
            get
            {
                return _createdDate;
            }
            set
            {
                _createdDate = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterId
        {
            get
            {
                return _deleterId;
            }
            set
            {
                _deleterId = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterName
        {
            get
            {
                return _deleterName;
            }
            set
            {
                _deleterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime DeletedDate
        {
            get
            {
                return _deletedDate;
            }
            set
            {
                _deletedDate = value;
            }
        }

        [DataMemberAttribute]
        public string UpdaterId
        {
            get
            {
                return _updaterId;
            }
            set
            {
                _updaterId = value;
            }
        }

        [DataMemberAttribute]
        public string UpdaterName
        {
            get
            {
                return _updaterName;
            }
            set
            {
                _updaterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime UpdatedDate
        {
            get
            {
                return _updatedDate;
            }
            set
            {
                _updatedDate = value;
            }
        }

		/// <summary>
		/// The closing bookkeeping members match the other classes in name, type and default value.
		/// </summary>
		[DataMemberAttribute]
		public string PrintTable
		{
			get
			{
				return _printTable;
			}
			set
			{
				_printTable=value;
			}
		}
		
		[DataMemberAttribute]
		public string dybid
		{
			get
			{
				return _dybid;
			}
			set
			{
				_dybid=value;
			}
		}
		
		[DataMemberAttribute]
		public DateTime last_modified
		{
			get
			{
				return _last_modified;
			}
			set
			{
				_last_modified=value;
			}
		}
		
		[DataMemberAttribute]
		public byte Status
		{
			get
			{
				return _status;
			}
			set
			{
				_status=value;
			}
		}
    }
    /// <summary>
    /// MedicalInstitutionRecord gives *Other companions only to IndicatorFactor, OccurrenceCause
    /// and ProcessCode. HazardFactor, ControlMeasure and ResponsibleUnit are single strings. The
    /// rest matches the other records: string keys, the three audit groups and the bookkeeping
    /// members.
    /// </summary>
    [DataContractAttribute]
    public  class MedicalInstitutionRecord
    {
        private string _dataId=string.Empty;
        private string _indicatorId=string.Empty;
        private string _indicatorFactor=string.Empty;
        private string _indicatorFactorOther=string.Empty;
        private string _occurrenceCause=string.Empty;
        private string _occurrenceCauseOther=string.Empty;
        /// <summary>
        /// HazardFactor has no *Other partner, so a value that would go to a companion in another
        /// record type has no member here.
        /// </summary>
        private string _hazardFactor=string.Empty;
        private string _processCode=string.Empty;
        private string _processCodeOther=string.Empty;
        private string _controlMeasure=string.Empty;
        /// <summary>
        /// ResponsibleUnit is a single string in this class; its default is string.Empty, and it
        /// accepts null.
        /// </summary>
        private string _responsibleUnit=string.Empty;
        private string _updaterId=string.Empty;
        private string _updaterName=string.Empty;
        private DateTime _updatedDate=DefaultValue.DefaultValueForNullDate;
        private string _creatorId=string.Empty;
        private string _creatorName=string.Empty;
        private DateTime _createdDate=DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Deleter fields come last among the audit groups here; the id, name and date are still
        /// independent and are never filled by the class.
        /// </summary>
        private string _deleterId=string.Empty;
        private string _deleterName=string.Empty;
        private DateTime _deletedDate=DefaultValue.DefaultValueForNullDate;
        private string _printTable=string.Empty;
        private string _dybid=string.Empty;
        private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The constructor adds nothing; the field initializers supply every default, and a
        /// DataContractSerializer skips both, as with the other records.
        /// </summary>
        public MedicalInstitutionRecord()
        {
        }

        [DataMemberAttribute]
        public string DataId
        {
            get
            {
                return _dataId;
            }
            set
            {
                _dataId = value;
            }
        }

        [DataMemberAttribute]
        public string IndicatorId
        {
            get
            {
                return _indicatorId;
            }
            set
            {
                _indicatorId = value;
            }
        }

        /// <summary>
        /// IndicatorFactor and IndicatorFactorOther are stored separately; neither setter checks or
        /// changes the other.
        /// </summary>
        [DataMemberAttribute]
        public string IndicatorFactor
        {
            get
            {
                return _indicatorFactor;
            }
            set
            {
                _indicatorFactor = value;
            }
        }

        [DataMemberAttribute]
        public string IndicatorFactorOther
        {
            get
            {
                return _indicatorFactorOther;
            }
            set
            {
                _indicatorFactorOther = value;
            }
        }

        [DataMemberAttribute]
        public string OccurrenceCause
        {
            get
            {
                return _occurrenceCause;
            }
            set
            {
                _occurrenceCause = value;
            }
        }

        [DataMemberAttribute]
        public string OccurrenceCauseOther
        {
            get
            {
                return _occurrenceCauseOther;
            }
            set
            {
                _occurrenceCauseOther = value;
            }
        }

        /// <summary>
        /// HazardFactor serializes under its own name, distinct from OtherHazardCode and
        /// OtherWorkHazard in the other classes, so none of those payloads fill it.
        /// </summary>
        [DataMemberAttribute]
        public string HazardFactor
        {
            get
            {
                return _hazardFactor;
            }
            set
            {
                _hazardFactor = value;
            }
        }

        [DataMemberAttribute]
        public string ProcessCode
        {
            get
            {
                return _processCode;
            }
            set
            {
                _processCode = value;
            }
        }

        [DataMemberAttribute]
        public string ProcessCodeOther
        {
            get
            {
                return _processCodeOther;
            }
            set
            {
                _processCodeOther = value;
            }
        }

        [DataMemberAttribute]
        public string ControlMeasure
        {
            get
            {
                return _controlMeasure;
            }
            set
            {
                _controlMeasure = value;
            }
        }

        /// <summary>
        /// ResponsibleUnit takes any string; the class does not check it against ResponsibleUnit
        /// values in DiseaseDiagnosisRecord.
        /// </summary>
        [DataMemberAttribute]
        public string ResponsibleUnit
        {
            get
            {
                return _responsibleUnit;
            }
            set
            {
                _responsibleUnit = value;
            }
        }

        [DataMemberAttribute]
        public string UpdaterId
        {
            get
            {
                return _updaterId;
            }
            set
            {
                _updaterId = value;
            }
        }

        [DataMemberAttribute]
        public string UpdaterName
        {
            get
            {
                return _updaterName;
            }
            set
            {
                _updaterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime UpdatedDate
        {
            get
            {
                return _updatedDate;
            }
            set
            {
                _updatedDate = value;
            }
        }

        [DataMemberAttribute]
        public string CreatorId
        {
            get
            {
                return _creatorId;
            }
            set
            {
                _creatorId = value;
            }
        }

        [DataMemberAttribute]
        public string CreatorName
        {
            get
            {
                return _creatorName;
            }
            set
            {
                _creatorName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime CreatedDate
        {
            get
            {
                return _createdDate;
            }
            set
            {
                _createdDate = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterId
        {
            get
            {
                return _deleterId;
            }
            set
            {
                _deleterId = value;
            }
        }

        [DataMemberAttribute]
        public string DeleterName
        {
            get
            {
                return _deleterName;
            }
            set
            {
                _deleterName = value;
            }
        }

        [DataMemberAttribute]
        public DateTime DeletedDate
        {
            get
            {
                return _deletedDate;
            }
            set
            {
                _deletedDate = value;
            }
        }

		[DataMemberAttribute]
		public string PrintTable
		{
			get
			{
				return _printTable;
			}
			set
			{
				_printTable=value;
			}
		}
		
		[DataMemberAttribute]
		public string dybid
		{
			get
			{
				return _dybid;
			}
			set
			{
				_dybid=value;
			}
		}
		
		[DataMemberAttribute]
		public DateTime last_modified
		{
			get
			{
				return _last_modified;
			}
			set
			{
				_last_modified=value;
			}
		}
		
		/// <summary>
		/// Status closes this record as it does the others: a byte from 0 to 255 that starts at
		/// DefaultValue.DefaultValueForByte and is changed only by its setter.
		/// </summary>
		[DataMemberAttribute]
		public byte Status
		{
			get
			{
				return _status;
			}
			set
			{
				_status=value;
			}
		}
    }
}
