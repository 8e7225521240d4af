/*
 * Holds the check-in and cancellation state of one appointment booking and is serialized by
 * DataContractSerializer under its property names. It carries AppointmentId and SlotId as plain
 * strings, and SlotId is also a property name on ExamAppointmentSlot, but nothing here looks
 * either one up or checks that it exists. Every setter stores its value unchecked, so cancellation
 * and check-in state are whatever the caller last assigned.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    
    public class ExamAppointmentCheckIn
    {
        /// <summary>
        /// Empty body, so the start values come from the field initializers.
        /// </summary>
        public ExamAppointmentCheckIn()
        {
        }

        private String _userId = String.Empty;
        [DataMember]
        public String UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
       
        private String _appointmentId = String.Empty;
        [DataMember]
        public String AppointmentId
        {
            get { return _appointmentId; }
            set { _appointmentId = value; }
        }
       
        private String _slotId = String.Empty;
        [DataMember]
        public String SlotId
        {
            get { return _slotId; }
            set { _slotId = value; }
        }
       
        private String _appointmentType = String.Empty;
        [DataMember]
        public String AppointmentType
        {
            get { return _appointmentType; }
            set { _appointmentType = value; }
        }
       
        /// <summary>
        /// Lowercase names such as openid, patientid, patientno and patientname are serialized
        /// exactly as written. Their casing has to stay the same to match existing payloads.
        /// </summary>
        private String _openid = String.Empty;
        [DataMember]
        public String openid
        {
            get { return _openid; }
            set { _openid = value; }
        }
       
        private String _patientid = String.Empty;
        [DataMember]
        public String patientid
        {
            get { return _patientid; }
            set { _patientid = value; }
        }
       
        private String _patientno = String.Empty;
        [DataMember]
        public String patientno
        {
            get { return _patientno; }
            set { _patientno = value; }
        }
       
        private String _patientname = String.Empty;
        [DataMember]
        public String patientname
        {
            get { return _patientname; }
            set { _patientname = value; }
        }
       
        private String _remarkNote = String.Empty;
        [DataMember]
        public String RemarkNote
        {
            get { return _remarkNote; }
            set { _remarkNote = value; }
        }
       
        /// <summary>
        /// IsCancelled and CancelTime are independent fields, and setting one does not set the
        /// other. A caller cancelling a booking sets both, plus CancelReason if it has one.
        /// </summary>
        private Boolean _isCancelled = false;
        [DataMember]
        public Boolean IsCancelled
        {
            get { return _isCancelled; }
            set { _isCancelled = value; }
        }
       
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForNullDate, so a test for a missing cancel time
        /// compares against that constant. A deserialized instance that lacks this member holds
        /// default(DateTime) instead.
        /// </summary>
        private DateTime _cancelTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CancelTime
        {
            get { return _cancelTime; }
            set { _cancelTime = value; }
        }
       
        private String _cancelReason = String.Empty;
        [DataMember]
        public String CancelReason
        {
            get { return _cancelReason; }
            set { _cancelReason = value; }
        }
       
        /// <summary>
        /// Check-in follows the same pattern as cancellation: IsCheckedIn and CheckInTime are
        /// separate. Nothing in this class stops a record from being both cancelled and checked in.
        /// </summary>
        private Boolean _isCheckedIn = false;
        [DataMember]
        public Boolean IsCheckedIn
        {
            get { return _isCheckedIn; }
            set { _isCheckedIn = value; }
        }
       
        private DateTime _checkInTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CheckInTime
        {
            get { return _checkInTime; }
            set { _checkInTime = value; }
        }
       
        private String _unitId = String.Empty;
        [DataMember]
        public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
       
        private Byte _statusCode = DefaultValue.DefaultValueForByte;
        [DataMember]
        public Byte StatusCode
        {
            get { return _statusCode; }
            set { _statusCode = value; }
        }
       
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }
}
