/*
 * Holds one directory entry as a plain data contract. Each private field backs one public property
 * whose setter stores and getter returns the value unchanged, with no validation, events or checks
 * between fields. Only members marked DataMember take part in serialization, under their property
 * names, so renaming a property changes the serialized shape.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： DocumentDirectory 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class DocumentDirectory
    {

        #region Model
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _fjid = string.Empty;
        private string _directoryName = string.Empty;
        private string _url = string.Empty;
        private bool _isParent = false;
        /// <summary>
        /// _number starts at the shared DefaultValueForInt, the same initializer the other entity
        /// classes here use for their int fields.
        /// </summary>
        private int _number = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _dwid = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// Field initializers run only for objects built with new. DataContractSerializer creates
        /// instances without running them, so a member absent from incoming data comes back as the
        /// CLR default: null for strings and DateTime.MinValue for this field.
        /// </summary>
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
        /// 父级id
        /// </summary>
        [DataMember]
        public string FolderId
        {
            set { _fjid = value; }
            get { return _fjid; }
        }
        /// <summary>
        /// 目录名称
        /// </summary>
        [DataMember]
        public string directoryName
        {
            set { _directoryName = value; }
            get { return _directoryName; }
        }
        /// <summary>
        /// 页面
        /// </summary>
        [DataMember]
        public string url
        {
            set { _url = value; }
            get { return _url; }
        }
        /// <summary>
        /// 是否目录
        /// </summary>
        [DataMember]
        public bool isParent
        {
            // Nothing ties isParent to url or FolderId; the setter stores whatever flag it is
            // given.
            set { _isParent = value; }
            get { return _isParent; }
        }
        /// <summary>
        /// 数量
        /// </summary>
        [DataMember]
        public int number
        {
            set { _number = value; }
            get { return _number; }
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
