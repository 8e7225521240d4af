/*
 * Carries one appointment-notice record as a serializable data contract. Every value is a private
 * field behind a plain get/set property marked [DataMember]. The properties never read or update
 * each other. The date and its time text, the weekday and interval, and the four status flags are
 * each stored as given. Callers must keep related properties consistent themselves. New instances
 * start from string.Empty, false and the eroStandComm DefaultValue constants.
 */
using System;
using System.Runtime.Serialization;
using System.Data.SqlClient;
using eroStandComm;
namespace Database
{
    [DataContract]
    public class AppointmentNotice3
    {
        /// <summary>
        /// DataContractSerializer bypasses this constructor and the field initializers. Members
        /// absent from a payload therefore deserialize as null, 0, false or DateTime.MinValue.
        /// </summary>
        public AppointmentNotice3()
        { }

        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {	
            get{ return _userId;}
            set{ _userId = value;}
        }

        private string _appointmentId = string.Empty;
        [DataMember]
        public string AppointmentId
        {	
            get{ return _appointmentId;}
            set{ _appointmentId = value;}
        }

        private string _registrar = string.Empty;
        [DataMember]
        public string Registrar
        {	
            get{ return _registrar;}
            set{ _registrar = value;}
        }

        private string _dybid = string.Empty;
        [DataMember]
        public string dybid
        {	
            get{ return _dybid;}
            set{ _dybid = value;}
        }

        private string _appointmentCategory = string.Empty;
        [DataMember]
        public string AppointmentCategory
        {	
            get{ return _appointmentCategory;}
            set{ _appointmentCategory = value;}
        }

        private string _fileId = string.Empty;
        [DataMember]
        public string FileId
        {	
            get{ return _fileId;}
            set{ _fileId = value;}
        }

        /// <summary>
        /// 预约日期
        ///</summary>
        private DateTime _appointmentDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 预约日期

        ///</summary>
        [DataMember]
        public DateTime AppointmentDate
        {	
            get{ return _appointmentDate;}
            set{ _appointmentDate = value;}
        }

        /// <summary>
        /// 预约日期中的时间
        ///</summary>
        private string _appointmentTime = string.Empty;
        /// <summary>
        /// 预约日期中的时间

        ///</summary>
        [DataMember]
        public string AppointmentTime
        {	
            // AppointmentTime is held as text, separate from the time of day inside
            // AppointmentDate, and neither is read when the other is set. A date at midnight can
            // sit beside "14:30" here.
            get{ return _appointmentTime;}
            set{ _appointmentTime = value;}
        }

        /// <summary>
        /// AppointmentWeekday, AppointmentIntervalDays and AppointmentPeriod are not recomputed
        /// when AppointmentDate changes. This byte holds only 0–255, so an int or a DayOfWeek value
        /// needs an explicit cast first.
        /// </summary>
        private byte _appointmentWeekday = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte AppointmentWeekday
        {	
            get{ return _appointmentWeekday;}
            set{ _appointmentWeekday = value;}
        }

        private int _appointmentIntervalDays = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int AppointmentIntervalDays
        {	
            get{ return _appointmentIntervalDays;}
            set{ _appointmentIntervalDays = value;}
        }

        private string _appointmentPeriod = string.Empty;
        [DataMember]
        public string AppointmentPeriod
        {	
            get{ return _appointmentPeriod;}
            set{ _appointmentPeriod = value;}
        }

        /// <summary>
        /// yyrq_sd_value and yyrq_sd_unit are two free strings. Nothing here parses them, combines
        /// them, or requires one when the other is set.
        /// </summary>
        private string _yyrq_sd_value = string.Empty;
        [DataMember]
        public string yyrq_sd_value
        {	
            get{ return _yyrq_sd_value;}
            set{ _yyrq_sd_value = value;}
        }

        private string _yyrq_sd_unit = string.Empty;
        [DataMember]
        public string yyrq_sd_unit
        {	
            get{ return _yyrq_sd_unit;}
            set{ _yyrq_sd_unit = value;}
        }

        private string _reminderText = string.Empty;
        [DataMember]
        public string ReminderText
        {	
            get{ return _reminderText;}
            set{ _reminderText = value;}
        }

        /// <summary>
        /// 是否发送消息提醒
        ///</summary>
        private bool _isSmsReminder = false;
        /// <summary>
        /// 是否发送消息提醒

        ///</summary>
        [DataMember]
        public bool IsSmsReminder
        {	
            get{ return _isSmsReminder;}
            set{ _isSmsReminder = value;}
        }

        private string _enteredBy = string.Empty;
        [DataMember]
        public string EnteredBy
        {	
            get{ return _enteredBy;}
            set{ _enteredBy = value;}
        }

        /// <summary>
        /// IsRead, IsClosed, IsSent and IsExpired are independent flags that start false, and no
        /// setter touches another. All sixteen combinations can therefore be stored. Because
        /// EmitDefaultValue stays true, a false value is still written on serialization.
        /// </summary>
        private bool _isRead = false;
        [DataMember]
        public bool IsRead
        {	
            get{ return _isRead;}
            set{ _isRead = value;}
        }

        private bool _isClosed = false;
        [DataMember]
        public bool IsClosed
        {	
            get{ return _isClosed;}
            set{ _isClosed = value;}
        }

        /// <summary>
        /// 发送
        ///</summary>
        private bool _isSent = false;
        /// <summary>
        /// 发送

        ///</summary>
        [DataMember]
        public bool IsSent
        {	
            get{ return _isSent;}
            set{ _isSent = value;}
        }

        private bool _isExpired = false;
        [DataMember]
        public bool IsExpired
        {	
            get{ return _isExpired;}
            set{ _isExpired = value;}
        }

        /// <summary>
        /// 服务点所属单位ID
        ///</summary>
        private string _unitId = string.Empty;
        /// <summary>
        /// 服务点所属单位ID

        ///</summary>
        [DataMember]
        public string UnitId
        {	
            get{ return _unitId;}
            set{ _unitId = value;}
        }

        /// <summary>
        /// Nothing in this class interprets State. A cast from int wraps or throws outside 0–255:
        /// for example, (byte)256 gives 0 unchecked and throws when checked.
        /// </summary>
        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {	
            get{ return _state;}
            set{ _state = value;}
        }

        /// <summary>
        /// No setter stamps this field, so it keeps whatever the caller last assigned.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {	
            get{ return _last_modified;}
            set{ _last_modified = value;}
        }

    }
}
