/*
 * Carries one course booking as serializable properties: who booked, which detail it refers to,
 * and the booked, cancelled and checked-in states, each paired with its own time. Built with new,
 * every field starts from an empty string, false or a DefaultValue constant. A deserialized
 * instance keeps only the members present in the payload. The setters store values unchanged, so
 * no order between booking, cancelling and checking in is enforced here.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// No member carries an Order, so DataContractSerializer writes the members in alphabetical
    /// order of name rather than in the order declared here.
    /// </summary>
    [DataContractAttribute]
    public class CourseBookingList
    {

        public CourseBookingList()
        {
        }

        string _userId = string.Empty;
        [DataMemberAttribute]
        public string UserId 
        {  
            get{return _userId;}  
            set{_userId = value;}
         }


        string _bookingId = string.Empty;
        [DataMemberAttribute]
        public string BookingId 
        {  
            get{return _bookingId;}  
            set{_bookingId = value;}
         }


        /// <summary>
        /// It has the same name and string type as CourseDetail.DetailId, but nothing here checks
        /// that the value matches an existing detail.
        /// </summary>
        string _detailId = string.Empty;
        [DataMemberAttribute]
        public string DetailId 
        {  
            get{return _detailId;}  
            set{_detailId = value;}
         }


        string _openid = string.Empty;
        [DataMemberAttribute]
        public string openid 
        {  
            get{return _openid;}  
            set{_openid = value;}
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
        /// IsBooked, IsCancelled and IsCheckedIn are independent flags, so a booking can hold all
        /// three as true at once. Any meaning of a combination comes from the code that sets them.
        /// </summary>
        bool _isBooked = false;
        [DataMemberAttribute]
        public bool IsBooked 
        {  
            get{return _isBooked;}  
            set{_isBooked = value;}
         }


        DateTime _bookingTime = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime BookingTime 
        {  
            get{return _bookingTime;}  
            set{_bookingTime = value;}
         }


        bool _isCancelled = false;
        [DataMemberAttribute]
        public bool IsCancelled 
        {  
            get{return _isCancelled;}  
            set{_isCancelled = value;}
         }


        /// <summary>
        /// After new it holds the DefaultValue.DefaultValueForNullDate value until assigned. If the
        /// member is missing from deserialized input it holds DateTime.MinValue instead, so code
        /// reading it may see either value when no cancel time was given.
        /// </summary>
        DateTime _cancelTime = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime CancelTime 
        {  
            get{return _cancelTime;}  
            set{_cancelTime = value;}
         }


        string _cancelReason = string.Empty;
        [DataMemberAttribute]
        public string CancelReason 
        {  
            get{return _cancelReason;}  
            set{_cancelReason = value;}
         }


        bool _isCheckedIn = false;
        [DataMemberAttribute]
        public bool IsCheckedIn 
        {  
            get{return _isCheckedIn;}  
            set{_isCheckedIn = value;}
         }


        DateTime _checkInTime = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime CheckInTime 
        {  
            get{return _checkInTime;}  
            set{_checkInTime = value;}
         }


        /// <summary>
        /// An int with no range check. Its initial value is DefaultValue.DefaultValueForInt, not
        /// necessarily zero, so compare against that constant to tell whether a score was ever set.
        /// </summary>
        int _score = DefaultValue.DefaultValueForInt;
        [DataMemberAttribute]
        public int Score 
        {  
            get{return _score;}  
            set{_score = value;}
         }


        string _comment = string.Empty;
        [DataMemberAttribute]
        public string Comment 
        {  
            get{return _comment;}  
            set{_comment = value;}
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


    }
}
