/*
 * Holds one login event row: event number, unit and operator, LoginType and DllType, Date and
 * LoginTime, IpAddress and address strings, a status byte and a UserSeq integer. Every member is a
 * simple property over a private field and is a DataMember, so DataContractSerializer includes it.
 * Defaults come from string.Empty and the eroStandComm DefaultValue constants. No property
 * validates or derives anything.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Login
    /// </summary>
    [DataContract]
    public class rz_yh_login
    {
        public rz_yh_login()
		{
		}
		
		

        /// <summary>
        /// An int here, unlike the byte EventId in LogIoHistory and the string one in sj_gsm_send,
        /// so the value ranges differ between these classes.
        /// </summary>
        private int _eventId = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 事件ID
        /// </summary>
        [DataMember]
        public int EventId
        {
            get { return _eventId; }
            set { _eventId = value; }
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

	
		
        private string _operatorId = string.Empty;
        /// <summary>
        /// 操作员ID
        /// </summary>
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }

	
		
        private string _loginType = string.Empty;
        /// <summary>
        /// 类型
        /// </summary>
        [DataMember]
        public string LoginType
        {
            get { return _loginType; }
            set { _loginType = value; }
        }
		
        /// <summary>
        /// Date and LoginTime are separate DateTime values. Neither setter updates the other, so a
        /// caller must assign both if both are read.
        /// </summary>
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

	
		
        /// <summary>
        /// Stored as free text with no format check, so IPv4, IPv6 and empty values are all
        /// accepted.
        /// </summary>
        private string _ipAddress = string.Empty;
        /// <summary>
        /// Internet 协议
        /// </summary>
        [DataMember]
        public string IpAddress
        {
            get { return _ipAddress; }
            set { _ipAddress = value; }
        }

	
		
        private string _address = string.Empty;
        /// <summary>
        /// 地址
        /// </summary>
        [DataMember]
        public string address
        {
            get { return _address; }
            set { _address = value; }
        }

	
		
        /// <summary>
        /// A byte status limited to 0 to 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

	
		
        private string _dllType = string.Empty;
        /// <summary>
        /// 登录类型
        /// </summary>
        [DataMember]
        public string DllType
        {
            get { return _dllType; }
            set { _dllType = value; }
        }
		
        private DateTime _loginTime = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 登录时间
        /// </summary>
        [DataMember]
        public DateTime LoginTime
        {
            get { return _loginTime; }
            set { _loginTime = value; }
        }
		
        /// <summary>
        /// An int with no unit or range enforced here; it can be negative and defaults to
        /// DefaultValue.DefaultValueForInt.
        /// </summary>
        private int _userSeq = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// 使用时间
        /// </summary>
        [DataMember]
        public int UserSeq
        {
            get { return _userSeq; }
            set { _userSeq = value; }
        }

	
		
    }
}
