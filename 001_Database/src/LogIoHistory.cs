/*
 * Records one call of a data-exchange interface: an event number, the calling user, the JSON
 * payload as text, a date and a code. Each property passes its field straight through and is a
 * DataMember, so the serialized names are the property names, including the lower-case userid.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 数据交换接口调用日志
    /// </summary>
    [DataContract]
    public class LogIoHistory
    {
        public LogIoHistory()
		{
		}
		
		

        /// <summary>
        /// Stored as a byte, so event numbers above 255 cannot be held; assigning a larger int
        /// needs an explicit cast, which truncates in unchecked code.
        /// </summary>
        private byte _eventId = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 事件ID
        /// </summary>
        [DataMember]
        public byte EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
        }

	
		
        private string _userid = string.Empty;
        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string userid
        {
            get { return _userid; }
            set { _userid = value; }
        }

	
		
        /// <summary>
        /// Held as an unparsed string; nothing here checks that it is well-formed JSON.
        /// </summary>
        private string _jsonContent = string.Empty;
        /// <summary>
        /// JSON数据
        /// </summary>
        [DataMember]
        public string JsonContent
        {
            get { return _jsonContent; }
            set { _jsonContent = value; }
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

	
		
        private string _code = string.Empty;
        /// <summary>
        /// 编码
        /// </summary>
        [DataMember]
        public string Code
        {
            get { return _code; }
            set { _code = value; }
        }

	
		
    }
}
