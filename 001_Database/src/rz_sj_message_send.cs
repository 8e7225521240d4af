/*
 * Holds one log entry for a message send as private fields behind one-to-one properties. It stores
 * a title and message body, send flags and a send counter, creator details, and the log header
 * shared with the other record classes. The class sends nothing and tracks nothing itself. Each
 * setter writes only its own field, so the send-related members change only when a caller or the
 * deserializer assigns them.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Serialization uses property names, which here mix styles: title, message, send_cs,
    /// send_sucess, send_rq and cjrid sit beside Sent, CreatorName and CreatedDate. Those exact
    /// spellings are the contract names, so respelling any of them breaks name matching with
    /// existing payloads.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class rz_sj_message_send
    {
        //日志id
        private string _rzid = string.Empty;
        //操作员id
        private string _czyid = string.Empty;
        //操作员姓名
        private string _czyxm = string.Empty;
        //日期
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //状态
        private string _status = string.Empty;
        //日志备注
        private string _rzbz = string.Empty;
        //用户id
        private string _yhid = string.Empty;
        //事件id
        private string _sjid = string.Empty;
        /// <summary>
        /// _dyb and _dybid appear here as TemplateTable and dybid, the same member names used by
        /// CaseBasicRecord and CaseConditionRecord.
        /// </summary>
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        //档案id
        private string _daid = string.Empty;
        //标题
        private string _title = string.Empty;
        //消息内容
        private string _message = string.Empty;
        //是否发送
        private bool _send = false;
        //发送次数
        private byte _send_cs = eroStandComm.DefaultValue.DefaultValueForByte;
        //是否发送成功
        private bool _send_sucess = false;
        //发送日期
        private DateTime _send_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //单位id
        private string _dwid = string.Empty;
        //创建人
        private string _cjr = string.Empty;
        //创建人id
        private string _cjrid = string.Empty;
        //创建日期
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //状态
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        //最后修改
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;


        /// <summary>
        /// DataMember defaults apply: LogId is optional when reading and written even when it is
        /// empty.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get
            {
                return _rzid;
            }
            set
            {
                _rzid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get
            {
                return _czyid;
            }
            set
            {
                _czyid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get
            {
                return _czyxm;
            }
            set
            {
                _czyxm = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime LogDate
        {
            get
            {
                return _rq;
            }
            set
            {
                _rq = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get
            {
                return _rzbz;
            }
            set
            {
                _rzbz = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string EventId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string TemplateTable
        {
            get
            {
                return _dyb;
            }
            set
            {
                _dyb = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string dybid
        {
            get
            {
                return _dybid;
            }
            set
            {
                _dybid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ArchiveId
        {
            get
            {
                return _daid;
            }
            set
            {
                _daid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string title
        {
            get
            {
                return _title;
            }
            set
            {
                _title = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string message
        {
            get
            {
                return _message;
            }
            set
            {
                _message = value;
            }
        }
        /// <summary>
        /// Sent, send_sucess and send_cs are not related by any code here. Each setter writes only
        /// its own field, so any combination, such as send_sucess true with Sent false, can be
        /// stored and serialized.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public bool Sent
        {
            get
            {
                return _send;
            }
            set
            {
                _send = value;
            }
        }
        /// <summary>
        /// send_cs is a byte, 0 to 255. Incrementing it with ++ in the default unchecked context
        /// turns 255 into 0, while a checked context throws OverflowException.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public byte send_cs
        {
            get
            {
                return _send_cs;
            }
            set
            {
                _send_cs = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public bool send_sucess
        {
            get
            {
                return _send_sucess;
            }
            set
            {
                _send_sucess = value;
            }
        }
        /// <summary>
        /// send_rq keeps the null-date default until assigned; setting Sent or send_sucess does not
        /// stamp it.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public DateTime send_rq
        {
            get
            {
                return _send_rq;
            }
            set
            {
                _send_rq = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }
        /// <summary>
        /// CreatorName, cjrid and CreatedDate are filled separately. Because deserialization runs
        /// no initializers, they are null or default(DateTime) when absent from the payload.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string CreatorName
        {
            get
            {
                return _cjr;
            }
            set
            {
                _cjr = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string cjrid
        {
            get
            {
                return _cjrid;
            }
            set
            {
                _cjrid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime CreatedDate
        {
            get
            {
                return _cjrq;
            }
            set
            {
                _cjrq = value;
            }
        }
        /// <summary>
        /// State is the byte _zt, separate from the string status and from the send flags and
        /// counter.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public byte State
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }
        /// <summary>
        /// last_modified changes only through this setter or deserialization; no other member here
        /// updates it.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }
    }
}
