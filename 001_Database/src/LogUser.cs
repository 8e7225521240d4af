/*
 * Stores one record of data sent for a unit: a log ID, unit ID, date, object type, an object ID, a
 * message and an XML text payload. The class is a DataContract and every member is serialized
 * under its property name, including the lower-case id and xmltext. Renaming a property therefore
 * changes its serialized name.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// User Sent Data
    /// </summary>
    [DataContract]
    public class LogUser
    {
        public LogUser()
		{
		}
		
		

        private string _logId = string.Empty;
        /// <summary>
        /// 日志ID
        /// </summary>
        [DataMember]
        public string LogId
        {
            get { return _logId; }
            set { _logId = value; }
        }

	
		
        private string _unitId = string.Empty;
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

	
		
        private DateTime _date = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 日期
        /// </summary>
        [DataMember]
        public DateTime Date
        {
            get { return _date; }
            set { _date = value; }
        }

	
		
        private string _objectType = string.Empty;
        /// <summary>
        /// 对象类别
        /// </summary>
        [DataMember]
        public string ObjectType
        {
            get { return _objectType; }
            set { _objectType = value; }
        }

	
		
        /// <summary>
        /// A second identifier separate from LogId; nothing here ties it to ObjectType or checks
        /// that it is set.
        /// </summary>
        private string _id = string.Empty;
        /// <summary>
        /// ID
        /// </summary>
        [DataMember]
        public string id
        {
            get { return _id; }
            set { _id = value; }
        }

	
		
        private string _message = string.Empty;
        /// <summary>
        /// 消息
        /// </summary>
        [DataMember]
        public string Message
        {
            get { return _message; }
            set { _message = value; }
        }

	
		
        /// <summary>
        /// Kept as a raw string. The class neither parses nor validates the XML, so malformed
        /// content passes through unchanged.
        /// </summary>
        private string _xmltext = string.Empty;
        /// <summary>
        /// XML 内容
        /// </summary>
        [DataMember]
        public string xmltext
        {
            get { return _xmltext; }
            set { _xmltext = value; }
        }

	
		
    }
}
