/*
 * Carries one appointment-list record as a serializable data contract. Each value sits in a
 * private field behind a plain get/set property marked [DataMember], so DataContractSerializer
 * writes the properties under their own names. With no Order set, they are written alphabetically.
 * The setters store whatever they receive, null included, with no checks and no links between
 * properties, so assignment order does not matter. New instances start from string.Empty and the
 * DefaultValue constants from eroStandComm.
 */
using System;
using System.Runtime.Serialization;
using System.Data.SqlClient;
using eroStandComm;
namespace Database
{
    ///<summary>
    ///预约清单表
    ///</summary>	
    [DataContract]
    public class AppointmentList
    {
        /// <summary>
        /// DataContractSerializer skips this constructor and the field initializers when it
        /// deserializes. A member missing from the payload therefore comes back as null, 0 or
        /// DateTime.MinValue, not as string.Empty or a DefaultValue constant.
        /// </summary>
        public AppointmentList()
        { }

        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {	
            get{ return _userId;}
            set{ _userId = value;}
        }

        private string _eventId = string.Empty;
        [DataMember]
        public string EventId
        {	
            get{ return _eventId;}
            set{ _eventId = value;}
        }

        /// <summary>
        /// 预约ID
        ///</summary>
        private string _appointmentId = string.Empty;
        /// <summary>
        /// 预约ID

        ///</summary>
        [DataMember]
        public string AppointmentId
        {	
            get{ return _appointmentId;}
            set{ _appointmentId = value;}
        }

        private string _serviceId = string.Empty;
        [DataMember]
        public string ServiceId
        {	
            get{ return _serviceId;}
            set{ _serviceId = value;}
        }

        /// <summary>
        /// 备注说明
        ///</summary>
        private string _remarkText = string.Empty;
        /// <summary>
        /// 备注说明

        ///</summary>
        [DataMember]
        public string RemarkText
        {	
            get{ return _remarkText;}
            set{ _remarkText = value;}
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

        private byte _state = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte State
        {	
            get{ return _state;}
            set{ _state = value;}
        }

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {	
            get{ return _last_modified;}
            set{ _last_modified = value;}
        }

    }
}
