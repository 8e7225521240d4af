/*
 * Represents one chat message as a data contract that carries the sender and receiver endpoints,
 * the text or file reference, and the delivery, retraction and deletion state. Every property
 * before the final region is a marked data member. That region adds unmarked in-memory values
 * (file length, deletion on the far side, read state) and a shallow Clone. The accessors pass
 * values straight through, so callers set each flag and its matching timestamp independently.
 */
using System;

namespace Database
{
    /// <summary>
    /// Only members marked DataMemberAttribute are serialized. Everything in the region below has
    /// no attribute, so it is lost over the contract and comes back null or default.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute]
    public class ChatLogEntry
    {
        /// <summary>
        /// When the contract is deserialized, initializers do not run. An unmarked string would
        /// therefore be null afterward, not empty.
        /// </summary>
        private string _chatid = string.Empty;
        /// <summary>
        /// groupchat and workguide are independent flags; the type does not forbid both being true,
        /// and it does not require the to-fields to be empty for a group.
        /// </summary>
        private bool _groupchat = false;
        private bool _workguide = false;
        private string _guidoperator = string.Empty;
        private string _userid = string.Empty;
        private string _username = string.Empty;
        private string _usertype = string.Empty;
        private string _clientid = string.Empty;
        private string _clientip = string.Empty;
        private string _clientport = string.Empty;
        /// <summary>
        /// The sender fields and the to-fields are separate sets, so building an entry in the
        /// opposite direction means copying each of the seven pairs across by hand.
        /// </summary>
        private string _clientaddmc = string.Empty;
        private string _touserid = string.Empty;
        private string _tousername = string.Empty;
        private string _tousertype = string.Empty;
        private string _toclientid = string.Empty;
        private string _toclientip = string.Empty;
        private string _toclientport = string.Empty;
        private string _toclientaddmc = string.Empty;
        /// <summary>
        /// createtime starts at the shared null-date sentinel, and because it is a marked member,
        /// that sentinel is written out as a real date when an unset entry is serialized.
        /// </summary>
        private DateTime _createtime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _kind = string.Empty;
        private string _fileurl = string.Empty;
        private string _filename = string.Empty;
        private string _msg = string.Empty;
        /// <summary>
        /// outline with outline_sendtime, retract with retracttime, and bedelete with deletetime
        /// are separate fields, so flipping a flag never stamps its time; each pair must be
        /// assigned together.
        /// </summary>
        private bool _outline = false;
        private DateTime _outline_sendtime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _retract = false;
        private DateTime _retracttime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private bool _bedelete = false;
        private DateTime _deletetime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// status and statuscode are two separate strings for the same state. Assigning one leaves
        /// the other unchanged, so both must be set to stay in step.
        /// </summary>
        private string _status = string.Empty;
        private string _statuscode = string.Empty;
        /// <summary>
        /// filelength is an int, so it holds at most 2,147,483,647 and cannot represent a larger
        /// file. Because it is unmarked, its value never travels through DataContractSerializer.
        /// </summary>
        private int _filelength = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// tobedelete and todeletetime mirror bedelete and deletetime for the other side, but only
        /// the bedelete pair is marked. A receiver therefore sees the local deletion, while the far
        /// side's deletion stays on the object that set it.
        /// </summary>
        private bool _tobedelete = false;
        private DateTime _todeletetime = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// IsRead and ReadTime are backed by these fields and are unmarked, so read state set at
        /// one end does not travel with the entry.
        /// </summary>
        private bool _yd = false;
        private DateTime _ydsj = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// 聊天的chatid，是唯一
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string chatid
        {
            // The setter stores any value, null or a duplicate included; the uniqueness described
            // above is not enforced by this type.
            set { _chatid = value; }
            get { return _chatid; }
        }
        /// <summary>
        /// 是否是群聊
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool groupchat
        {
            set { _groupchat = value; }
            get { return _groupchat; }
        }
        /// <summary>
        /// 是否是服务指引
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool workguide
        {
            set { _workguide = value; }
            get { return _workguide; }
        }
        /// <summary>
        /// 引导服务的操作员
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string guidoperator
        {
            set { _guidoperator = value; }
            get { return _guidoperator; }
        }
        /// <summary>
        /// 消息来源人
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string userid
        {
            set { _userid = value; }
            get { return _userid; }
        }
        /// <summary>
        /// username has no summary but, like every property before the unmarked region, is
        /// serialized under its exact lower-case name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string username
        {
            set { _username = value; }
            get { return _username; }
        }
        /// <summary>
        /// 用户类型user，服务员gdp
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string usertype
        {
            // usertype is free text, and the setter accepts any string, not only the two values
            // listed above.
            set { _usertype = value; }
            get { return _usertype; }
        }
        /// <summary>
        /// 用户的clientid
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string clientid
        {
            set { _clientid = value; }
            get { return _clientid; }
        }
        /// <summary>
        /// 用户的 ip
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string clientip
        {
            set { _clientip = value; }
            get { return _clientip; }
        }
        /// <summary>
        /// 用户的端口
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string clientport
        {
            // Ports are kept as strings that start empty, so no range check applies to them.
            set { _clientport = value; }
            get { return _clientport; }
        }
        /// <summary>
        /// 用户名
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string clientaddmc
        {
            set { _clientaddmc = value; }
            get { return _clientaddmc; }
        }
        /// <summary>
        /// The to-members mirror the sender members one for one, and all of them carry
        /// DataMemberAttribute, so they cross the contract.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string touserid
        {
            set { _touserid = value; }
            get { return _touserid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string tousername
        {
            set { _tousername = value; }
            get { return _tousername; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string tousertype
        {
            set { _tousertype = value; }
            get { return _tousertype; }
        }
        /// <summary>
        ///对方的 clientid
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string toclientid
        {
            set { _toclientid = value; }
            get { return _toclientid; }
        }
        /// <summary>
        /// 对方的ip
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string toclientip
        {
            set { _toclientip = value; }
            get { return _toclientip; }
        }
        /// <summary>
        /// 对方的端口
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string toclientport
        {
            set { _toclientport = value; }
            get { return _toclientport; }
        }
        /// <summary>
        /// 对方的用户名
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string toclientaddmc
        {
            set { _toclientaddmc = value; }
            get { return _toclientaddmc; }
        }
        /// <summary>
        /// 时间
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime createtime
        {
            set { _createtime = value; }
            get { return _createtime; }
        }
        /// <summary>
        /// 种类，txt，voice，file
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Kind
        {
            // Kind and Message are the only capitalized member names in this contract, and element
            // names match case-sensitively, so a peer must send Kind and Message, not kind or msg.
            set { _kind = value; }
            get { return _kind; }
        }
        /// <summary>
        /// 下载文件时的url地址
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string fileurl
        {
            // fileurl and filename are stored as given, and no check ties them to Kind, so a text
            // entry can still carry them.
            set { _fileurl = value; }
            get { return _fileurl; }
        }
        /// <summary>
        /// 文件的名字
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string filename
        {
            set { _filename = value; }
            get { return _filename; }
        }
        /// <summary>
        /// 文字，表情，语音的id
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Message
        {
            set { _msg = value; }
            get { return _msg; }
        }
        /// <summary>
        /// 对方是否离线了
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool outline
        {
            set { _outline = value; }
            get { return _outline; }
        }
        /// <summary>
        /// 离线消息的发送时间（为对方上线后发送离线消息时使用）
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime outline_sendtime
        {
            set { _outline_sendtime = value; }
            get { return _outline_sendtime; }
        }
        /// <summary>
        /// 消息是否已撤回
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool retract
        {
            set { _retract = value; }
            get { return _retract; }
        }
        /// <summary>
        /// 消息的撤回时间
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime retracttime
        {
            set { _retracttime = value; }
            get { return _retracttime; }
        }
        /// <summary>
        /// 消息是否已删除（由自己删除，不影响对方）
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bedelete
        {
            set { _bedelete = value; }
            get { return _bedelete; }
        }
        /// <summary>
        /// 消息的删除时间
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime deletetime
        {
            set { _deletetime = value; }
            get { return _deletetime; }
        }
        /// <summary>
        /// 状态：正常normal，删除delete
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }
        /// <summary>
        /// 状态码normal0，delete1
        /// </summary>		
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string statuscode
        {
            set { _statuscode = value; }
            get { return _statuscode; }
        }
        #region 不存在数据库中的属性

        /// <summary>
        /// 文件的长度（当消息是文件时赋值）
        /// </summary>		
        public int filelength
        {
            set { _filelength = value; }
            get { return _filelength; }
        }

        /// <summary>
        /// 消息是否已删除（由对方端删除，不影响自己）
        /// </summary>		
        public bool tobedelete
        {
            set { _tobedelete = value; }
            get { return _tobedelete; }
        }
        /// <summary>
        /// 消息的删除时间
        /// </summary>		
        public DateTime todeletetime
        {
            set { _todeletetime = value; }
            get { return _todeletetime; }
        }
        /// <summary>
        /// 克隆对象并返回一个新的对象（浅拷贝，引用类型的成员仍引用原对象）
        /// </summary>
        public ChatLogEntry Clone()
        {
            // MemberwiseClone copies every field, the unmarked ones included, and returns an
            // object of the same runtime type, so the as cast cannot yield null. Every member here
            // is a string or a value type, and strings are immutable, so assigning a property on
            // the clone never changes the original.
            return this.MemberwiseClone() as ChatLogEntry;
        }
        /// <summary>
        /// 已读未读标志
        /// </summary>	
        public bool IsRead
        {
            set { _yd = value; }
            get { return _yd; }
        }

        /// <summary>
        /// 已读时间
        /// </summary>	
        public DateTime ReadTime
        {
            // ReadTime is not stamped when IsRead is set; marking an entry read means setting
            // both.
            set { _ydsj = value; }
            get { return _ydsj; }
        }

        #endregion
    }
}
