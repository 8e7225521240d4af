/*
 * Holds one externally signed-in user's profile and local account state as a data contract, with
 * setters that store values unchecked. The shared seven-member record header is followed by
 * external profile fields (openid, unionid, nickname, sex, region, head image URL, privilege).
 * Locally kept details follow: birth date, age, ID card, phone, email and tags. It closes with
 * verification state, administrator flag, web password, app state, State and last_modified. Unlike
 * the other record classes here it has no UnitId member, and no member is computed from another.
 */
using System;

namespace Database
{
    /// <summary>
    /// rz_sj_wx_userInfo:微信用户信息
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class rz_sj_wx_userInfo
    {
        /// <summary>
        /// Creating the object with new runs the initializers, so a new user starts as a
        /// non-administrator with empty strings. DataContractSerializer skips both the constructor
        /// and the initializers, leaving absent members null, false or default(T).
        /// </summary>
        public rz_sj_wx_userInfo()
        { }

        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        /// <summary>
        /// userid, openid, unionid and AccountId are four separate identifiers stored side by side.
        /// None is used as a key or derived from another inside this class.
        /// </summary>
        private string _userid = string.Empty;
        private string _openid = string.Empty;
        private string _nickname = string.Empty;
        /// <summary>
        /// Sex is a string, so the codes in its summary are kept as text such as "1". Any numeric
        /// comparison needs the value parsed first.
        /// </summary>
        private string _sex = string.Empty;
        private string _province = string.Empty;
        private string _city = string.Empty;
        private string _country = string.Empty;
        private string _headimgurl = string.Empty;
        /// <summary>
        /// _privilege holds the raw JSON array text. Nothing here parses or validates it, so
        /// readers must deserialize it themselves.
        /// </summary>
        private string _privilege = string.Empty;
        private string _unionid = string.Empty;
        /// <summary>
        /// birthdate and Age are stored independently. Setting birthdate does not recompute Age, so
        /// the two can disagree until both are written. Age, being a byte, holds 0 to 255.
        /// </summary>
        private DateTime _birthdate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private byte _age = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _idcard = string.Empty;
        private string _telnumber = string.Empty;
        private string _email = string.Empty;
        private string _usertags = string.Empty;
        /// <summary>
        /// _user_state and _zt are separate bytes. Changing the verification state never touches
        /// State, and the reverse also holds.
        /// </summary>
        private byte _user_state = eroStandComm.DefaultValue.DefaultValueForByte;
        private bool _master = false;
        /// <summary>
        /// password is a data member like the others, so it is included whenever the object is
        /// serialized.
        /// </summary>
        private string _password = string.Empty;
        /// <summary>
        /// app_state is an int, so it can hold the negative code listed in its summary as well as 0
        /// and 1.
        /// </summary>
        private int _app_state = eroStandComm.DefaultValue.DefaultValueForInt;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// RecordId has no summary here but uses the same _rzid header field as the other record
        /// classes.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecordId
        {
            set { _rzid = value; }
            get { return _rzid; }
        }

        /// <summary>
        /// 操作员ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorId
        {
            set { _czyid = value; }
            get { return _czyid; }
        }

        /// <summary>
        /// 操作员
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OperatorName
        {
            set { _czyxm = value; }
            get { return _czyxm; }
        }

        /// <summary>
        /// 日期
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime RecordDate
        {
            set { _rq = value; }
            get { return _rq; }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string status
        {
            set { _status = value; }
            get { return _status; }
        }

        /// <summary>
        /// 认证备注
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecordRemark
        {
            set { _rzbz = value; }
            get { return _rzbz; }
        }

        /// <summary>
        ///  微信用户对应的用户信息表ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AccountId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 对应独简ID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string userid
        {
            set { _userid = value; }
            get { return _userid; }
        }
        /// <summary>
        /// 用户唯一标识
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string openid
        {
            set { _openid = value; }
            get { return _openid; }
        }
        /// <summary>
        /// 微信昵称
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string nickname
        {
            set { _nickname = value; }
            get { return _nickname; }
        }
        /// <summary>
        /// 普通用户性别，1为男性，2为女
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Sex
        {
            set { _sex = value; }
            get { return _sex; }
        }
        /// <summary>
        /// 省份
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string province
        {
            set { _province = value; }
            get { return _province; }
        }
        /// <summary>
        /// 城市
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string City
        {
            set { _city = value; }
            get { return _city; }
        }
        /// <summary>
        /// 国家，如中国为CN
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string country
        {
            set { _country = value; }
            get { return _country; }
        }
        /// <summary>
        /// 用户头像，最后一个数值代表正方形头像大小（有0、46、64、96、132数值可选，0代表640*640正方形头像），用户没有头像时该项为空。若用户更换头像，原有头像URL将失效。
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string headimgurl
        {
            set { _headimgurl = value; }
            get { return _headimgurl; }
        }
        /// <summary>
        /// 用户特权信息，json 数组，如微信沃卡用户为（chinaunicom）
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string privilege
        {
            set { _privilege = value; }
            get { return _privilege; }
        }
        /// <summary>
        /// 用户唯一标识
        /// 请注意，在用户未关注公众号时，用户访问公众号的网页，也会产生一个用户和公众号唯一的OpenID
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string unionid
        {
            set { _unionid = value; }
            get { return _unionid; }
        }
        /// <summary>
        /// 出生年月
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime birthdate
        {
            set { _birthdate = value; }
            get { return _birthdate; }
        }
        /// <summary>
        /// 年龄
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte Age
        {
            set { _age = value; }
            get { return _age; }
        }
        /// <summary>
        /// 身份证号
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string idcard
        {
            set { _idcard = value; }
            get { return _idcard; }
        }
        /// <summary>
        /// 联系电话
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string telnumber
        {
            set { _telnumber = value; }
            get { return _telnumber; }
        }
        /// <summary>
        /// 邮箱
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string email
        {
            set { _email = value; }
            get { return _email; }
        }
        /// <summary>
        /// 用户标签
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string usertags
        {
            set { _usertags = value; }
            get { return _usertags; }
        }
        /// <summary>
        /// 0 初始化 1 认证中 -1 未通过 2 认证通过
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte user_state
        {
            set { _user_state = value; }
            get { return _user_state; }
        }
        /// <summary>
        /// 是否管理员
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool master
        {
            set { _master = value; }
            get { return _master; }
        }
        /// <summary>
        /// web界面密码
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string password
        {
            set { _password = value; }
            get { return _password; }
        }
        /// <summary>
        /// APP状态  0 未关注 1 已关注  -1 用户被系统删除，但在对应以认证的设备上还存在
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int app_state
        {
            set { _app_state = value; }
            get { return _app_state; }
        }
        /// <summary>
        /// 状态 0 正常 1已删除
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte State
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 修改时间
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime last_modified
        {
            // Only a direct assignment changes last_modified. Setting any other property leaves it
            // untouched.
            set { _last_modified = value; }
            get { return _last_modified; }
        }
    }
}
