/*
 * Describes one database connection setting for a unit: database type, server, provider name,
 * maximum pool size, login user and password, and a remark. The class only stores these values and
 * builds no connection itself. Every member, Password included, is marked DataMember and is
 * serialized with the rest.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： dm_xtgl_linkserver 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class dm_xtgl_linkserver
    {

        #region Model
        private string _yhid = string.Empty;
        private string _dwid = string.Empty;
        private string _type = string.Empty;
        private string _server = string.Empty;
        /// <summary>
        /// _ProviderName keeps the property's own name. Like type and server it is free text and is
        /// not checked against any list of providers.
        /// </summary>
        private string _ProviderName = string.Empty;
        /// <summary>
        /// _MaxPollSize backs MaxPollSize as an int with no lower or upper bound, so 0 or a
        /// negative number is stored as given.
        /// </summary>
        private int _MaxPollSize = eroStandComm.DefaultValue.DefaultValueForInt;
        /// <summary>
        /// _userid backs the property userid, which differs from UserId only in letter case. Both
        /// exist, and they are separate members of the contract.
        /// </summary>
        private string _userid = string.Empty;
        /// <summary>
        /// _psw backs Password as a plain string; the class applies no transformation on set or
        /// get.
        /// </summary>
        private string _psw = string.Empty;
        private string _bzsm = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 单位id
        /// </summary>
        [DataMember]
        public string UnitId
        {
            set { _dwid = value; }
            get { return _dwid; }
        }
        /// <summary>
        /// 数据库类型
        /// </summary>
        [DataMember]
        public string type
        {
            set { _type = value; }
            get { return _type; }
        }
        /// <summary>
        /// 服务器地址
        /// </summary>
        [DataMember]
        public string server
        {
            set { _server = value; }
            get { return _server; }
        }
        /// <summary>
        /// 提供器类型
        /// </summary>
        [DataMember]
        public string ProviderName
        {
            set { _ProviderName = value; }
            get { return _ProviderName; }
        }
        /// <summary>
        /// 并行运行的最大数据库连接数
        /// </summary>
        [DataMember]
        public int MaxPollSize
        {
            set { _MaxPollSize = value; }
            get { return _MaxPollSize; }
        }
        /// <summary>
        /// 服务器用户
        /// </summary>
        [DataMember]
        public string userid
        {
            set { _userid = value; }
            get { return _userid; }
        }
        /// <summary>
        /// 服务器密码
        /// </summary>
        [DataMember]
        public string Password
        {
            set { _psw = value; }
            get { return _psw; }
        }
        /// <summary>
        /// 备注说明
        /// </summary>
        [DataMember]
        public string RemarkDescription
        {
            set { _bzsm = value; }
            get { return _bzsm; }
        }
        /// <summary>
        /// 状态，0表示正常，其他为删除
        /// </summary>
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        /// <summary>
        /// 服务器更新时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
