/*
 * Records one follow-up visit as data-contract properties. These cover the person, the visit date,
 * method, note and reason, and the visitor, plus an AppointmentDate and an IsOverdue flag. All
 * fields start at empty strings, false or DefaultValue constants, and every setter stores its
 * argument unchanged. IsOverdue is a stored flag, not computed from VisitDate or AppointmentDate,
 * so it keeps whatever was last assigned even as the dates change.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContractAttribute]
    public class FollowUpVisit
    {

        public FollowUpVisit()
        {
        }

        string _userId = string.Empty;
        [DataMemberAttribute]
        public string UserId 
        {  
            get{return _userId;}  
            set{_userId = value;}
         }


        string _eventId = string.Empty;
        [DataMemberAttribute]
        public string EventId 
        {  
            get{return _eventId;}  
            set{_eventId = value;}
         }


        string _subscriber = string.Empty;
        [DataMemberAttribute]
        public string Subscriber 
        {  
            get{return _subscriber;}  
            set{_subscriber = value;}
         }


        string _dybid = string.Empty;
        [DataMemberAttribute]
        public string dybid 
        {  
            get{return _dybid;}  
            set{_dybid = value;}
         }


        /// <summary>
        /// Independent of AppointmentDate: nothing orders the two dates or requires VisitDate to be
        /// set when AppointmentDate is.
        /// </summary>
        DateTime _visitDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime VisitDate 
        {  
            get{return _visitDate;}  
            set{_visitDate = value;}
         }


        string _visitMethod = string.Empty;
        [DataMemberAttribute]
        public string VisitMethod 
        {  
            get{return _visitMethod;}  
            set{_visitMethod = value;}
         }


        string _visitNote = string.Empty;
        [DataMemberAttribute]
        public string VisitNote 
        {  
            get{return _visitNote;}  
            set{_visitNote = value;}
         }


        /// <summary>
        /// VisitReason and VisitReasonId are separate strings that the class does not keep in step,
        /// so updating one alone can leave them mismatched.
        /// </summary>
        string _visitReason = string.Empty;
        [DataMemberAttribute]
        public string VisitReason 
        {  
            get{return _visitReason;}  
            set{_visitReason = value;}
         }


        string _visitReasonId = string.Empty;
        [DataMemberAttribute]
        public string VisitReasonId 
        {  
            get{return _visitReasonId;}  
            set{_visitReasonId = value;}
         }


        string _visitor = string.Empty;
        [DataMemberAttribute]
        public string Visitor 
        {  
            get{return _visitor;}  
            set{_visitor = value;}
         }


        string _sfysid = string.Empty;
        [DataMemberAttribute]
        public string sfysid 
        {  
            get{return _sfysid;}  
            set{_sfysid = value;}
         }


        /// <summary>
        /// Defaults to false and is never derived. For example, setting AppointmentDate to a past
        /// date leaves IsOverdue false until some caller sets it.
        /// </summary>
        bool _isOverdue = false;
        [DataMemberAttribute]
        public bool IsOverdue 
        {  
            get{return _isOverdue;}  
            set{_isOverdue = value;}
         }


        string _remark = string.Empty;
        [DataMemberAttribute]
        public string Remark 
        {  
            get{return _remark;}  
            set{_remark = value;}
         }


        string _unitId = string.Empty;
        [DataMemberAttribute]
        public string UnitId 
        {  
            get{return _unitId;}  
            set{_unitId = value;}
         }


        byte _status = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte Status 
        {  
            get{return _status;}  
            set{_status = value;}
         }


        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime last_modified 
        {  
            get{return _last_modified;}  
            set{_last_modified = value;}
         }


        /// <summary>
        /// It is declared after last_modified, but no member has an Order, so
        /// DataContractSerializer still writes it in alphabetical position. Its place in this file
        /// has no effect on the serialized layout.
        /// </summary>
        DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime AppointmentDate 
        {  
            get{return _appointmentDate;}  
            set{_appointmentDate = value;}
         }


    }
}
