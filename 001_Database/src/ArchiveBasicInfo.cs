/*
 * Holds one archive record as a flat set of data-contract properties. Each property is backed by a
 * private field that starts at an empty string, false or a DefaultValue constant, so an object
 * built with new exposes no null strings. Every setter stores its argument without validation or
 * side effects. The attribute sits on each property, so the property name is the serialized member
 * name. Renaming any property, including the lower-case ones, changes the contract for data
 * already stored or exchanged.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContractSerializer creates instances without running the constructor or the field
    /// initializers. After deserialization, any member absent from the payload is therefore null
    /// for strings, false for bools, 0 for bytes and DateTime.MinValue for dates, not the defaults
    /// assigned below.
    /// </summary>
    [DataContractAttribute]
    public class ArchiveBasicInfo
    {

        /// <summary>
        /// The body is empty; the field initializers below run before it, and they are what give a
        /// new instance its defaults.
        /// </summary>
        public ArchiveBasicInfo()
        {
        }

        string _userId = string.Empty;
        [DataMemberAttribute]
        public string UserId 
        {  
            get{return _userId;}  
            set{_userId = value;}
         }


        string _archiveId = string.Empty;
        [DataMemberAttribute]
        public string ArchiveId 
        {  
            get{return _archiveId;}  
            set{_archiveId = value;}
         }


        string _personId = string.Empty;
        [DataMemberAttribute]
        public string PersonId 
        {  
            get{return _personId;}  
            set{_personId = value;}
         }


        /// <summary>
        /// DateTime cannot be null, so an unset date holds the DefaultValue.DefaultValueForNullDate
        /// value. Test for that value rather than for null.
        /// </summary>
        DateTime _managedDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime ManagedDate 
        {  
            get{return _managedDate;}  
            set{_managedDate = value;}
         }


        /// <summary>
        /// A byte limits any stored age to 0 through 255. Storing an int needs an explicit cast,
        /// which wraps silently in an unchecked context; for example, an int of 300 cast to byte
        /// becomes 44.
        /// </summary>
        byte _currentAge = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte CurrentAge 
        {  
            get{return _currentAge;}  
            set{_currentAge = value;}
         }


        string _phoneNumber = string.Empty;
        [DataMemberAttribute]
        public string PhoneNumber 
        {  
            get{return _phoneNumber;}  
            set{_phoneNumber = value;}
         }


        string _employer = string.Empty;
        [DataMemberAttribute]
        public string Employer 
        {  
            get{return _employer;}  
            set{_employer = value;}
         }


        string _managingUnitName = string.Empty;
        [DataMemberAttribute]
        public string ManagingUnitName 
        {  
            get{return _managingUnitName;}  
            set{_managingUnitName = value;}
         }


        string _gldwid = string.Empty;
        [DataMemberAttribute]
        public string gldwid 
        {  
            get{return _gldwid;}  
            set{_gldwid = value;}
         }


        string _manager = string.Empty;
        [DataMemberAttribute]
        public string Manager 
        {  
            get{return _manager;}  
            set{_manager = value;}
         }


        string _glrid = string.Empty;
        [DataMemberAttribute]
        public string glrid 
        {  
            get{return _glrid;}  
            set{_glrid = value;}
         }


        string _stateinfo = string.Empty;
        [DataMemberAttribute]
        public string stateinfo 
        {  
            get{return _stateinfo;}  
            set{_stateinfo = value;}
         }


        /// <summary>
        /// Nothing ties this flag to RegisteredDate or RegistrationNote. Setting one does not
        /// update the others, so callers must keep all three consistent.
        /// </summary>
        bool _isRegistered = false;
        [DataMemberAttribute]
        public bool IsRegistered 
        {  
            get{return _isRegistered;}  
            set{_isRegistered = value;}
         }


        DateTime _registeredDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime RegisteredDate 
        {  
            get{return _registeredDate;}  
            set{_registeredDate = value;}
         }


        string _registrationNote = string.Empty;
        [DataMemberAttribute]
        public string RegistrationNote 
        {  
            get{return _registrationNote;}  
            set{_registrationNote = value;}
         }


        /// <summary>
        /// This flag is set independently of ClosedDate and ClosedReason, in the same way as
        /// IsRegistered and its members.
        /// </summary>
        bool _isClosed = false;
        [DataMemberAttribute]
        public bool IsClosed 
        {  
            get{return _isClosed;}  
            set{_isClosed = value;}
         }


        DateTime _closedDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime ClosedDate 
        {  
            get{return _closedDate;}  
            set{_closedDate = value;}
         }


        string _closedReason = string.Empty;
        [DataMemberAttribute]
        public string ClosedReason 
        {  
            get{return _closedReason;}  
            set{_closedReason = value;}
         }


        string _unitId = string.Empty;
        [DataMemberAttribute]
        public string UnitId 
        {  
            get{return _unitId;}  
            set{_unitId = value;}
         }


        /// <summary>
        /// The value is stored as a raw byte with no check, so any value from 0 to 255 is accepted.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte Status 
        {  
            get{return _status;}  
            set{_status = value;}
         }


        /// <summary>
        /// Only its own setter assigns it; nothing in this class updates it when another property
        /// changes.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime last_modified 
        {  
            get{return _last_modified;}  
            set{_last_modified = value;}
         }


    }
}
