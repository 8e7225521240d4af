/*
 * Data contract for one message between two clients. It identifies the sending user and client,
 * the target user and client, the content, and a status with a status code. Each of the fifteen
 * string fields starts empty, so a partly filled message writes every member as "" rather than
 * null.
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class messageObj
    {

        string _UserRecordId = string.Empty;
        string _ClientId = string.Empty;
        /// <summary>
        /// Address and port are strings, so no format or numeric range check happens here, and a
        /// port value is never converted to a number.
        /// </summary>
        string _ClientIpAddress = string.Empty;
        string _ClientPort = string.Empty;
        string _UserType = string.Empty;
        string _UserId = string.Empty;
        string _UserName = string.Empty;
        /// <summary>
        /// The To fields mirror the sender fields except that there is no ToUserName, so the target
        /// is identified only by ids, type, address and port.
        /// </summary>
        string _ToClientId = string.Empty;
        string _ToClientIpAddress = string.Empty;
        string _ToClientPort = string.Empty;
        string _ToUserType = string.Empty;
        string _ToUserId = string.Empty;
        string _Content = string.Empty;
        /// <summary>
        /// Status and StatusCode are separate text values; setting one does not update the other.
        /// </summary>
        string _Status = string.Empty;
        string _StatusCode = string.Empty;

        /// <summary>
        /// UserRecordId is the only member renamed, to yhid; all the others appear under their
        /// property names.
        /// </summary>
        [DataMember(Name = "yhid")]
        public string UserRecordId { set { _UserRecordId = value; } get { return _UserRecordId; } }
        [DataMember]
        public string ClientId { set { _ClientId = value; } get { return _ClientId; } }
        [DataMember]
        public string ClientIpAddress { set { _ClientIpAddress = value; } get { return _ClientIpAddress; } }
        [DataMember]
        public string ClientPort { set { _ClientPort = value; } get { return _ClientPort; } }
        [DataMember]
        public string UserType { set { _UserType = value; } get { return _UserType; } }
        [DataMember]
        public string UserId { set { _UserId = value; } get { return _UserId; } }
        [DataMember]
        public string UserName { set { _UserName = value; } get { return _UserName; } }
        [DataMember]
        public string ToClientId { set { _ToClientId = value; } get { return _ToClientId; } }
        [DataMember]
        public string ToClientIpAddress { set { _ToClientIpAddress = value; } get { return _ToClientIpAddress; } }
        [DataMember]
        public string ToClientPort { set { _ToClientPort = value; } get { return _ToClientPort; } }
        [DataMember]
        public string ToUserType { set { _ToUserType = value; } get { return _ToUserType; } }
        [DataMember]
        public string ToUserId { set { _ToUserId = value; } get { return _ToUserId; } }
        [DataMember]
        public string Content { set { _Content = value; } get { return _Content; } }
        [DataMember]
        public string Status { set { _Status = value; } get { return _Status; } }
        [DataMember]
        public string StatusCode { set { _StatusCode = value; } get { return _StatusCode; } }
    }
}
