/*
 * Stores one reason type, with its id, code, name and description plus owner, status and update
 * time, as a serializable record. Unlike DocumentDirectory and Notice it has no UnitId, and each
 * property only reads and writes its own field.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： ObjectionReasonType 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class ObjectionReasonType
    {

        #region Model
        private string _yhid = string.Empty;
        /// <summary>
        /// _pqyylbid, _pqyylbdm and _pqyylbmc back ReasonTypeId, ReasonTypeCode and ReasonTypeName.
        /// The class does not require any of them to be non-empty or unique.
        /// </summary>
        private string _pqyylbid = string.Empty;
        private string _pqyylbdm = string.Empty;
        private string _pqyylbmc = string.Empty;
        private string _sm = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// The update time starts at the shared null-date default for objects built with new. An
        /// object created by the serializer holds DateTime.MinValue if the member is missing.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// 配气原因id
        /// </summary>
        [DataMember]
        public string ReasonTypeId
        {
            set { _pqyylbid = value; }
            get { return _pqyylbid; }
        }
        /// <summary>
        /// 配气原因编码
        /// </summary>
        [DataMember]
        public string ReasonTypeCode
        {
            set { _pqyylbdm = value; }
            get { return _pqyylbdm; }
        }
        /// <summary>
        /// 配气原因名称
        /// </summary>
        [DataMember]
        public string ReasonTypeName
        {
            set { _pqyylbmc = value; }
            get { return _pqyylbmc; }
        }
        /// <summary>
        /// 说明
        /// </summary>
        [DataMember]
        public string Description
        {
            set { _sm = value; }
            get { return _sm; }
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
