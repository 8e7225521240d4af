/*
 * Carries thirteen strings for a data-contract serializer: three ids, a phone number, a message
 * type, six numbered keywords, first_value and remark. Only PhoneNumber and MessageType are
 * renamed on the wire. Every other member serializes under its own lowercase property name, so
 * renaming those properties changes the payload.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class objMsgSend
    {
        /// <summary>
        /// All fields start empty, so a freshly built message serializes "" for every slot not
        /// filled. Data-contract deserialization bypasses these initializers and leaves omitted
        /// members null.
        /// </summary>
        private string _openid = string.Empty;
        private string _userid = string.Empty;
        private string _otherid = String.Empty;
        private string _lxdh = String.Empty;
        private string _msgtype = String.Empty;
        /// <summary>
        /// The six keyword slots are independent strings with no count or order logic. A caller
        /// that fills only keyword1 to keyword3 leaves keyword4 to keyword6 as "" on a constructed
        /// object.
        /// </summary>
        private string _keyword1 = String.Empty;
        private string _keyword2 = String.Empty;
        private string _keyword3 = String.Empty;
        private string _keyword4 = String.Empty;
        private string _keyword5 = String.Empty;
        private string _keyword6 = String.Empty;
        private string _first_value = String.Empty;
        private string _remark = String.Empty;

        #region Public 属性


        /// <summary>
        /// openid
        /// </summary>
        [DataMember]
        public string openid
        {
            // openid is stored exactly as given, and its wire key is the lowercase property name.
            get
            {
                return _openid;
            }
            set
            {
                _openid = value;
            }
        }




        /// <summary>
        /// 用户ID
        /// </summary>
        [DataMember]
        public string userid
        {
            get
            {
                return _userid;
            }
            set
            {
                _userid = value;
            }
        }




        /// <summary>
        /// 其它关联ID
        /// </summary>
        [DataMember]
        public string otherid
        {
            get
            {
                return _otherid;
            }
            set
            {
                _otherid = value;
            }
        }




        /// <summary>
        /// 联系电话
        /// </summary>
        [DataMember(Name = "lxdh")]
        public string PhoneNumber
        {
            // PhoneNumber is written as "lxdh", the same wire key PersonRecordJson uses for its
            // own PhoneNumber.
            get
            {
                return _lxdh;
            }
            set
            {
                _lxdh = value;
            }
        }




        /// <summary>
        /// 消息类型
        /// </summary>
        [DataMember(Name = "msgtype")]
        public string MessageType
        {
            // MessageType is free text; no set of allowed types is enforced here.
            get
            {
                return _msgtype;
            }
            set
            {
                _msgtype = value;
            }
        }




        /// <summary>
        /// 关键词1
        /// </summary>
        [DataMember]
        public string keyword1
        {
            get
            {
                return _keyword1;
            }
            set
            {
                _keyword1 = value;
            }
        }




        /// <summary>
        /// 关键词2
        /// </summary>
        [DataMember]
        public string keyword2
        {
            get
            {
                return _keyword2;
            }
            set
            {
                _keyword2 = value;
            }
        }




        /// <summary>
        /// 关键词3
        /// </summary>
        [DataMember]
        public string keyword3
        {
            get
            {
                return _keyword3;
            }
            set
            {
                _keyword3 = value;
            }
        }




        /// <summary>
        /// 关键词4
        /// </summary>
        [DataMember]
        public string keyword4
        {
            get
            {
                return _keyword4;
            }
            set
            {
                _keyword4 = value;
            }
        }




        /// <summary>
        /// 关键词5
        /// </summary>
        [DataMember]
        public string keyword5
        {
            get
            {
                return _keyword5;
            }
            set
            {
                _keyword5 = value;
            }
        }




        /// <summary>
        /// 关键词6
        /// </summary>
        [DataMember]
        public string keyword6
        {
            get
            {
                return _keyword6;
            }
            set
            {
                _keyword6 = value;
            }
        }




        /// <summary>
        /// 开始值
        /// </summary>
        [DataMember]
        public string first_value
        {
            // first_value and remark are plain strings placed under their own names on the wire.
            // Nothing here trims, joins or limits them.
            get
            {
                return _first_value;
            }
            set
            {
                _first_value = value;
            }
        }




        /// <summary>
        /// 结尾值
        /// </summary>
        [DataMember]
        public string remark
        {
            get
            {
                return _remark;
            }
            set
            {
                _remark = value;
            }
        }



        #endregion
    }
}
