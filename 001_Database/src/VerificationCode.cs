/*
 * Stores one issued verification code as a serializable record. It holds the user code, code type,
 * code, expiry time and last-modified time, plus the receiving phone number or mail address,
 * sender id and send type. Each property is a plain get/set over its field, and nothing here
 * compares ExpiryTime with the current time, so checking expiry is left to callers.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 验证码表:用于验证码机制,用以数据关联和更新
    /// </summary>
    [DataContract]
    public class VerificationCode
    {
        private string _yhdm = string.Empty;
        
        //用户代码[PK]
        [DataMember]
        public string UserCode
        {
            get {return _yhdm;}
            set {_yhdm = value;}
        }

        private string _yzlx = string.Empty;
        
        //验证类型[PK]
        [DataMember]
        public string CodeType
        {
            get {return _yzlx;}
            set {_yzlx = value;}
        }

        private string _yzm = string.Empty;
        
        //验证码[PK]
        [DataMember]
        public string Code
        {
            get {return _yzm;}
            set {_yzm = value;}
        }

        /// <summary>
        /// A DateTime cannot be null, so an expiry that was never set is held as
        /// DefaultValue.DefaultValueForNullDate.
        /// </summary>
        private DateTime _dqsj = DefaultValue.DefaultValueForNullDate;
        
        //到期时间[PK]
        [DataMember]
        public DateTime ExpiryTime
        {
            get {return _dqsj;}
            set {_dqsj = value;}
        }

        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        
        //本条记录最后修订时间[PK]
        [DataMember]
        public DateTime last_modified
        {
            get {return _last_modified;}
            set {_last_modified = value;}
        }

        private string _recvieId = string.Empty;
        
        //接收电话号码/邮件地址[NULL]
        [DataMember]
        public string recvieId
        {
            get {return _recvieId;}
            set {_recvieId = value;}
        }

        private string _sendId = string.Empty;
        
        //发送人ID[NULL]
        [DataMember]
        public string sendId
        {
            get {return _sendId;}
            set {_sendId = value;}
        }

        /// <summary>
        /// sendType is a free string, so SMS and EMAIL are only a convention and any other text is
        /// stored unchanged.
        /// </summary>
        private string _sendType = string.Empty;
        
        //发送类型：SMS、EMAIL[NULL]
        [DataMember]
        public string sendType
        {
            get {return _sendType;}
            set {_sendType = value;}
        }

    }

}
