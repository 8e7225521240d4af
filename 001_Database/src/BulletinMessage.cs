/*
 * Defines two shapes for a published notice. BulletinMessage is a data contract in which every
 * public property carries DataMemberAttribute, so all twenty-five cross the wire under their
 * property names and the private fields themselves do not. BulletinRecipient is a plain class of
 * public fields that repeats BulletinMessage's ten recipient-related properties under the same
 * names, so a recipient's values map onto a message one for one. Neither type validates anything:
 * each setter or field stores exactly what it receives.
 */
using System;

namespace Database
{
    /// <summary>
    /// 数据库表名称:sj_ggb
    /// 表说明:公共叫号
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute]
    public  class BulletinMessage
    {
        #region 相关变量
                /// <summary>
                /// Initializers run only for objects built with new. DataContractSerializer creates
                /// instances without running them, so a message deserialized from a payload that
                /// lacks an element holds null or zero for that member instead of these starting
                /// values.
                /// </summary>
                private string _sjid = string.Empty;
        private DateTime _fbsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _xxlx = string.Empty;
        private string _xxlbid = string.Empty;
        private string _jsywlb = string.Empty;
        private string _bt = string.Empty;
        private string _msg = string.Empty;
        private string _fbjgid = string.Empty;
        private string _fbjgmc = string.Empty;
        private string _fbr = string.Empty;
        private bool  _fdx = false;
        private bool  _yfb = false;
        /// <summary>
        /// Both counts start at the int sentinel and are never derived from anything here.
        /// SendToSms and SmsRecipientCount are independent, so true with a zero count, or false
        /// with a positive one, can be stored.
        /// </summary>
        private int _xxrs = eroStandComm.DefaultValue.DefaultValueForInt;
        private int _dxrs = eroStandComm.DefaultValue.DefaultValueForInt;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _jsz_lxdm = string.Empty;
        private string _jsz_lxmc = string.Empty;
        private string _jsz_dqid = string.Empty;
        private string _jsz_dqfhmc = string.Empty;
        private string _jsz_dwid = string.Empty;
        private string _jsz_dwmc = string.Empty;
        private string _jsz_fwdx_lxdm = string.Empty;
        private string _jsz_fwdx_lxmc = string.Empty;
        private string _jsz_fwdx_nlddm = string.Empty;
        private string _jsz_fwdx_nldmc = string.Empty;

        /// <summary>
        /// With no Name or Order on the attribute, each element is named after its property,
        /// matching is case-sensitive, and elements are written in alphabetical order of those
        /// names. Renaming a property such as EventId breaks exchange with peers that still use the
        /// old name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EventId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DateTime PublishTime
        {
            // PublishTime starts at the null-date sentinel, so code that detects an unset time
            // should compare with that sentinel.
            set { _fbsj = value; }
            get { return _fbsj; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InfoType
        {
            set { _xxlx = value; }
            get { return _xxlx; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InfoCategoryId
        {
            set { _xxlbid = value; }
            get { return _xxlbid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ServiceCategory
        {
            set { _jsywlb = value; }
            get { return _jsywlb; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Title
        {
            set { _bt = value; }
            get { return _bt; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Message
        {
            set { _msg = value; }
            get { return _msg; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PublisherOrgId
        {
            set { _fbjgid = value; }
            get { return _fbjgid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PublisherOrgName
        {
            set { _fbjgmc = value; }
            get { return _fbjgmc; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Publisher
        {
            set { _fbr = value; }
            get { return _fbr; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool SendToSms
        {
            set { _fdx = value; }
            get { return _fdx; }
        }
        /// <summary>
        /// IsPublished and PublishTime are set separately; nothing stamps the time when the flag
        /// changes.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPublished
        {
            set { _yfb = value; }
            get { return _yfb; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int InfoRecipientCount
        {
            set { _xxrs = value; }
            get { return _xxrs; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SmsRecipientCount
        {
            set { _dxrs = value; }
            get { return _dxrs; }
        }
        /// <summary>
        /// Status is a raw byte with no codes defined in this type, and any value from 0 to 255
        /// round-trips unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecipientTypeCode
        {
            set { _jsz_lxdm = value; }
            get { return _jsz_lxdm; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RecipientTypeName
        {
            set { _jsz_lxmc = value; }
            get { return _jsz_lxmc; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RegionId
        {
            set { _jsz_dqid = value; }
            get { return _jsz_dqid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RegionName
        {
            set { _jsz_dqfhmc = value; }
            get { return _jsz_dqfhmc; }
        }
        /// <summary>
        /// jsz_dwid keeps its raw spelling as its wire element name, unlike its neighbours, and
        /// BulletinRecipient repeats that exact spelling.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string jsz_dwid
        {
            set { _jsz_dwid = value; }
            get { return _jsz_dwid; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnitName
        {
            set { _jsz_dwmc = value; }
            get { return _jsz_dwmc; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ServiceObjectTypeCode
        {
            set { _jsz_fwdx_lxdm = value; }
            get { return _jsz_fwdx_lxdm; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ServiceObjectTypeName
        {
            set { _jsz_fwdx_lxmc = value; }
            get { return _jsz_fwdx_lxmc; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ServiceObjectAgeGroupCode
        {
            set { _jsz_fwdx_nlddm = value; }
            get { return _jsz_fwdx_nlddm; }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ServiceObjectAgeGroupName
        {
            set { _jsz_fwdx_nldmc = value; }
            get { return _jsz_fwdx_nldmc; }
        }
        #endregion
    }

    /// <summary>
    /// No serialization attribute is applied, and the members are public fields rather than
    /// properties, so the class holds no private state and any code can assign a field directly,
    /// null included.
    /// </summary>
    public  class BulletinRecipient
    {
        /// <summary>
        /// 类型代码，网上系统登记，本接口登记
        /// </summary>
        public string RecipientTypeCode = string.Empty;

        /// <summary>
        /// 类型名称
        /// </summary>
        public string RecipientTypeName = string.Empty;

        /// <summary>
        /// 地区ID，需要与行政区划一致
        /// </summary>
        public string RegionId = string.Empty;

        /// <summary>
        /// 地区完整的分户名称
        /// </summary>
        public string RegionName = string.Empty;

        /// <summary>
        /// 单位ID
        /// </summary>
        public string jsz_dwid = string.Empty;

        /// <summary>
        /// 单位名称
        /// </summary>
        public string UnitName = string.Empty;

        /// <summary>
        /// 服务对象类型代码, 见服务对象类型代码
        /// </summary>
        public string ServiceObjectTypeCode = string.Empty;

        /// <summary>
        /// 服务对象类型名称, 见服务对象类型代码
        /// </summary>
        public string ServiceObjectTypeName = string.Empty;

        /// <summary>
        /// The age-group fields pair a code with a name in the same way as the type fields above,
        /// and nothing keeps a code and its name consistent.
        /// </summary>
        public string ServiceObjectAgeGroupCode = string.Empty;

        public string ServiceObjectAgeGroupName = string.Empty;
    }


}
