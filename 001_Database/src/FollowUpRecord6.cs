/*
 * Carries one follow-up entry as a flat data contract whose public properties each read or write
 * one private field directly, with no validation, conversion or cross-field checks. Every property
 * is marked for serialization, so a DataContractSerializer can send or store the whole object.
 * Starting values come from field initializers: empty strings and the sentinels in DefaultValue.
 * The properties share no state beyond their own field, so they may be set in any order, and a
 * partly filled record is still a usable object.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No Name or Namespace is given, so the contract takes the class name and a namespace built
    /// from the CLR namespace Database. Renaming the class or moving it therefore changes what the
    /// other side of the wire must expect.
    /// </summary>
    [DataContract()]
    public class FollowUpRecord6
    {
        /// <summary>
        /// Strings start empty rather than null, so code reading a record made with new can call
        /// string members without a null check. The setters still accept null and store it
        /// unchanged.
        /// </summary>
        private string _userId = string.Empty;
        private string _eventId = string.Empty;
        private string _recordId = string.Empty;
        private string _referenceRecord = string.Empty;
        private string _referenceRecordId = string.Empty;
        /// <summary>
        /// The unset state for a date is the DefaultValue sentinel, not a nullable DateTime. For a
        /// record made with new, test for it by comparing with
        /// DefaultValue.DefaultValueForNullDate.
        /// </summary>
        private DateTime _followUpDate = DefaultValue.DefaultValueForNullDate;
        private string _followUpResult = string.Empty;
        /// <summary>
        /// The numeric code and the FollowUpResult text are separate fields. Nothing here derives
        /// one from the other, so a caller that changes one must update the other itself.
        /// </summary>
        private int _followUpResultCode = DefaultValue.DefaultValueForInt;
        private string _followUpMethod = string.Empty;
        private string _followUpDescription = string.Empty;
        private string _followUpReason = string.Empty;
        private string _followUpReasonId = string.Empty;
        private string _followUpDoctor = string.Empty;
        private string _followUpDoctorId = string.Empty;
        private string _remarkDescription = string.Empty;
        private string _unitId = string.Empty;
        private byte _status = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Field initializers run before this empty body when code uses new. DataContractSerializer
        /// creates instances without running constructors or initializers, so a member missing from
        /// an incoming payload arrives as null, DateTime.MinValue or 0 instead of the values set
        /// above.
        /// </summary>
        public FollowUpRecord6()
        {
        }

        /// <summary>
        /// No Name, Order or IsRequired is set. The element is named after the property, members
        /// are written in alphabetical order, an absent element is accepted on read, and every
        /// member is written even while it holds its starting value.
        /// </summary>
        [DataMember()]
        public System.String UserId
        {
            get
            {
                return _userId;
            }
            set
            {
                _userId = value;
            }
        }

        [DataMember()]
        public System.String EventId
        {
            get
            {
                return _eventId;
            }
            set
            {
                _eventId = value;
            }
        }

        [DataMember()]
        public System.String RecordId
        {
            get
            {
                return _recordId;
            }
            set
            {
                _recordId = value;
            }
        }

        [DataMember()]
        public System.String ReferenceRecord
        {
            get
            {
                return _referenceRecord;
            }
            set
            {
                _referenceRecord = value;
            }
        }

        [DataMember()]
        public System.String ReferenceRecordId
        {
            get
            {
                return _referenceRecordId;
            }
            set
            {
                _referenceRecordId = value;
            }
        }

        [DataMember()]
        public System.DateTime FollowUpDate 
        {
            get
            {
                return _followUpDate;
            }
            set
            {
                _followUpDate = value;
            }
        }

        [DataMember()]
        public System.String FollowUpResult
        {
            get
            {
                return _followUpResult;
            }
            set
            {
                _followUpResult = value;
            }
        }

        [DataMember()]
        public System.Int32 FollowUpResultCode
        {
            get
            {
                return _followUpResultCode;
            }
            set
            {
                _followUpResultCode = value;
            }
        }

        [DataMember()]
        public System.String FollowUpMethod
        {
            get
            {
                return _followUpMethod;
            }
            set
            {
                _followUpMethod = value;
            }
        }

        [DataMember()]
        public System.String FollowUpDescription
        {
            get
            {
                return _followUpDescription;
            }
            set
            {
                _followUpDescription = value;
            }
        }

        [DataMember()]
        public System.String FollowUpReason
        {
            get
            {
                return _followUpReason;
            }
            set
            {
                _followUpReason = value;
            }
        }

        [DataMember()]
        public System.String FollowUpReasonId
        {
            get
            {
                return _followUpReasonId;
            }
            set
            {
                _followUpReasonId = value;
            }
        }

        [DataMember()]
        public System.String FollowUpDoctor
        {
            get
            {
                return _followUpDoctor;
            }
            set
            {
                _followUpDoctor = value;
            }
        }

        [DataMember()]
        public System.String FollowUpDoctorId
        {
            get
            {
                return _followUpDoctorId;
            }
            set
            {
                _followUpDoctorId = value;
            }
        }

        [DataMember()]
        public System.String RemarkDescription
        {
            get
            {
                return _remarkDescription;
            }
            set
            {
                _remarkDescription = value;
            }
        }

        [DataMember()]
        public System.String UnitId
        {
            get
            {
                return _unitId;
            }
            set
            {
                _unitId = value;
            }
        }

        /// <summary>
        /// As a byte, the status is limited to 0–255. Converting a larger int needs a cast, which
        /// wraps in an unchecked context, e.g. (byte)300 gives 44, and throws OverflowException in
        /// a checked one.
        /// </summary>
        [DataMember()]
        public System.Byte Status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }

        /// <summary>
        /// The lower-case property name is also the serialized element name. Nothing in this class
        /// refreshes the timestamp when other properties change, so it keeps whatever value was
        /// last assigned.
        /// </summary>
        [DataMember()]
        public System.DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }
    }
}
