/*
 * Holds one notice: title, message, type, link, creation date and creator, along with owner, unit
 * and status fields. Like the other entities it only stores values. Its two DateTime members,
 * CreatedDate and last_modified, are set independently, so nothing here orders or compares them.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： Notice 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class Notice
    {

        #region Model
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _title = string.Empty;
        /// <summary>
        /// _cjrq backs CreatedDate. New instances start at the shared DefaultValueForNullDate, and
        /// the class does not stamp the current time itself.
        /// </summary>
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _cjr and _cjrid back Creator and cjrid. They are stored separately, and nothing checks
        /// that the name matches the id.
        /// </summary>
        private string _cjr = string.Empty;
        private string _cjrid = string.Empty;
        private string _type = string.Empty;
        /// <summary>
        /// _httpurl backs Link as a plain string rather than a Uri, so malformed or relative text
        /// is stored without parsing.
        /// </summary>
        private string _httpurl = string.Empty;
        private string _msg = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 数据id
        /// </summary>
        [DataMember]
        public string ParentId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        /// <summary>
        /// 标题
        /// </summary>
        [DataMember]
        public string title
        {
            // title keeps its lower-case property name, which is also its serialized member name.
            set { _title = value; }
            get { return _title; }
        }
        /// <summary>
        /// 创建日期
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            set { _cjrq = value; }
            get { return _cjrq; }
        }
        /// <summary>
        /// 创建人
        /// </summary>
        [DataMember]
        public string Creator
        {
            set { _cjr = value; }
            get { return _cjr; }
        }
        /// <summary>
        /// 创建人id
        /// </summary>
        [DataMember]
        public string cjrid
        {
            set { _cjrid = value; }
            get { return _cjrid; }
        }
        /// <summary>
        /// 数据类型
        /// </summary>
        [DataMember]
        public string type
        {
            // type is a free string rather than an enum, so any value can be set.
            set { _type = value; }
            get { return _type; }
        }
        /// <summary>
        /// Http访问路径
        /// </summary>
        [DataMember]
        public string Link
        {
            set { _httpurl = value; }
            get { return _httpurl; }
        }
        /// <summary>
        /// Message is stored as any string, with no length check here.
        /// </summary>
        [DataMember]
        public string Message
        {
            set { _msg = value; }
            get { return _msg; }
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
