/*
 * Describes one scheduled occurrence of a course as data-contract properties. These cover the
 * course it belongs to, its dates and the kksd_begin/kksd_end times, the teacher, the location and
 * the booking state. Fields begin at empty strings, false or DefaultValue constants, and each
 * property reads or writes its field with no checks. In particular, kksd_end is never compared
 * with kksd_begin, and BookingPerson and BookingPersonId are set separately.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContractAttribute]
    public class CourseDetail
    {

        /// <summary>
        /// The initializers run first, so a new instance has every string non-null. This does not
        /// hold for instances produced by DataContractSerializer, which skips constructors.
        /// </summary>
        public CourseDetail()
        {
        }

        string _userId = string.Empty;
        [DataMemberAttribute]
        public string UserId 
        {  
            get{return _userId;}  
            set{_userId = value;}
         }


        string _detailId = string.Empty;
        [DataMemberAttribute]
        public string DetailId 
        {  
            get{return _detailId;}  
            set{_detailId = value;}
         }


        string _courseId = string.Empty;
        [DataMemberAttribute]
        public string CourseId 
        {  
            get{return _courseId;}  
            set{_courseId = value;}
         }


        DateTime _openDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime OpenDate 
        {  
            get{return _openDate;}  
            set{_openDate = value;}
         }


        /// <summary>
        /// Paired with kksd_end. Both default to the same DefaultValue date, so an unset range has
        /// zero length rather than a reversed one.
        /// </summary>
        DateTime _kksd_begin = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime kksd_begin 
        {  
            get{return _kksd_begin;}  
            set{_kksd_begin = value;}
         }


        DateTime _kksd_end = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime kksd_end 
        {  
            get{return _kksd_end;}  
            set{_kksd_end = value;}
         }


        string _teacher = string.Empty;
        [DataMemberAttribute]
        public string Teacher 
        {  
            get{return _teacher;}  
            set{_teacher = value;}
         }


        string _skjsid = string.Empty;
        [DataMemberAttribute]
        public string skjsid 
        {  
            get{return _skjsid;}  
            set{_skjsid = value;}
         }


        string _location = string.Empty;
        [DataMemberAttribute]
        public string Location 
        {  
            get{return _location;}  
            set{_location = value;}
         }


        /// <summary>
        /// A plain int counter with no lower bound. Nothing stops it going below zero, and
        /// incrementing past int.MaxValue wraps to int.MinValue in an unchecked context.
        /// </summary>
        int _suspendedCount = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int SuspendedCount 
        {  
            get{return _suspendedCount;}  
            set{_suspendedCount = value;}
         }


        string _remark = string.Empty;
        [DataMemberAttribute]
        public string Remark 
        {  
            get{return _remark;}  
            set{_remark = value;}
         }


        /// <summary>
        /// This flag is set independently of BookingOpenTime and the booking person fields.
        /// Assigning true here does not record who booked or when.
        /// </summary>
        bool _isBooked = false;
        [DataMemberAttribute]
        public bool IsBooked 
        {  
            get{return _isBooked;}  
            set{_isBooked = value;}
         }


        DateTime _bookingOpenTime = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime BookingOpenTime 
        {  
            get{return _bookingOpenTime;}  
            set{_bookingOpenTime = value;}
         }


        string _bookingPerson = string.Empty;
        [DataMemberAttribute]
        public string BookingPerson 
        {  
            get{return _bookingPerson;}  
            set{_bookingPerson = value;}
         }


        string _bookingPersonId = string.Empty;
        [DataMemberAttribute]
        public string BookingPersonId 
        {  
            get{return _bookingPersonId;}  
            set{_bookingPersonId = value;}
         }


        string _unitId = string.Empty;
        [DataMemberAttribute]
        public string UnitId 
        {  
            get{return _unitId;}  
            set{_unitId = value;}
         }


        /// <summary>
        /// A raw byte with no validation; which numbers are meaningful is decided outside this
        /// class.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte Status 
        {  
            get{return _status;}  
            set{_status = value;}
         }


        /// <summary>
        /// It is not refreshed automatically when other properties change; callers must set it
        /// themselves.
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
