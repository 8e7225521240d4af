/*
 * Describes one bookable exam time slot: its exam, AppointmentDate with yysd_begin and yysd_end,
 * its department and location, a booking count and flag, and who opened it. It is a DataContract
 * record, so DataContractSerializer maps each [DataMember] property by name, and setters store
 * values without checking. SlotId is also a property on ExamAppointmentCheckIn and ExamId is also
 * one on ExamAppointment, though none of these classes references another.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    
    public class ExamAppointmentSlot
    {
        /// <summary>
        /// Empty body. Start values come from field initializers, which DataContractSerializer
        /// bypasses on deserialization.
        /// </summary>
        public ExamAppointmentSlot()
        {
        }

        private String _userId = String.Empty;
        [DataMember]
        public String UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
       
        private String _slotId = String.Empty;
        [DataMember]
        public String SlotId
        {
            get { return _slotId; }
            set { _slotId = value; }
        }
       
        private String _examId = String.Empty;
        [DataMember]
        public String ExamId
        {
            get { return _examId; }
            set { _examId = value; }
        }
       
        /// <summary>
        /// AppointmentDate, yysd_begin and yysd_end are separate DateTime values. Nothing checks
        /// that begin precedes end or that both fall on AppointmentDate.
        /// </summary>
        private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime AppointmentDate
        {
            get { return _appointmentDate; }
            set { _appointmentDate = value; }
        }
       
        private DateTime _yysd_begin = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime yysd_begin
        {
            get { return _yysd_begin; }
            set { _yysd_begin = value; }
        }
       
        private DateTime _yysd_end = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime yysd_end
        {
            get { return _yysd_end; }
            set { _yysd_end = value; }
        }
       
        private String _departmentId = String.Empty;
        [DataMember]
        public String DepartmentId
        {
            get { return _departmentId; }
            set { _departmentId = value; }
        }
       
        private String _departmentName = String.Empty;
        [DataMember]
        public String DepartmentName
        {
            get { return _departmentName; }
            set { _departmentName = value; }
        }
       
        private String _examLocation = String.Empty;
        [DataMember]
        public String ExamLocation
        {
            get { return _examLocation; }
            set { _examLocation = value; }
        }
       
        /// <summary>
        /// Plain int with no bounds, and nothing here changes it as bookings are made or cancelled.
        /// </summary>
        private int _appointmentCount = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int AppointmentCount
        {
            get { return _appointmentCount; }
            set { _appointmentCount = value; }
        }
       
        /// <summary>
        /// Kept separately from AppointmentCount, so the two can disagree unless the caller updates
        /// both together.
        /// </summary>
        private Boolean _isBooked = false;
        [DataMember]
        public Boolean IsBooked
        {
            get { return _isBooked; }
            set { _isBooked = value; }
        }
       
        /// <summary>
        /// BookingOpenTime, OpenerName, OpenerId and OpenRemark together record the opening of the
        /// slot, but each can be set on its own.
        /// </summary>
        private DateTime _bookingOpenTime = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime BookingOpenTime
        {
            get { return _bookingOpenTime; }
            set { _bookingOpenTime = value; }
        }
       
        private String _openerName = String.Empty;
        [DataMember]
        public String OpenerName
        {
            get { return _openerName; }
            set { _openerName = value; }
        }
       
        private String _openerId = String.Empty;
        [DataMember]
        public String OpenerId
        {
            get { return _openerId; }
            set { _openerId = value; }
        }
       
        private String _openRemark = String.Empty;
        [DataMember]
        public String OpenRemark
        {
            get { return _openRemark; }
            set { _openRemark = value; }
        }
       
        /// <summary>
        /// UnitId, StatusCode and last_modified appear with the same names and start values on
        /// every record class in these files.
        /// </summary>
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
