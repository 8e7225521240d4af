/*
 * Carries one page record with the DocumentDirectory members minus FolderId and directoryName, and
 * with isImage in place of isParent. Every property is a pass-through over one private field. Each
 * getter returns exactly what the last setter stored, null included, since no setter checks its
 * input.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： DocumentPage 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class DocumentPage
    {

        #region Model
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _url = string.Empty;
        private bool _isImage = false;
        private int _number = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _dwid = string.Empty;
        /// <summary>
        /// A byte, so Status accepts 0 through 255; no setter here limits it further.
        /// </summary>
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
        /// URL
        /// </summary>
        [DataMember]
        public string url
        {
            // url is kept as a plain string, not a Uri, so any text is stored without parsing.
            set { _url = value; }
            get { return _url; }
        }
        /// <summary>
        /// 是否图片
        /// </summary>
        [DataMember]
        public bool isImage
        {
            // isImage is an independent flag; setting it neither changes nor checks url.
            set { _isImage = value; }
            get { return _isImage; }
        }
        /// <summary>
        /// 数量
        /// </summary>
        [DataMember]
        public int number
        {
            // number is an int with no range check, so a negative value is stored as given.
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
